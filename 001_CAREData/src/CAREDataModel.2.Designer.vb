Option Strict Off
Option Explicit On

Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="PhoneCarrier"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class PhoneCarrier
    Inherits EntityObject
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Domain() As String
        Get
            Return Me._Domain
        End Get
        Set
            Me.ReportPropertyChanging("Domain")
            Me._Domain = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Domain")
        End Set
    End Property
    Private _Domain As String
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyCommunication_tlkpPhoneCarrier", "FamilyContact")>  _
    Public Property FamilyCommunications() As EntityCollection(Of FamilyContact)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyContact)("CAREData.FK_tlnkFamilyCommunication_tlkpPhoneCarrier", "FamilyContact")
        End Get
        Set
            If (value Is Nothing) Then
                Return
            End If
            CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyContact)("CAREData.FK_tlnkFamilyCommunication_tlkpPhoneCarrier", "FamilyContact", value)
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkproviderCommunication_tlkpPhoneCarrier", "tlnkproviderCommunication")>  _
    Public Property tlnkproviderCommunications() As EntityCollection(Of ProviderContact)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderContact)("CAREData.FK_tlnkproviderCommunication_tlkpPhoneCarrier", "tlnkproviderCommunication")
        End Get
        Set
            If (value Is Nothing) Then
                Return
            End If
            CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderContact)("CAREData.FK_tlnkproviderCommunication_tlkpPhoneCarrier", "tlnkproviderCommunication", value)
        End Set
    End Property
    
    '''<summary>
    '''Create a new PhoneCarrier object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    '''<param name="domain">Initial value of the Domain property.</param>
    Public Shared Function CreatePhoneCarrier(ByVal id As Integer, ByVal name As String, ByVal domain As String) As PhoneCarrier
        Dim newPhoneCarrier As PhoneCarrier = New PhoneCarrier()
        newPhoneCarrier.ID = id
        newPhoneCarrier.Name = name
        newPhoneCarrier.Domain = domain
        Return newPhoneCarrier
    End Function
End Class

<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="PovertyThreshold"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class PovertyThreshold
    Inherits EntityObject
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilySize() As Byte
        Get
            Return Me._FamilySize
        End Get
        Set
            Me.ReportPropertyChanging("FamilySize")
            Me._FamilySize = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilySize")
        End Set
    End Property
    Private _FamilySize As Byte
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Income() As Decimal
        Get
            Return Me._Income
        End Get
        Set
            Me.ReportPropertyChanging("Income")
            Me._Income = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Income")
        End Set
    End Property
    Private _Income As Decimal
    
    '''<summary>
    '''Create a new PovertyThreshold object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="familySize">Initial value of the FamilySize property.</param>
    '''<param name="income">Initial value of the Income property.</param>
    Public Shared Function CreatePovertyThreshold(ByVal id As Integer, ByVal familySize As Byte, ByVal income As Decimal) As PovertyThreshold
        Dim newPovertyThreshold As PovertyThreshold = New PovertyThreshold()
        newPovertyThreshold.ID = id
        newPovertyThreshold.FamilySize = familySize
        newPovertyThreshold.Income = income
        Return newPovertyThreshold
    End Function
End Class

Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Employer"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class Employer
    Inherits EntityObject
    
    '''<summary>
    '''Create a new Employer object.
    '''</summary>
    '''<param name="iD">Initial value of the ID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    Public Shared Function CreateEmployer(ByVal iD As Integer, ByVal name As String) As Employer
        ' Name is required, and passing Nothing throws. IndustryTypeID and the IndustryType link
        ' start empty, so an employer may exist with no industry.
        Dim newEmployer As Employer = New Employer()
        newEmployer.ID = iD
        newEmployer.Name = name
        Return newEmployer
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' The key is reported as changed only when it differs, since a reported key change on
            ' a tracked entity throws.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Property Name in the schema.
    '''</summary>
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
    
    '''<summary>
    '''There are no comments for Property IndustryTypeID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IndustryTypeID() As Nullable(Of Integer)
        Get
            Return Me._IndustryTypeID
        End Get
        Set
            Me.ReportPropertyChanging("IndustryTypeID")
            ' Nothing is allowed here. The setter raises change notices even for an unchanged
            ' value, so the column is always written on update.
            Me._IndustryTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IndustryTypeID")
        End Set
    End Property
    Private _IndustryTypeID As Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for IndustryType in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpEmployer_tlkpIndustryType", "IndustryType")>  _
    Public Property IndustryType() As IndustryType
        Get
            ' This may be Nothing until the related industry type is set or loaded through
            ' IndustryTypeReference. XmlSerializer and SOAP skip this property.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of IndustryType)("CAREData.FK_tlkpEmployer_tlkpIndustryType", "IndustryType").Value
        End Get
        Set
            ' Assigning Nothing drops the employer's link to its industry type.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of IndustryType)("CAREData.FK_tlkpEmployer_tlkpIndustryType", "IndustryType").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for IndustryType in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property IndustryTypeReference() As EntityReference(Of IndustryType)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of IndustryType)("CAREData.FK_tlkpEmployer_tlkpIndustryType", "IndustryType")
        End Get
        Set
            ' Nothing is ignored, so the existing reference survives a caller or deserializer that
            ' supplies none.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of IndustryType)("CAREData.FK_tlkpEmployer_tlkpIndustryType", "IndustryType", value)
            End If
        End Set
    End Property
End Class

Option Strict Off
Option Explicit On

Imports System
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Eligibility"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class Eligibility
    Inherits EntityObject
    
    '''<summary>
    '''Create a new Eligibility object.
    '''</summary>
    '''<param name="iD">Initial value of the ID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    Public Shared Function CreateEligibility(ByVal iD As Byte, ByVal name As String) As Eligibility
        ' The Name setter throws if name is Nothing, so this factory cannot build an Eligibility
        ' without a name. Code stays Nothing.
        Dim newEligibility As Eligibility = New Eligibility()
        newEligibility.ID = iD
        newEligibility.Name = name
        Return newEligibility
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Byte
        Get
            Return Me._ID
        End Get
        Set
            ' ID is a Byte, so keys run from 0 to 255. The equality check keeps a same-value
            ' assignment from reporting a key change on a tracked entity.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Byte
    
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
            ' false forbids Nothing. On Nothing, SetValidValue throws after Changing has been
            ' raised, so the field keeps its old value and Changed is never raised.
            Me._Name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    
    '''<summary>
    '''There are no comments for Property Code in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Code() As String
        Get
            Return Me._Code
        End Get
        Set
            Me.ReportPropertyChanging("Code")
            Me._Code = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String
    
    '''<summary>
    '''There are no comments for FamilyEligibilities in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyEligibility_tlkpEligibility", "tlnkFamilyEligibility")>  _
    Public Property FamilyEligibilities() As EntityCollection(Of FamilyEligibility)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyEligibility)("CAREData.FK_tlnkFamilyEligibility_tlkpEligibility", "tlnkFamilyEligibility")
        End Get
        Set
            ' A Nothing collection is ignored. Any other collection becomes this side of the
            ' family-eligibility relationship.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyEligibility)("CAREData.FK_tlnkFamilyEligibility_tlkpEligibility", "tlnkFamilyEligibility", value)
            End If
        End Set
    End Property
End Class

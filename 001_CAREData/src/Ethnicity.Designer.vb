Option Strict Off
Option Explicit On

Imports System.Data.Entity
Imports System.Data.Entity.Core
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Core.Metadata.Edm
Imports System.Data.Entity.Infrastructure
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' There are no comments for CAREData.Ethnicity in the schema.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Ethnicity")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class Ethnicity
    Inherits EntityObject
    '''<summary>
    '''Create a new Ethnicity object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    Public Shared Function CreateEthnicity(id As Byte, name As String) As Ethnicity
        Dim ethnicity As Ethnicity
        ethnicity = New Ethnicity() With {
            .ID = id,
            .Name = name
        }
        Return ethnicity
    End Function

    Private _ID As Byte
    '''<summary>
    '''There are no comments for ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Byte
        Get
            Return _ID
        End Get
        Set
            If (_ID <> Value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(Value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    Private _Name As String
    '''<summary>
    '''There are no comments for Name in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set
            ReportPropertyChanging("Name")
            _Name = StructuralObject.SetValidValue(Value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property

    Private _Code As String
    '''<summary>
    '''There are no comments for Code in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set
            ReportPropertyChanging("Code")
            _Code = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property

    '''<summary>
    '''There are no comments for PrimaryFamilies in the schema.
    '''</summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamily_tlkpEthnicity_Primary", "tblFamily")>
    Public Property PrimaryFamilies() As EntityCollection(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpEthnicity_Primary", "tblFamily")
        End Get
        Set
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpEthnicity_Primary", "tblFamily", value)
            End If
        End Set
    End Property

    '''<summary>
    '''There are no comments for SecondaryFamilies in the schema.
    '''</summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamily_tlkpEthnicity_Secondary", "tblFamily")>
    Public Property SecondaryFamilies() As EntityCollection(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpEthnicity_Secondary", "tblFamily")
        End Get
        Set
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpEthnicity_Secondary", "tblFamily", value)
            End If
        End Set
    End Property

    '''<summary>
    '''There are no comments for Children in the schema.
    '''</summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblChild_tlkpEthnicity", "tblChild")>
    Public Property Children() As EntityCollection(Of Child)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Child)("CAREData.FK_tblChild_tlkpEthnicity", "tblChild")
        End Get
        Set
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Child)("CAREData.FK_tblChild_tlkpEthnicity", "tblChild", value)
            End If
        End Set
    End Property

End Class

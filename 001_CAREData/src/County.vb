' Defines the Entity Framework entity for a county lookup: an integer key, a required name and an
' optional code. It exposes the families, providers and agencies that reference the county as
' relationship-managed collections. Scalar setters report changes to the inherited EntityObject
' tracker, while the collections are stored in and resolved through the relationship manager.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="County")>
<DataContractAttribute(IsReference:=True)>
Public Class County
    Inherits EntityObject

    Private _ID As Integer
    Private _Name As String
    Private _Code As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets the key and the required Name, leaving Code as Nothing; a Nothing name fails in the
    ''' Name setter's validation.
    ''' </summary>
    Public Shared Function CreateCounty(id As Integer, name As String) As County
        Return New County() With {.ID = id, .Name = name}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            ' Validation with isNullable False throws on Nothing, which enforces the required
            ' mapping.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(value As String)
            ReportPropertyChanging("Code")
            _Code = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property

    ''' <summary>
    ''' Returns the live collection of families that reference this county. Changes to it alter
    ''' tracked relationships, and the collection goes only into data-contract output, not XML or
    ''' SOAP.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamily_tsysFIPSCounty", "tblFamily")>
    Public Property Families() As EntityCollection(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Family)("CAREData.FK_tblFamily_tsysFIPSCounty", "tblFamily")
        End Get
        Set(value As EntityCollection(Of Family))
            ' A Nothing assignment is ignored, and any other collection is attached with
            ' InitializeRelatedCollection.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Family)("CAREData.FK_tblFamily_tsysFIPSCounty", "tblFamily", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tsysFIPSCounty", "tblProvider")>
    Public Property Providers() As EntityCollection(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tsysFIPSCounty", "tblProvider")
        End Get
        Set(value As EntityCollection(Of Provider))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tsysFIPSCounty", "tblProvider", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAgency_tsysFIPSCounty", "tblAgency")>
    Public Property Agencies() As EntityCollection(Of Agency)
        Get
            ' The agency collection uses the same pattern, under its own relationship name and the
            ' role "tblAgency".
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Agency)("CAREData.FK_tblAgency_tsysFIPSCounty", "tblAgency")
        End Get
        Set(value As EntityCollection(Of Agency))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Agency)("CAREData.FK_tblAgency_tsysFIPSCounty", "tblAgency", value)
            End If
        End Set
    End Property
End Class

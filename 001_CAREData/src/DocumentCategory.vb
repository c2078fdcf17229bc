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
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="DocumentCategory"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class DocumentCategory
    Inherits EntityObject
    
    '''<summary>
    '''Create a new DocumentCategory object.
    '''</summary>
    '''<param name="iD">Initial value of the ID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    '''<param name="code">Initial value of the Code property.</param>
    Public Shared Function CreateDocumentCategory(ByVal iD As Integer, ByVal name As String, ByVal code As String) As DocumentCategory
        ' Name and Code are both required, and passing Nothing for either throws. That is why the
        ' factory takes all three values.
        Dim newCategory As DocumentCategory = New DocumentCategory()
        newCategory.ID = iD
        newCategory.Name = name
        newCategory.Code = code
        Return newCategory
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
    '''There are no comments for Property Code in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Code() As String
        Get
            Return Me._Code
        End Get
        Set
            Me.ReportPropertyChanging("Code")
            ' Code here forbids Nothing, unlike Eligibility.Code, which allows it.
            Me._Code = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String
    
    '''<summary>
    '''There are no comments for FamilyDocuments in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyDocument_tlkpDocumentCategory", "tblFamilyDocument")>  _
    Public Property FamilyDocuments() As EntityCollection(Of FamilyDocument)
        Get
            ' One category serves both family and provider documents through two separate
            ' relationships. A category may appear in either collection, both or neither.
            ' XmlSerializer and SOAP skip both collections.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyDocument)("CAREData.FK_tblFamilyDocument_tlkpDocumentCategory", "tblFamilyDocument")
        End Get
        Set
            ' Nothing is ignored. Any other collection becomes this side of the family-document
            ' relationship.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyDocument)("CAREData.FK_tblFamilyDocument_tlkpDocumentCategory", "tblFamilyDocument", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ProviderDocuments in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderDocument_tlkpDocumentCategory", "tblProviderDocument")>  _
    Public Property ProviderDocuments() As EntityCollection(Of ProviderDocument)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderDocument)("CAREData.FK_tblProviderDocument_tlkpDocumentCategory", "tblProviderDocument")
        End Get
        Set
            ' Nothing is ignored. Any other collection becomes this side of the provider-document
            ' relationship.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderDocument)("CAREData.FK_tblProviderDocument_tlkpDocumentCategory", "tblProviderDocument", value)
            End If
        End Set
    End Property
End Class

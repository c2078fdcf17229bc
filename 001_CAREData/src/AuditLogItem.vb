' Defines the audit log item entity, which links a category to the audit log entries recorded
' against it. It holds an integer key, a required category key and name, and an optional
' CARENETEntityName; each setter reports its change to the owning Entity Framework context. Both
' the entries collection and the category reference come from the relationship manager. They use
' the same association names that AuditLogCategory and AuditLogEntry use from their ends, so the
' three classes have to agree on those strings.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' There are no comments for CAREData.AuditLogItem in the schema.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AuditLogItem"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class AuditLogItem
    Inherits EntityObject
    
    ''' <summary>
    ''' Sets the three required values on a detached item and leaves CARENETEntityName as Nothing. A
    ''' Nothing name throws from the Name setter, so no item without a name is ever returned.
    ''' </summary>
    Public Shared Function CreateAuditLogItem(id As Integer, categoryID As Integer, name As String) As AuditLogItem
        Dim entity As New AuditLogItem()
        entity.ID = id
        entity.CategoryID = categoryID
        entity.Name = name
        Return entity
    End Function

    ''' <summary>
    ''' There are no comments for Property ID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=true), DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Reassigning the current key skips both notifications; any other value is reported as
            ' a change to the key.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' There are no comments for Property CategoryID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false), DataMemberAttribute()> _
    Public Property CategoryID() As Integer
        Get
            Return _CategoryID
        End Get
        Set(value As Integer)
            ' CategoryID is a plain integer that is not checked against any category here; the
            ' AuditLogCategory navigation property below is set separately.
            ReportPropertyChanging("CategoryID")
            _CategoryID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CategoryID")
        End Set
    End Property
    Private _CategoryID As Integer

    ''' <summary>
    ''' There are no comments for Property Name in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false), DataMemberAttribute()> _
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            ' False makes SetValidValue throw on Nothing, so Name can never be cleared through
            ' this setter.
            _Name = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    ''' <summary>
    ''' There are no comments for Property CARENETEntityName in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()> _
    Public Property CARENETEntityName() As String
        Get
            Return _CARENETEntityName
        End Get
        Set(value As String)
            ReportPropertyChanging("CARENETEntityName")
            ' True lets Nothing through, so an item is valid without this value.
            _CARENETEntityName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("CARENETEntityName")
        End Set
    End Property
    Private _CARENETEntityName As String

    ''' <summary>
    ''' There are no comments for AuditLogEntries in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAuditLog_tlkpAuditLogItem", "tblAuditLog")> _
    Public Property AuditLogEntries() As EntityCollection(Of AuditLogEntry)
        Get
            ' Returns the live collection for this item. It holds only the entries the context has
            ' loaded or attached, which need not be every entry in the store.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AuditLogEntry)("CAREData.FK_tblAuditLog_tlkpAuditLogItem", "tblAuditLog")
        End Get
        Set(value As EntityCollection(Of AuditLogEntry))
            ' A Nothing collection is ignored; a non-null one is bound to this item through
            ' InitializeRelatedCollection.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AuditLogEntry)("CAREData.FK_tblAuditLog_tlkpAuditLogItem", "tblAuditLog", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' There are no comments for AuditLogCategory in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpAuditLogItem_tlkpAuditLogCategory", "tlkpAuditLogCategory")> _
    Public Property AuditLogCategory() As AuditLogCategory
        Get
            ' Role tlkpAuditLogCategory pairs with role tlkpAuditLogItem in
            ' AuditLogCategory.AuditLogItems; both must name the same association in the model.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AuditLogCategory)("CAREData.FK_tlkpAuditLogItem_tlkpAuditLogCategory", "tlkpAuditLogCategory").Value
        End Get
        Set(value As AuditLogCategory)
            ' Assigning a category replaces the link and assigning Nothing clears it; CategoryID
            ' is not written by this setter.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AuditLogCategory)("CAREData.FK_tlkpAuditLogItem_tlkpAuditLogCategory", "tlkpAuditLogCategory").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Hidden from designers, this exposes the EntityReference so callers can load the category on
    ''' demand.
    ''' </summary>
    <BrowsableAttribute(false), DataMemberAttribute()> _
    Public Property AuditLogCategoryReference() As EntityReference(Of AuditLogCategory)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AuditLogCategory)("CAREData.FK_tlkpAuditLogItem_tlkpAuditLogCategory", "tlkpAuditLogCategory")
        End Get
        Set(value As EntityReference(Of AuditLogCategory))
            ' Nothing is ignored, so a missing reference during deserialization keeps whatever
            ' reference the item already has.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AuditLogCategory)("CAREData.FK_tlkpAuditLogItem_tlkpAuditLogCategory", "tlkpAuditLogCategory", value)
            End If
        End Set
    End Property

End Class

' Defines one audit log record as an Entity Framework EntityObject: when it happened, which item
' and action it concerns, and optional links to the user, family, child, schedule and provider
' involved. It also holds names and a detail text stored on the record itself. Each scalar setter
' reports the change to the owning context around the store. Each link has a pair of properties:
' one reads or replaces the related entity through the relationship manager, and the other exposes
' the underlying EntityReference. Only ID, Date, ItemID and ActionID are non-nullable, and the
' factory sets exactly those four.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' There are no comments for CAREData.AuditLogEntry in the schema.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AuditLogEntry"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class AuditLogEntry
    Inherits EntityObject
    
    ''' <summary>
    ''' Creates a detached entry from the four required values. Every nullable integer and string
    ''' property stays Nothing until a caller sets it.
    ''' </summary>
    Public Shared Function CreateAuditLogEntry(id As Integer, [date] As Date, itemID As Integer, actionID As Integer) As AuditLogEntry
        Dim entity As New AuditLogEntry()
        entity.ID = id
        ' Date is bracketed because it is a Visual Basic keyword; both the parameter and the
        ' property need the escape.
        entity.Date = [date]
        entity.ItemID = itemID
        entity.ActionID = actionID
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
            ' Only the key setter has this guard, so assigning the current ID raises no
            ' notifications.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' There are no comments for Property UserID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()> _
    Public Property UserID() As Nullable(Of Integer)
        Get
            Return _UserID
        End Get
        Set(value As Nullable(Of Integer))
            ' Nullable setters have no equality guard, so assigning the current value, even
            ' Nothing again, still raises both notifications.
            ReportPropertyChanging("UserID")
            ' For Nullable(Of Integer), SetValidValue accepts Nothing, matching IsNullable:=true;
            ' an entry can be saved with no UserID.
            _UserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserID")
        End Set
    End Property
    Private _UserID As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property Date in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false), DataMemberAttribute()> _
    Public Property [Date]() As Date
        Get
            Return _Date
        End Get
        Set(value As Date)
            ' Date is required, yet a Date value can never be Nothing, so a forgotten assignment
            ' leaves the default Date value instead of failing here.
            ReportPropertyChanging("Date")
            _Date = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Date")
        End Set
    End Property
    Private _Date As Date

    ''' <summary>
    ''' There are no comments for Property ItemID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false), DataMemberAttribute()> _
    Public Property ItemID() As Integer
        Get
            Return _ItemID
        End Get
        Set(value As Integer)
            ' ItemID is a plain integer; this setter does not touch the AuditLogItem navigation
            ' property further down.
            ReportPropertyChanging("ItemID")
            _ItemID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ItemID")
        End Set
    End Property
    Private _ItemID As Integer

    ''' <summary>
    ''' There are no comments for Property ActionID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false), DataMemberAttribute()> _
    Public Property ActionID() As Integer
        Get
            Return _ActionID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ActionID")
            ' ActionID is stored as given; nothing here checks that a matching action exists.
            _ActionID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ActionID")
        End Set
    End Property
    Private _ActionID As Integer

    ''' <summary>
    ''' There are no comments for Property FamilyID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()> _
    Public Property FamilyID() As Nullable(Of Integer)
        Get
            Return _FamilyID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("FamilyID")
            ' A Nothing FamilyID is accepted, so entries that concern no family are valid at this
            ' level.
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property FamilyFirstName in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()> _
    Public Property FamilyFirstName() As String
        Get
            Return _FamilyFirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("FamilyFirstName")
            ' True lets Nothing through. The name is kept exactly as given, with no trimming or
            ' length check in this setter.
            _FamilyFirstName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("FamilyFirstName")
        End Set
    End Property
    Private _FamilyFirstName As String

    ''' <summary>
    ''' There are no comments for Property FamilyLastName in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()> _
    Public Property FamilyLastName() As String
        Get
            Return _FamilyLastName
        End Get
        Set(value As String)
            ReportPropertyChanging("FamilyLastName")
            ' FamilyLastName is independent of FamilyFirstName; either one can be set while the
            ' other stays Nothing.
            _FamilyLastName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("FamilyLastName")
        End Set
    End Property
    Private _FamilyLastName As String

    ''' <summary>
    ''' There are no comments for Property ChildID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()> _
    Public Property ChildID() As Nullable(Of Integer)
        Get
            Return _ChildID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ChildID")
            ' ChildID is optional in the same way as FamilyID, and this setter does not check it
            ' against FamilyID.
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property ChildFirstName in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()> _
    Public Property ChildFirstName() As String
        Get
            Return _ChildFirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildFirstName")
            ' The child names are plain text on the entry, kept apart from the Child navigation
            ' property below.
            _ChildFirstName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ChildFirstName")
        End Set
    End Property
    Private _ChildFirstName As String

    ''' <summary>
    ''' There are no comments for Property ChildLastName in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()> _
    Public Property ChildLastName() As String
        Get
            Return _ChildLastName
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildLastName")
            _ChildLastName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ChildLastName")
        End Set
    End Property
    Private _ChildLastName As String

    ''' <summary>
    ''' There are no comments for Property ScheduleID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()> _
    Public Property ScheduleID() As Nullable(Of Integer)
        Get
            Return _ScheduleID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ScheduleID")
            ' ScheduleID accepts Nothing; the setter never reads tblSchedule.
            _ScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleID")
        End Set
    End Property
    Private _ScheduleID As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property ProviderID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()> _
    Public Property ProviderID() As Nullable(Of Integer)
        Get
            Return _ProviderID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ProviderID")
            ' ProviderID and ProviderName are set separately; neither setter touches the other.
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property ProviderName in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()> _
    Public Property ProviderName() As String
        Get
            Return _ProviderName
        End Get
        Set(value As String)
            ReportPropertyChanging("ProviderName")
            _ProviderName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ProviderName")
        End Set
    End Property
    Private _ProviderName As String

    ''' <summary>
    ''' There are no comments for Property Detail in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()> _
    Public Property Detail() As String
        Get
            Return _Detail
        End Get
        Set(value As String)
            ReportPropertyChanging("Detail")
            ' Detail accepts Nothing, and this setter applies no length check.
            _Detail = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("Detail")
        End Set
    End Property
    Private _Detail As String

    ''' <summary>
    ''' There are no comments for Child in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAuditLog_tblChild", "Child")> _
    Public Property Child() As Child
        Get
            ' XML and SOAP serialization skip this property, while data-contract serialization
            ' includes it. IsReference on the class lets cycles, such as entry to action and back
            ' to its entries, serialize without endless recursion. Value is Nothing when no child
            ' is related or the child has not been loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblAuditLog_tblChild", "Child").Value
        End Get
        Set(value As Child)
            ' Assigning a child through Value replaces the link, and assigning Nothing clears it.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblAuditLog_tblChild", "Child").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Browsable(false) hides this from designers. It gives callers the raw EntityReference, so
    ''' they can call Load or check IsLoaded without going through Child.
    ''' </summary>
    <BrowsableAttribute(false), DataMemberAttribute()> _
    Public Property ChildReference() As EntityReference(Of Child)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblAuditLog_tblChild", "Child")
        End Get
        Set(value As EntityReference(Of Child))
            ' A Nothing reference is ignored. A non-null one is bound to this entry through
            ' InitializeRelatedReference, which is how a deserialized reference is reattached.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tblAuditLog_tblChild", "Child", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' There are no comments for Family in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAuditLog_tblFamily", "Family")> _
    Public Property Family() As Family
        Get
            ' Same pattern as Child: the getter reads Value from the family association's
            ' reference, so it returns Nothing when no family is loaded or linked.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblAuditLog_tblFamily", "Family").Value
        End Get
        Set(value As Family)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblAuditLog_tblFamily", "Family").Value = value
        End Set
    End Property
    <BrowsableAttribute(false), DataMemberAttribute()> _
    Public Property FamilyReference() As EntityReference(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblAuditLog_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            ' Only a non-null reference is initialized, so deserializing with no family reference
            ' leaves the current one untouched.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblAuditLog_tblFamily", "Family", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' There are no comments for Provider in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAuditLog_tblProvider", "Provider")> _
    Public Property Provider() As Provider
        Get
            ' The provider link resolves through its own association; ProviderID and ProviderName
            ' above are separate fields on the entry.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblAuditLog_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblAuditLog_tblProvider", "Provider").Value = value
        End Set
    End Property
    <BrowsableAttribute(false), DataMemberAttribute()> _
    Public Property ProviderReference() As EntityReference(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblAuditLog_tblProvider", "Provider")
        End Get
        Set(value As EntityReference(Of Provider))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblAuditLog_tblProvider", "Provider", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' There are no comments for tlkpAuditLogAction in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAuditLog_tlkpAuditLogAction", "tlkpAuditLogAction")> _
    Public Property AuditLogAction() As AuditLogAction
        Get
            ' Role tlkpAuditLogAction belongs to the same association that
            ' AuditLogAction.AuditLogEntries reaches from its end, so a link set on one side shows
            ' on the other once both entities are tracked.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AuditLogAction)("CAREData.FK_tblAuditLog_tlkpAuditLogAction", "tlkpAuditLogAction").Value
        End Get
        Set(value As AuditLogAction)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AuditLogAction)("CAREData.FK_tblAuditLog_tlkpAuditLogAction", "tlkpAuditLogAction").Value = value
        End Set
    End Property
    <BrowsableAttribute(false), DataMemberAttribute()> _
    Public Property AuditLogActionReference() As EntityReference(Of AuditLogAction)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AuditLogAction)("CAREData.FK_tblAuditLog_tlkpAuditLogAction", "tlkpAuditLogAction")
        End Get
        Set(value As EntityReference(Of AuditLogAction))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AuditLogAction)("CAREData.FK_tblAuditLog_tlkpAuditLogAction", "tlkpAuditLogAction", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' There are no comments for tlkpAuditLogItem in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAuditLog_tlkpAuditLogItem", "tlkpAuditLogItem")> _
    Public Property AuditLogItem() As AuditLogItem
        Get
            ' Pairs with AuditLogItem.AuditLogEntries through the same association name; the role
            ' strings on both ends must stay in step with the model.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AuditLogItem)("CAREData.FK_tblAuditLog_tlkpAuditLogItem", "tlkpAuditLogItem").Value
        End Get
        Set(value As AuditLogItem)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AuditLogItem)("CAREData.FK_tblAuditLog_tlkpAuditLogItem", "tlkpAuditLogItem").Value = value
        End Set
    End Property
    <BrowsableAttribute(false), DataMemberAttribute()> _
    Public Property AuditLogItemReference() As EntityReference(Of AuditLogItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AuditLogItem)("CAREData.FK_tblAuditLog_tlkpAuditLogItem", "tlkpAuditLogItem")
        End Get
        Set(value As EntityReference(Of AuditLogItem))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AuditLogItem)("CAREData.FK_tblAuditLog_tlkpAuditLogItem", "tlkpAuditLogItem", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' There are no comments for tlkpUser in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAuditLog_tlkpUser", "User")> _
    Public Property User() As User
        Get
            ' Returns Nothing for entries with no linked user or with the user not loaded; the
            ' getter itself never loads it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblAuditLog_tlkpUser", "User").Value
        End Get
        Set(value As User)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblAuditLog_tlkpUser", "User").Value = value
        End Set
    End Property
    <BrowsableAttribute(false), DataMemberAttribute()> _
    Public Property UserReference() As EntityReference(Of User)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblAuditLog_tlkpUser", "User")
        End Get
        Set(value As EntityReference(Of User))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of User)("CAREData.FK_tblAuditLog_tlkpUser", "User", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' There are no comments for Schedule in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAuditLog_tblSchedule", "Schedule")> _
    Public Property tblSchedule() As Schedule
        Get
            ' The property keeps the tbl prefix while the role name is Schedule, so callers must
            ' use tblSchedule and tblScheduleReference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblAuditLog_tblSchedule", "Schedule").Value
        End Get
        Set(value As Schedule)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblAuditLog_tblSchedule", "Schedule").Value = value
        End Set
    End Property
    <BrowsableAttribute(false), DataMemberAttribute()> _
    Public Property tblScheduleReference() As EntityReference(Of Schedule)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblAuditLog_tblSchedule", "Schedule")
        End Get
        Set(value As EntityReference(Of Schedule))
            ' As with the other reference setters, Nothing is ignored rather than treated as a
            ' request to unlink.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Schedule)("CAREData.FK_tblAuditLog_tblSchedule", "Schedule", value)
            End If
        End Set
    End Property

End Class

' Defines the Entity Framework entity for a note that belongs to one Schedule. The note has an
' integer key, the owning ScheduleID, optional text, a read flag and optional entry and update
' user/date fields. Every scalar setter follows the same pattern: it reports "changing", stores
' the value through StructuralObject.SetValidValue, then reports "changed". This lets the change
' tracker capture the old value before the field is overwritten and the new one after. The
' tblSchedule and tblScheduleReference properties both resolve the same association through the
' relationship manager, so they always show one shared state.
Option Explicit On
Option Strict On

Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=True makes the data-contract serializer keep object identity, so a Schedule reached
''' from several notes is written once and cycles through navigation properties do not recurse
''' endlessly.
''' </summary>
<DataContract(IsReference:=True), Serializable(), _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="SchedulePaymentNote")> _
Public Class SchedulePaymentNote
    Inherits EntityObject
#Region "Factory Method"
    ''' <summary>
    ''' Create a new SchedulePaymentNote object.
    ''' </summary>
    ''' <param name="schedulePaymentNoteID">Initial value of SchedulePaymentNoteID.</param>
    ''' <param name="scheduleID">Initial value of ScheduleID.</param>
    ''' <param name="markRead">Initial value of MarkRead.</param>
    Public Shared Function CreateSchedulePaymentNote(schedulePaymentNoteID As Integer, scheduleID As Integer, markRead As Boolean) As SchedulePaymentNote
        ' Only the three non-nullable columns are set here; NoteDescription and the four audit
        ' fields stay Nothing until assigned. Each assignment goes through its property setter, so
        ' the usual change notifications fire even on this new, detached object.
        Dim newSchedulePaymentNote As New SchedulePaymentNote()
        newSchedulePaymentNote.SchedulePaymentNoteID = schedulePaymentNoteID
        newSchedulePaymentNote.ScheduleID = scheduleID
        newSchedulePaymentNote.MarkRead = markRead
        Return newSchedulePaymentNote
    End Function
#End Region
#Region "Primitive Properties"
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property SchedulePaymentNoteID() As Integer
        Get
            Return _SchedulePaymentNoteID
        End Get
        Set(value As Integer)
            ' The key setter reports only a real change: setting 7 over 7 raises nothing, while 7
            ' to 8 raises Changing then Changed. The change tracker rejects a reported key change
            ' on an attached entity that is not newly added, so re-assigning the same key does not
            ' throw.
            If _SchedulePaymentNoteID <> value Then
                ReportPropertyChanging("SchedulePaymentNoteID")
                _SchedulePaymentNoteID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("SchedulePaymentNoteID")
            End If
        End Set
    End Property
    Private _SchedulePaymentNoteID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property ScheduleID() As Integer
        Get
            Return _ScheduleID
        End Get
        Set(value As Integer)
            ' Unlike the key, this setter has no equality check, so assigning the current
            ' ScheduleID again still raises both notifications.
            ReportPropertyChanging("ScheduleID")
            _ScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleID")
        End Set
    End Property
    Private _ScheduleID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property NoteDescription() As String
        Get
            Return _NoteDescription
        End Get
        Set(value As String)
            ReportPropertyChanging("NoteDescription")
            ' The True argument marks the column as nullable, so Nothing is stored as is instead
            ' of being rejected.
            _NoteDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("NoteDescription")
        End Set
    End Property
    Private _NoteDescription As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property MarkRead() As Boolean
        Get
            Return _MarkRead
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("MarkRead")
            ' A Boolean cannot be Nothing, so a new instance reads False until set, and
            ' SetValidValue simply returns the value.
            _MarkRead = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("MarkRead")
        End Set
    End Property
    Private _MarkRead As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property UpdateUserID() As Global.System.Nullable(Of Integer)
        Get
            Return _UpdateUserID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("UpdateUserID")
            ' Nothing here means no updating user is recorded; SetValidValue passes a Nullable
            ' through unchanged.
            _UpdateUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Global.System.Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property UpdateDate() As Global.System.Nullable(Of Date)
        Get
            Return _UpdateDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Global.System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property EntryUserID() As Global.System.Nullable(Of Integer)
        Get
            Return _EntryUserID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("EntryUserID")
            ' EntryUserID and EntryDate are independent nullable values; nothing in this class
            ' fills them in or keeps them consistent with UpdateUserID and UpdateDate.
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Global.System.Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property EntryDate() As Global.System.Nullable(Of Date)
        Get
            Return _EntryDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Global.System.Nullable(Of Date)

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore leave the related Schedule out of XML and SOAP output, while
    ''' DataMember keeps it in data-contract serialization, where IsReference handles the
    ''' back-links.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblSchedulePaymentNote_tblSchedule", "Schedule")> _
    Public Property tblSchedule() As Schedule
        Get
            ' Returns the Schedule currently at the other end of the association, or Nothing when
            ' none is attached to this note.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblSchedulePaymentNote_tblSchedule", "Schedule").Value
        End Get
        Set(value As Schedule)
            ' Assigning a Schedule replaces the related end of the association, and assigning
            ' Nothing removes the relationship rather than deleting either entity.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblSchedulePaymentNote_tblSchedule", "Schedule").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable(False) hides the raw EntityReference from designers and property grids. It stays
    ''' public and serializable so callers can use the reference object itself, and a deserialized
    ''' reference can be attached.
    ''' </summary>
    <BrowsableAttribute(False), _
     DataMemberAttribute()> _
    Public Property tblScheduleReference() As EntityReference(Of Schedule)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblSchedulePaymentNote_tblSchedule", "Schedule")
        End Get
        Set(value As EntityReference(Of Schedule))
            ' A Nothing value is ignored, so the existing reference is kept; only a real
            ' EntityReference is attached as this association's end.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Schedule)("CAREData.FK_tblSchedulePaymentNote_tblSchedule", "Schedule", value)
            End If
        End Set
    End Property

#End Region
End Class

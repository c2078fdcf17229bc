' Defines an Entity Framework entity for an attendance sheet covering one child and provider
' between a start and a stop date. It records the creating user, plus an optional schedule,
' program, program group, control number and nullable text field. Scalar properties store into
' private fields and wrap each write in ReportPropertyChanging and ReportPropertyChanged so the
' ObjectContext tracker records the change. Navigation properties keep no state of their own. Each
' resolves through the RelationshipManager using association strings with TimeSheet naming, which
' must match the CAREData model exactly. A status-entry collection hangs off each sheet, and the
' factory fills only the required columns.
Option Strict On
Option Explicit On
Option Infer On

Imports System

''' <summary>
''' IsReference:=true lets the data contract serializer emit each entity once and reference it
''' afterwards. This matters because Child, Provider, Program, Schedule, User and status entries can
''' all point back at the sheet. The EdmEntityType names must match the model's AttendanceSheet type
''' in the CAREData namespace.
''' </summary>
<Serializable()> _
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AttendanceSheet")> _
<System.Runtime.Serialization.DataContractAttribute(IsReference:=true)> _
Public Class AttendanceSheet
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    '''<summary>
    ''' There are no comments for CreateAttendanceSheet in the schema.
    '''</summary>
    Public Shared Function CreateAttendanceSheet(id As Integer, childID As Integer, providerID As Integer, startDate As Date, stopDate As Date, dateCreated As Date, userID As Integer) As AttendanceSheet
        ' Builds a detached sheet with all seven non-nullable scalars set. ScheduleID, ProgramID,
        ' TimeSheetPPR, ControlNumber and ProgramGroupID stay Nothing, and no navigation property
        ' is filled. The two dates are stored as given, with no comparison between them.
        Dim sheet As AttendanceSheet = New AttendanceSheet()
        ' ID goes through the key setter, which skips notification when the value is unchanged.
        ' Example: id = 0 on a new instance raises no events, while id = 5 raises the
        ' changing/changed pair.
        sheet.ID = id
        sheet.ChildID = childID
        sheet.ProviderID = providerID
        sheet.StartDate = startDate
        sheet.StopDate = stopDate
        sheet.DateCreated = dateCreated
        ' Only the scalar UserID is set. The User navigation property stays Nothing until a caller
        ' assigns it or the sheet is attached and related data is resolved.
        sheet.UserID = userID
        Return sheet
    End Function

    '''<summary>
    ''' There are no comments for Property ID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' Reassigning the key to its current value produces no change events. A different
            ' value is reported as a change to the entity key.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                ' SetValidValue returns a non-nullable Integer as given. It keeps the key setter
                ' on the same store path as the other columns.
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    '''<summary>
    ''' There are no comments for Property ScheduleID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ScheduleID() As Global.System.Nullable(Of Integer)
        Get
            ' Nothing means no schedule is attached. The Schedule navigation property below can
            ' then be Nothing as well.
            Return Me._ScheduleID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ' Nullable setters accept Nothing because SetValidValue passes a null nullable value
            ' through unchanged.
            Me.ReportPropertyChanging("ScheduleID")
            Me._ScheduleID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ScheduleID")
        End Set
    End Property
    Private _ScheduleID As Global.System.Nullable(Of Integer)

    '''<summary>
    ''' There are no comments for Property ChildID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ChildID() As Integer
        Get
            Return Me._ChildID
        End Get
        Set(value As Integer)
            ' Non-key setters raise the changing/changed pair even when the new value equals the
            ' stored one, unlike the ID setter above.
            Me.ReportPropertyChanging("ChildID")
            Me._ChildID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Integer

    '''<summary>
    ''' There are no comments for Property ProviderID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ProviderID() As Integer
        Get
            Return Me._ProviderID
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Integer

    '''<summary>
    ''' There are no comments for Property ProgramID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ProgramID() As Global.System.Nullable(Of Integer)
        Get
            ' Optional program number. Readers must check HasValue, since the factory leaves it
            ' Nothing.
            Return Me._ProgramID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("ProgramID")
            Me._ProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Global.System.Nullable(Of Integer)

    '''<summary>
    ''' There are no comments for Property StartDate in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property StartDate() As Date
        Get
            ' Date is a value type, so a sheet built without the factory holds Date.MinValue here
            ' until assigned.
            Return Me._StartDate
        End Get
        Set(value As Date)
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Date

    '''<summary>
    ''' There are no comments for Property StopDate in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property StopDate() As Date
        Get
            ' Stored independently of StartDate; this setter does not compare the two dates.
            Return Me._StopDate
        End Get
        Set(value As Date)
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Date

    '''<summary>
    ''' There are no comments for Property DateCreated in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property DateCreated() As Date
        Get
            ' Holds whatever the caller passed to the factory or setter. Nothing in this class
            ' stamps the current time.
            Return Me._DateCreated
        End Get
        Set(value As Date)
            Me.ReportPropertyChanging("DateCreated")
            Me._DateCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DateCreated")
        End Set
    End Property
    Private _DateCreated As Date

    '''<summary>
    ''' There are no comments for Property UserID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property UserID() As Integer
        Get
            ' Required integer that sits beside the User navigation property; the factory sets
            ' only this number.
            Return Me._UserID
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("UserID")
            Me._UserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserID")
        End Set
    End Property
    Private _UserID As Integer

    '''<summary>
    ''' There are no comments for Property TimeSheetPPR in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TimeSheetPPR() As String
        Get
            ' The only String scalar on the sheet. Its value can be Nothing, as the setter below
            ' allows.
            Return Me._TimeSheetPPR
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("TimeSheetPPR")
            ' The String overload of SetValidValue takes an isNullable flag. Passing True lets
            ' Nothing be stored, matching IsNullable:=true on the attribute. With False, a Nothing
            ' value would be rejected with an exception instead of stored.
            Me._TimeSheetPPR = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("TimeSheetPPR")
        End Set
    End Property
    Private _TimeSheetPPR As String

    '''<summary>
    ''' There are no comments for Property ControlNumber in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ControlNumber() As Global.System.Nullable(Of Integer)
        Get
            ' Nullable number with no navigation property attached. Nothing and 0 are different
            ' stored values.
            Return Me._ControlNumber
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("ControlNumber")
            Me._ControlNumber = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ControlNumber")
        End Set
    End Property
    Private _ControlNumber As Global.System.Nullable(Of Integer)

    '''<summary>
    ''' There are no comments for Property ProgramGroupID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ProgramGroupID() As Global.System.Nullable(Of Integer)
        Get
            ' Unlike ProgramID, this nullable number has no matching navigation property in this
            ' class, so it is only ever read as a value.
            Return Me._ProgramGroupID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("ProgramGroupID")
            Me._ProgramGroupID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramGroupID")
        End Set
    End Property
    Private _ProgramGroupID As Global.System.Nullable(Of Integer)

    '''<summary>
    ''' There are no comments for Child in the schema.
    '''</summary>
    <System.Xml.Serialization.XmlIgnoreAttribute(),  _
     System.Xml.Serialization.SoapIgnoreAttribute(),  _
     System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheet_tblChild", "Child")>  _
    Public Property Child() As Child
        Get
            ' Resolves the Child through the RelationshipManager using the namespace-qualified
            ' association name. The getter, setter, ChildReference and the attribute above must
            ' all name the same association and role. Value is Nothing when no Child is attached.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblTimeSheet_tblChild", "Child").Value
        End Get
        Set(value As Child)
            ' Assigning Value relinks the sheet in the context graph. Assigning Nothing removes
            ' the current Child link.
            CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblTimeSheet_tblChild", "Child").Value = value
        End Set
    End Property

    '''<summary>
    ''' There are no comments for Child in the schema.
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ChildReference() As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Child)
        Get
            ' Returns the EntityReference itself. It can hold an EntityKey even when the Child
            ' entity is not in memory, so callers can test for a link without the full entity.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblTimeSheet_tblChild", "Child")
        End Get
        Set(value As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Child))
            ' Nothing is ignored and the existing reference kept. A supplied reference, such as
            ' one rebuilt by the data contract serializer, is wired in with
            ' InitializeRelatedReference.
            If (value IsNot Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tblTimeSheet_tblChild", "Child", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' There are no comments for Program in the schema.
    '''</summary>
    <System.Xml.Serialization.XmlIgnoreAttribute(),  _
     System.Xml.Serialization.SoapIgnoreAttribute(),  _
     System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheet_tblProgram", "Program")>  _
    Public Property Program() As Program
        Get
            ' ProgramID is nullable, so this Value can be Nothing even for a sheet that is fully
            ' loaded.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblTimeSheet_tblProgram", "Program").Value
        End Get
        Set(value As Program)
            CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblTimeSheet_tblProgram", "Program").Value = value
        End Set
    End Property

    '''<summary>
    ''' There are no comments for Program in the schema.
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ProgramReference() As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Program)
        Get
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblTimeSheet_tblProgram", "Program")
        End Get
        Set(value As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Program))
            ' Same rule as the other reference setters: Nothing leaves the current reference
            ' untouched.
            If (value IsNot Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tblTimeSheet_tblProgram", "Program", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' There are no comments for Provider in the schema.
    '''</summary>
    <System.Xml.Serialization.XmlIgnoreAttribute(),  _
     System.Xml.Serialization.SoapIgnoreAttribute(),  _
     System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheet_tblProvider", "Provider")>  _
    Public Property Provider() As Provider
        Get
            ' Required relationship on the model side, since ProviderID is non-nullable. Value is
            ' still Nothing here whenever the Provider entity is not attached.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblTimeSheet_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblTimeSheet_tblProvider", "Provider").Value = value
        End Set
    End Property

    '''<summary>
    ''' There are no comments for Provider in the schema.
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ProviderReference() As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Provider)
        Get
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblTimeSheet_tblProvider", "Provider")
        End Get
        Set(value As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Provider))
            ' Only a non-Nothing reference is initialized into the RelationshipManager.
            If (value IsNot Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblTimeSheet_tblProvider", "Provider", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' There are no comments for Schedule in the schema.
    '''</summary>
    <System.Xml.Serialization.XmlIgnoreAttribute(),  _
     System.Xml.Serialization.SoapIgnoreAttribute(),  _
     System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheet_tblSchedule", "Schedule")>  _
    Public Property Schedule() As Schedule
        Get
            ' Optional, mirroring the nullable ScheduleID. Callers must handle a Nothing Value.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblTimeSheet_tblSchedule", "Schedule").Value
        End Get
        Set(value As Schedule)
            CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblTimeSheet_tblSchedule", "Schedule").Value = value
        End Set
    End Property

    '''<summary>
    ''' There are no comments for Schedule in the schema.
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ScheduleReference() As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Schedule)
        Get
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblTimeSheet_tblSchedule", "Schedule")
        End Get
        Set(value As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Schedule))
            ' Nothing is ignored, so this property cannot be used to clear the schedule. Clearing
            ' goes through the Schedule property setter instead.
            If (value IsNot Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Schedule)("CAREData.FK_tblTimeSheet_tblSchedule", "Schedule", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' There are no comments for User in the schema.
    '''</summary>
    <System.Xml.Serialization.XmlIgnoreAttribute(),  _
     System.Xml.Serialization.SoapIgnoreAttribute(),  _
     System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheet_tlkpUser", "User")>  _
    Public Property User() As User
        Get
            ' Navigation for the creating user, alongside the scalar UserID. The association
            ' string must match the model exactly as written.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblTimeSheet_tlkpUser", "User").Value
        End Get
        Set(value As User)
            CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblTimeSheet_tlkpUser", "User").Value = value
        End Set
    End Property

    '''<summary>
    ''' There are no comments for User in the schema.
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property UserReference() As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of User)
        Get
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblTimeSheet_tlkpUser", "User")
        End Get
        Set(value As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of User))
            ' A Nothing reference is skipped rather than clearing the User link.
            If (value IsNot Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of User)("CAREData.FK_tblTimeSheet_tlkpUser", "User", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' There are no comments for TimeSheetStatusEntry in the schema.
    '''</summary>
    <System.Xml.Serialization.XmlIgnoreAttribute(),  _
     System.Xml.Serialization.SoapIgnoreAttribute(),  _
     System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkTimeSheetTimeSheetStatus_tblTimeSheet", "tlnkTimeSheetTimeSheetStatu")>  _
    Public Property AttendanceSheetStatusEntries() As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of AttendanceSheetStatusEntry)
        Get
            ' Returns the live collection of status entries. The role name is used exactly as it
            ' stands in the model and must be identical in getter and setter. Adding to or
            ' removing from the collection changes the relationship.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceSheetStatusEntry)("CAREData.FK_tlnkTimeSheetTimeSheetStatus_tblTimeSheet", "tlnkTimeSheetTimeSheetStatu")
        End Get
        Set(value As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of AttendanceSheetStatusEntry))
            ' Only a non-Nothing collection is wired in with InitializeRelatedCollection. Nothing
            ' leaves the current collection in place.
            If (value IsNot Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceSheetStatusEntry)("CAREData.FK_tlnkTimeSheetTimeSheetStatus_tblTimeSheet", "tlnkTimeSheetTimeSheetStatu", value)
            End If
        End Set
    End Property

End Class

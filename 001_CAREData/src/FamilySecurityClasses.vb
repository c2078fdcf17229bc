' Defines three Entity Framework ObjectContext entity classes in the CAREData model: a temporary
' school-schedule detail, the weekday rows attached to it, and one user's permission row for a
' family. Each scalar setter brackets its write with ReportPropertyChanging and
' ReportPropertyChanged so the ObjectStateManager can track edits. Each navigation property
' reaches the related entity through the RelationshipManager by association and role name. The
' detail and day classes share one association, so the detail's collection and each day's parent
' reference are the two ends of the same link. InitializeDays and FixTimes on the detail never run
' on their own; callers that need the day flags or normalized times must invoke them.
Option Strict Off

Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Entity for one weekday row of a temporary schedule detail. GetDay on the detail class reads
''' DayID 1 as Sunday through 7 as Saturday, so any other DayID sets no flag. IsReference on the
''' data contract preserves object identity, so the cycle between a detail and its day rows
''' serializes each object once.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilySchoolScheduleDetailDayTemp")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilySchoolScheduleDetailDayTemp
    Inherits EntityObject

    Private _ID As Integer
    Private _FamilySchoolScheduleDetailID As Integer
    Private _DayID As Integer

    ''' <summary>
    ''' Builds a detached instance with its three required non-nullable columns set through the
    ''' property setters, so each assignment raises change notifications. The parent link is left
    ''' unset here and goes through FamilySchoolScheduleDetailTemp or its reference property.
    ''' </summary>
    Public Shared Function CreateFamilySchoolScheduleDetailDayTemp(ByVal id As Integer, ByVal familySchoolScheduleDetailID As Integer, ByVal dayID As Integer) As FamilySchoolScheduleDetailDayTemp
        Return New FamilySchoolScheduleDetailDayTemp With {.ID = id, .FamilySchoolScheduleDetailID = familySchoolScheduleDetailID, .DayID = dayID}
    End Function

    ''' <summary>
    ''' EntityKeyProperty marks ID as the key that the ObjectStateManager uses to identify this row.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' The equality guard keeps a same-value assignment from reporting a change. Entity
            ' Framework rejects a change to the key of an entity it already tracks, so only a real
            ' change reaches ReportPropertyChanging.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilySchoolScheduleDetailID() As Integer
        Get
            Return _FamilySchoolScheduleDetailID
        End Get
        Set(ByVal value As Integer)
            ' Unlike ID, this setter reports a change even when the value is the same, so an
            ' assignment that changes nothing can still mark the property modified.
            ReportPropertyChanging("FamilySchoolScheduleDetailID")
            _FamilySchoolScheduleDetailID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilySchoolScheduleDetailID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property DayID() As Integer
        Get
            Return _DayID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("DayID")
            _DayID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DayID")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep this navigation out of XML and SOAP serialization, but
    ''' DataMember still includes it for data contract serialization.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpFamilySchoolScheduleDetailDay_tmpFamilySchoolScheduleDetail", "tmpFamilySchoolScheduleDetail")>
    Public Property FamilySchoolScheduleDetailTemp() As FamilySchoolScheduleDetailTemp
        Get
            ' Reads the parent detail through the association shared with the detail's day
            ' collection. The result is Nothing when the reference holds no parent.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySchoolScheduleDetailTemp)("CAREData.FK_tmpFamilySchoolScheduleDetailDay_tmpFamilySchoolScheduleDetail", "tmpFamilySchoolScheduleDetail").Value
        End Get
        Set(ByVal value As FamilySchoolScheduleDetailTemp)
            ' Setting the reference also places this row in the parent's
            ' FamilySchoolScheduleDetailDaysTemp collection through relationship fixup, and
            ' assigning Nothing removes the link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySchoolScheduleDetailTemp)("CAREData.FK_tmpFamilySchoolScheduleDetailDay_tmpFamilySchoolScheduleDetail", "tmpFamilySchoolScheduleDetail").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable(False) hides the raw EntityReference from designers and property grids; code uses
    ''' it to load or attach the parent.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property FamilySchoolScheduleDetailTempReference() As EntityReference(Of FamilySchoolScheduleDetailTemp)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySchoolScheduleDetailTemp)("CAREData.FK_tmpFamilySchoolScheduleDetailDay_tmpFamilySchoolScheduleDetail", "tmpFamilySchoolScheduleDetail")
        End Get
        Set(ByVal value As EntityReference(Of FamilySchoolScheduleDetailTemp))
            ' A null argument is ignored, so the current reference stays.
            ' InitializeRelatedReference attaches a supplied reference, for example one rebuilt by
            ' deserialization, to this entity.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilySchoolScheduleDetailTemp)("CAREData.FK_tmpFamilySchoolScheduleDetailDay_tmpFamilySchoolScheduleDetail", "tmpFamilySchoolScheduleDetail", value)
            End If
        End Set
    End Property

End Class

'''<Summary>
'''Non Database Related Member Functions and properties for the FamilySchoolScheduleDetail table
'''</Summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilySchoolScheduleDetailTemp")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilySchoolScheduleDetailTemp
    Inherits EntityObject

    Private _ID As Integer
    ''' <summary>
    ''' Nullable, so a detail can exist with no source row; the factory leaves it Nothing.
    ''' </summary>
    Private _SourceFamilySchoolScheduleDetailID As Integer?
    Private _FamilySchoolScheduleID As Integer
    Private _Variable As Boolean
    ''' <summary>
    ''' Both times hold full Date values; only FixTimes moves their time of day onto a fixed day.
    ''' </summary>
    Private _StartTime As Date?
    Private _StopTime As Date?
    Private _Hours As Decimal?
    Private _WeeklyHours As Decimal?

    ''' <summary>
    ''' Sets only the key, parent schedule id and Variable; the times, hours and day rows start
    ''' empty or Nothing.
    ''' </summary>
    Public Shared Function CreateFamilySchoolScheduleDetailTemp(ByVal id As Integer, ByVal familySchoolScheduleID As Integer, ByVal variable As Boolean) As FamilySchoolScheduleDetailTemp
        Return New FamilySchoolScheduleDetailTemp With {.ID = id, .FamilySchoolScheduleID = familySchoolScheduleID, .Variable = variable}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' Uses the same key guard as the day entity's ID setter.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SourceFamilySchoolScheduleDetailID() As Integer?
        Get
            Return _SourceFamilySchoolScheduleDetailID
        End Get
        Set(ByVal value As Integer?)
            ReportPropertyChanging("SourceFamilySchoolScheduleDetailID")
            ' SetValidValue passes Nothing through for a nullable Integer, so clearing the source
            ' link is allowed.
            _SourceFamilySchoolScheduleDetailID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SourceFamilySchoolScheduleDetailID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilySchoolScheduleID() As Integer
        Get
            Return _FamilySchoolScheduleID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("FamilySchoolScheduleID")
            _FamilySchoolScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilySchoolScheduleID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Variable() As Boolean
        Get
            Return _Variable
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("Variable")
            _Variable = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Variable")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StartTime() As Date?
        Get
            Return _StartTime
        End Get
        Set(ByVal value As Date?)
            ReportPropertyChanging("StartTime")
            ' Stores the date part as given. A value assigned after FixTimes keeps its own day
            ' until FixTimes runs again.
            _StartTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartTime")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StopTime() As Date?
        Get
            Return _StopTime
        End Get
        Set(ByVal value As Date?)
            ReportPropertyChanging("StopTime")
            _StopTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopTime")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Hours() As Decimal?
        Get
            Return _Hours
        End Get
        Set(ByVal value As Decimal?)
            ReportPropertyChanging("Hours")
            _Hours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Hours")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property WeeklyHours() As Decimal?
        Get
            Return _WeeklyHours
        End Get
        Set(ByVal value As Decimal?)
            ReportPropertyChanging("WeeklyHours")
            _WeeklyHours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WeeklyHours")
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpFamilySchoolScheduleDetail_tblFamilySchoolSchedule", "FamilySchoolSchedule")>
    Public Property FamilySchoolSchedule() As FamilySchoolSchedule
        Get
            ' Parent schedule, reached through a different association from the day rows; Nothing
            ' when no parent is attached.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySchoolSchedule)("CAREData.FK_tmpFamilySchoolScheduleDetail_tblFamilySchoolSchedule", "FamilySchoolSchedule").Value
        End Get
        Set(ByVal value As FamilySchoolSchedule)
            ' Assigning here updates the association end, and Entity Framework relationship fixup
            ' updates the parent's side to match.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySchoolSchedule)("CAREData.FK_tmpFamilySchoolScheduleDetail_tblFamilySchoolSchedule", "FamilySchoolSchedule").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property FamilySchoolScheduleReference() As EntityReference(Of FamilySchoolSchedule)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySchoolSchedule)("CAREData.FK_tmpFamilySchoolScheduleDetail_tblFamilySchoolSchedule", "FamilySchoolSchedule")
        End Get
        Set(ByVal value As EntityReference(Of FamilySchoolSchedule))
            If value IsNot Nothing Then
                ' A null argument leaves the existing reference in place, as in the day entity's
                ' reference setter.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilySchoolSchedule)("CAREData.FK_tmpFamilySchoolScheduleDetail_tblFamilySchoolSchedule", "FamilySchoolSchedule", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpFamilySchoolScheduleDetailDay_tmpFamilySchoolScheduleDetail", "tmpFamilySchoolScheduleDetailDay")>
    Public Property FamilySchoolScheduleDetailDaysTemp() As EntityCollection(Of FamilySchoolScheduleDetailDayTemp)
        Get
            ' Returns the live EntityCollection of day rows. GetDay enumerates it, so its contents
            ' at that moment decide the day flags.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilySchoolScheduleDetailDayTemp)("CAREData.FK_tmpFamilySchoolScheduleDetailDay_tmpFamilySchoolScheduleDetail", "tmpFamilySchoolScheduleDetailDay")
        End Get
        Set(ByVal value As EntityCollection(Of FamilySchoolScheduleDetailDayTemp))
            ' A null collection is ignored; a non-null one is attached as this entity's end of the
            ' day association.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilySchoolScheduleDetailDayTemp)("CAREData.FK_tmpFamilySchoolScheduleDetailDay_tmpFamilySchoolScheduleDetail", "tmpFamilySchoolScheduleDetailDay", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' initializes all of the days from the collection
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub InitializeDays()
        ' Maps DayID 1 to Sunday through 7 to Saturday, one lookup per day. Example: a detail
        ' whose rows have DayID 2 and 4 ends with Monday and Wednesday True and the other five
        ' False. With no rows, all seven are False. The flags are copied once, so call this after
        ' the day rows are attached; later collection changes do not update them.
        Sunday = GetDay(1)
        Monday = GetDay(2)
        Tuesday = GetDay(3)
        Wednesday = GetDay(4)
        Thursday = GetDay(5)
        Friday = GetDay(6)
        Saturday = GetDay(7)
    End Sub

    ''' <summary>
    ''' The seven day flags are plain auto-properties with no EDM or DataMember attribute. Entity
    ''' Framework does not save them, data contract serialization skips them, and setting one
    ''' neither adds nor removes a day row.
    ''' </summary>
    Public Property Sunday As Boolean

    Public Property Monday As Boolean

    Public Property Tuesday As Boolean

    Public Property Wednesday As Boolean

    Public Property Thursday As Boolean

    Public Property Friday As Boolean

    Public Property Saturday As Boolean

    ''' <summary>
    ''' Checks for a specific day it returns it. example: GetDay(2) gets Monday.
    ''' </summary>
    ''' <param name="dayID">1 - 7</param>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    Private Function GetDay(ByVal dayID As Byte) As Boolean
        ' Widens the Byte to compare with DayID and returns True when at least one row matches.
        ' Duplicate rows for the same day still yield a single True.
        Return FamilySchoolScheduleDetailDaysTemp.Where(Function(d) d.DayID = dayID).FirstOrDefault IsNot Nothing
    End Function

    ''' <summary>
    ''' fixes the time so that only the time is set to a time start at 1900-1-1.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub FixTimes()
        ' Each time is rewritten only when it has a value, so Nothing stays Nothing. Because the
        ' setters report unconditionally, both times are marked changed even when the time of day
        ' was already on the fixed day.
        If StartTime.HasValue Then StartTime = FixTime(StartTime.Value)
        If StopTime.HasValue Then StopTime = FixTime(StopTime.Value)
    End Sub

    Private Function FixTime(ByVal time As Date) As Date
        ' Turns the value into a current-culture string, which is parsed back once each for hour,
        ' minute and second.
        Dim s = time.ToString

        If Not s Is Nothing Or s <> "" Then
            ' Keeps hour, minute and second on the fixed day and drops fractional seconds.
            ' Example: 15:45:10.500 on any day becomes 1900-01-01 15:45:10.
            Return New Date(1900, 1, 1, DateTime.Parse(s).Hour, DateTime.Parse(s).Minute, DateTime.Parse(s).Second)
        Else
            Return Nothing
        End If
    End Function

End Class

''' <summary>
''' Entity pairing one user with one family and four permission flags plus a note. The class stores
''' the flags and does not evaluate them.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilySecurity")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilySecurity
    Inherits EntityObject

    Private _ID As Integer
    Private _UserID As Integer
    Private _FamilyID As Integer
    Private _CanView As Boolean
    Private _CanAdd As Boolean
    Private _CanEdit As Boolean
    Private _CanDelete As Boolean
    Private _Notes As String

    ''' <summary>
    ''' Notes is the only column the factory leaves out, so a new row starts with Notes as Nothing.
    ''' </summary>
    Public Shared Function CreateFamilySecurity(ByVal id As Integer, ByVal userID As Integer, ByVal familyID As Integer, ByVal canView As Boolean, ByVal canAdd As Boolean, ByVal canEdit As Boolean, ByVal canDelete As Boolean) As FamilySecurity
        Return New FamilySecurity With {.ID = id, .UserID = userID, .FamilyID = familyID, .CanView = canView, .CanAdd = canAdd, .CanEdit = canEdit, .CanDelete = canDelete}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' Same key guard as the other entities, so re-assigning the current ID reports
            ' nothing.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property UserID() As Integer
        Get
            Return _UserID
        End Get
        Set(ByVal value As Integer)
            ' UserID and the User navigation describe the same foreign key. Assigning one does not
            ' update the other in this code until Entity Framework syncs them.
            ReportPropertyChanging("UserID")
            _UserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyID() As Integer
        Get
            Return _FamilyID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CanView() As Boolean
        Get
            Return _CanView
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("CanView")
            _CanView = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CanView")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CanAdd() As Boolean
        Get
            Return _CanAdd
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("CanAdd")
            _CanAdd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CanAdd")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CanEdit() As Boolean
        Get
            Return _CanEdit
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("CanEdit")
            _CanEdit = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CanEdit")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CanDelete() As Boolean
        Get
            Return _CanDelete
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("CanDelete")
            _CanDelete = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CanDelete")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Notes() As String
        Get
            Return _Notes
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Notes")
            ' The True argument marks the column as nullable, so Nothing is accepted; with False,
            ' SetValidValue would throw on Nothing.
            _Notes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Notes")
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilySecurity_tblFamily", "Family")>
    Public Property Family() As Family
        Get
            ' The owning family, taken from the reference end of this association; Nothing when no
            ' family is attached.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilySecurity_tblFamily", "Family").Value
        End Get
        Set(ByVal value As Family)
            ' Setting the family updates this association end, and relationship fixup updates the
            ' family's side.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilySecurity_tblFamily", "Family").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property FamilyReference() As EntityReference(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilySecurity_tblFamily", "Family")
        End Get
        Set(ByVal value As EntityReference(Of Family))
            ' A null argument is ignored, leaving the current family reference attached.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tlnkFamilySecurity_tblFamily", "Family", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilySecurity_tlkpUser", "User")>
    Public Property User() As User
        Get
            ' The user this permission row belongs to, from a separate association; Nothing when
            ' no user is attached.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tlnkFamilySecurity_tlkpUser", "User").Value
        End Get
        Set(ByVal value As User)
            ' Assigning a user links this row to that user through the RelationshipManager, and
            ' assigning Nothing removes the link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tlnkFamilySecurity_tlkpUser", "User").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property UserReference() As EntityReference(Of User)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tlnkFamilySecurity_tlkpUser", "User")
        End Get
        Set(ByVal value As EntityReference(Of User))
            ' A null argument is ignored, so the existing user reference remains attached.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of User)("CAREData.FK_tlnkFamilySecurity_tlkpUser", "User", value)
            End If
        End Set
    End Property

End Class

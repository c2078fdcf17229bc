' Defines the entity object for one attendance detail row. Its scalar properties hold times,
' hours, a manual-entry flag and foreign-key numbers, and each setter reports the change to the
' base EntityObject before and after storing the value, so a tracking context can record it. The
' parent AttendanceEntry is reached through the relationship manager under the association
' "CAREData.FK_tblAttendanceDetail_tblAttendance", either as the entity itself or as its
' EntityReference. Program and Classroom are plain auto-properties that sit outside that tracking.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' DataContract with IsReference keeps object identity during serialization, so an entity reached
''' twice through navigation properties is written once as a reference rather than copied again.
''' </summary>
<Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AttendanceEntryDetail"),  _
 DataContract(IsReference:=true)>  _
Public Class AttendanceEntryDetail
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Create a new AttendanceEntryDetail object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="manualEntry">Initial value of the ManualEntry property.</param>
    '''<param name="attendanceID">Initial value of the AttendanceID property.</param>
    Public Shared Function CreateAttendanceEntryDetail(ByVal id As Integer, ByVal manualEntry As Boolean, ByVal attendanceID As Integer) As AttendanceEntryDetail
        ' Only the three non-nullable columns are filled, and TimeIn, TimeOut, Hours, ProgramID
        ' and ClassroomID stay Nothing; for example, CreateAttendanceEntryDetail(0, True, 12)
        ' gives ID 0, ManualEntry True and AttendanceID 12, with no times.
        Dim attendanceEntryDetail As AttendanceEntryDetail = New AttendanceEntryDetail()
        attendanceEntryDetail.ID = id
        attendanceEntryDetail.ManualEntry = manualEntry
        attendanceEntryDetail.AttendanceID = attendanceID
        Return attendanceEntryDetail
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
            ' Notifications are raised only when the key really changes, so passing 0 to a new
            ' object, whose ID is already 0, reports nothing.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Property TimeIn in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TimeIn() As Global.System.Nullable(Of Date)
        Get
            Return Me._TimeIn
        End Get
        Set
            ' Unlike ID, this setter reports on every assignment, even of an equal value, so the
            ' tracking context treats TimeIn as modified whenever it is assigned.
            Me.ReportPropertyChanging("TimeIn")
            Me._TimeIn = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TimeIn")
        End Set
    End Property
    Private _TimeIn As Global.System.Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property TimeOut in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TimeOut() As Global.System.Nullable(Of Date)
        Get
            Return Me._TimeOut
        End Get
        Set
            Me.ReportPropertyChanging("TimeOut")
            Me._TimeOut = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TimeOut")
        End Set
    End Property
    Private _TimeOut As Global.System.Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property Hours in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Hours() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._Hours
        End Get
        Set
            ' Hours is stored exactly as given, and nothing in this class computes it from TimeIn
            ' and TimeOut, so a caller who changes the times must also set Hours if it should
            ' match them.
            Me.ReportPropertyChanging("Hours")
            Me._Hours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Hours")
        End Set
    End Property
    Private _Hours As Global.System.Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for Property ManualEntry in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ManualEntry() As Boolean
        Get
            Return Me._ManualEntry
        End Get
        Set
            ' ManualEntry is non-nullable, so a new object starts with False until the factory or
            ' a caller sets it.
            Me.ReportPropertyChanging("ManualEntry")
            Me._ManualEntry = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ManualEntry")
        End Set
    End Property
    Private _ManualEntry As Boolean
    
    '''<summary>
    '''There are no comments for Property ProgramID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProgramID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._ProgramID
        End Get
        Set
            Me.ReportPropertyChanging("ProgramID")
            Me._ProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Global.System.Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property ClassroomID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ClassroomID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._ClassroomID
        End Get
        Set
            Me.ReportPropertyChanging("ClassroomID")
            Me._ClassroomID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ClassroomID")
        End Set
    End Property
    Private _ClassroomID As Global.System.Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property AttendanceID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AttendanceID() As Integer
        Get
            Return Me._AttendanceID
        End Get
        Set
            ' Holds the parent key as a plain integer and is 0 on a new object until set; this
            ' setter does not itself touch AttendanceEntryReference.
            Me.ReportPropertyChanging("AttendanceID")
            Me._AttendanceID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AttendanceID")
        End Set
    End Property
    Private _AttendanceID As Integer
    
    '''<summary>
    '''There are no comments for AttendanceEntry in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendanceDetail_tblAttendance", "tblAttendance")>  _
    Public Property AttendanceEntry() As AttendanceEntry
        Get
            ' Returns the parent held by the reference, or Nothing when it holds none; the setter
            ' writes through the same EntityReference, so this property and
            ' AttendanceEntryReference always agree.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AttendanceEntry)("CAREData.FK_tblAttendanceDetail_tblAttendance", "tblAttendance").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AttendanceEntry)("CAREData.FK_tblAttendanceDetail_tblAttendance", "tblAttendance").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property AttendanceEntryReference() As EntityReference(Of AttendanceEntry)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AttendanceEntry)("CAREData.FK_tblAttendanceDetail_tblAttendance", "tblAttendance")
        End Get
        Set
            ' An assigned Nothing is ignored and the current reference stays; a non-null reference
            ' is registered with the relationship manager under the same association name and
            ' role.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AttendanceEntry)("CAREData.FK_tblAttendanceDetail_tblAttendance", "tblAttendance", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Program and Classroom carry no EDM or DataMember attributes, so the relationship manager
    ''' does not track them, setting them reports no change, and data-contract serialization skips
    ''' them; ProgramID and ClassroomID are unaffected by them.
    ''' </summary>
    Public Property Program As Program
    Public Property Classroom As Classroom
End Class

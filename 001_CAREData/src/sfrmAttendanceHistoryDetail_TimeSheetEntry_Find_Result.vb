' Holds one day of a child's attendance history as an Entity Framework complex type, combining the
' recorded times and hours, enrolled times and hours, absence, program, classroom, schedule and
' rate data. Three properties are non-nullable and are set by the shared factory: the history ID,
' the attendance date and the schedule-match flag. Every other property is optional and stays
' Nothing until assigned. Each setter reports to the change tracker around the store. No property
' is calculated from another, so hours, day names and rates hold whatever the filler put there.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' EdmComplexType binds the class to the CAREData model type with this name. IsReference:=True lets
''' the data contract serializer write a repeated instance once and refer back to it.
''' </summary>
<Serializable()>
<EdmComplexType(NamespaceName:="CAREData", Name:="sfrmAttendanceHistoryDetail_TimeSheetEntry_Find_Result")>
<DataContract(IsReference:=True)>
Public Class sfrmAttendanceHistoryDetail_TimeSheetEntry_Find_Result
    Inherits ComplexObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new sfrmAttendanceHistoryDetail_TimeSheetEntry_Find_Result object.
    ''' </summary>
    ''' <param name="attendanceHistoryID">Initial value of the AttendanceHistoryID property.</param>
    ''' <param name="attendanceDate">Initial value of the AttendanceDate property.</param>
    ''' <param name="scheduleDetailMatch">Initial value of the ScheduleDetailMatch property.</param>
    Public Shared Function CreatesfrmAttendanceHistoryDetail_TimeSheetEntry_Find_Result(attendanceHistoryID As Integer, attendanceDate As Date, scheduleDetailMatch As Boolean) As sfrmAttendanceHistoryDetail_TimeSheetEntry_Find_Result
        ' The factory takes exactly the three IsNullable:=False properties. After it returns,
        ' AttendanceHistoryDetailID, all the time and hour fields, and every ID and text other
        ' than AttendanceHistoryID are Nothing.
        Dim sfrmAttendanceHistoryDetail_TimeSheetEntry_Find_Result As New sfrmAttendanceHistoryDetail_TimeSheetEntry_Find_Result()
        sfrmAttendanceHistoryDetail_TimeSheetEntry_Find_Result.AttendanceHistoryID = attendanceHistoryID
        sfrmAttendanceHistoryDetail_TimeSheetEntry_Find_Result.AttendanceDate = attendanceDate
        sfrmAttendanceHistoryDetail_TimeSheetEntry_Find_Result.ScheduleDetailMatch = scheduleDetailMatch
        Return sfrmAttendanceHistoryDetail_TimeSheetEntry_Find_Result
    End Function

#End Region

#Region "Simple Properties"

    ''' <summary>
    ''' AttendanceHistoryID is a plain Integer. An instance made with New instead of the factory
    ''' reads 0 here until the property is set.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property AttendanceHistoryID As Integer
        Get
            Return _AttendanceHistoryID
        End Get
        Set(value As Integer)
            ' ReportPropertyChanging runs first so the tracker captures the old value before the
            ' field changes. ReportPropertyChanged then marks the new one.
            ReportPropertyChanging("AttendanceHistoryID")
            _AttendanceHistoryID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AttendanceHistoryID")
        End Set
    End Property
    Private _AttendanceHistoryID As Integer

    ''' <summary>
    ''' AttendanceHistoryDetailID is nullable, so a row can carry a history ID with no detail ID.
    ''' Callers test HasValue before reading Value, or an InvalidOperationException is thrown.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AttendanceHistoryDetailID As Nullable(Of Integer)
        Get
            Return _AttendanceHistoryDetailID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("AttendanceHistoryDetailID")
            _AttendanceHistoryDetailID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AttendanceHistoryDetailID")
        End Set
    End Property
    Private _AttendanceHistoryDetailID As Nullable(Of Integer)

    ''' <summary>
    ''' AttendanceDate is a non-nullable Date. Without the factory or a setter call it keeps the
    ''' Date default, and nothing rejects that value.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property AttendanceDate As Date
        Get
            Return _AttendanceDate
        End Get
        Set(value As Date)
            ReportPropertyChanging("AttendanceDate")
            _AttendanceDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AttendanceDate")
        End Set
    End Property
    Private _AttendanceDate As Date

    ''' <summary>
    ''' DayOfWeek is free text that is stored apart from AttendanceDate and not worked out from it.
    ''' Inside this class the property name hides the System.DayOfWeek enum, so code added here must
    ''' qualify the enum to use it.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property DayOfWeek As String
        Get
            Return _DayOfWeek
        End Get
        Set(value As String)
            ReportPropertyChanging("DayOfWeek")
            _DayOfWeek = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DayOfWeek")
        End Set
    End Property
    Private _DayOfWeek As String

    ''' <summary>
    ''' AbsenceTypeID is a Nullable(Of Byte), so it holds 0 to 255 or Nothing. A number outside that
    ''' range fails when converted to Byte, before the setter runs. AbsenceType is its text and is
    ''' set independently.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AbsenceTypeID As Nullable(Of Byte)
        Get
            Return _AbsenceTypeID
        End Get
        Set(value As Nullable(Of Byte))
            ReportPropertyChanging("AbsenceTypeID")
            _AbsenceTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AbsenceTypeID")
        End Set
    End Property
    Private _AbsenceTypeID As Nullable(Of Byte)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AbsenceType As String
        Get
            Return _AbsenceType
        End Get
        Set(value As String)
            ReportPropertyChanging("AbsenceType")
            _AbsenceType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AbsenceType")
        End Set
    End Property
    Private _AbsenceType As String

    ''' <summary>
    ''' EnrolledTimeIn, EnrolledTimeOut and EnrolledHours are three separate stores. For example,
    ''' setting the times to 08:00 and 12:00 leaves EnrolledHours unchanged rather than making it 4.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property EnrolledTimeIn As Nullable(Of Date)
        Get
            Return _EnrolledTimeIn
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("EnrolledTimeIn")
            _EnrolledTimeIn = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EnrolledTimeIn")
        End Set
    End Property
    Private _EnrolledTimeIn As Nullable(Of Date)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property EnrolledTimeOut As Nullable(Of Date)
        Get
            Return _EnrolledTimeOut
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("EnrolledTimeOut")
            _EnrolledTimeOut = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EnrolledTimeOut")
        End Set
    End Property
    Private _EnrolledTimeOut As Nullable(Of Date)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property EnrolledHours As Nullable(Of Decimal)
        Get
            Return _EnrolledHours
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("EnrolledHours")
            _EnrolledHours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EnrolledHours")
        End Set
    End Property
    Private _EnrolledHours As Nullable(Of Decimal)

    ''' <summary>
    ''' TimeIn, TimeOut and Hours follow the same pattern for the recorded attendance. Hours is not
    ''' derived from the two times, so updating a time alone leaves Hours stale.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property TimeIn As Nullable(Of Date)
        Get
            Return _TimeIn
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("TimeIn")
            _TimeIn = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TimeIn")
        End Set
    End Property
    Private _TimeIn As Nullable(Of Date)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property TimeOut As Nullable(Of Date)
        Get
            Return _TimeOut
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("TimeOut")
            _TimeOut = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TimeOut")
        End Set
    End Property
    Private _TimeOut As Nullable(Of Date)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Hours As Nullable(Of Decimal)
        Get
            Return _Hours
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("Hours")
            _Hours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Hours")
        End Set
    End Property
    Private _Hours As Nullable(Of Decimal)

    ''' <summary>
    ''' ProgramID and ProgramName, like ClassroomID and ClassName below, are paired values with no
    ''' link enforced between them. Either can be Nothing while the other is set.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProgramID As Nullable(Of Integer)
        Get
            Return _ProgramID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ProgramID")
            _ProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Nullable(Of Integer)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProgramName As String
        Get
            Return _ProgramName
        End Get
        Set(value As String)
            ReportPropertyChanging("ProgramName")
            _ProgramName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProgramName")
        End Set
    End Property
    Private _ProgramName As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ClassroomID As Nullable(Of Integer)
        Get
            Return _ClassroomID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ClassroomID")
            _ClassroomID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClassroomID")
        End Set
    End Property
    Private _ClassroomID As Nullable(Of Integer)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ClassName As String
        Get
            Return _ClassName
        End Get
        Set(value As String)
            ReportPropertyChanging("ClassName")
            _ClassName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClassName")
        End Set
    End Property
    Private _ClassName As String

    ''' <summary>
    ''' ScheduleDetailMatch is a non-nullable Boolean. It is False unless the factory or a setter
    ''' supplies True, and it has no third state for "unknown".
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ScheduleDetailMatch As Boolean
        Get
            Return _ScheduleDetailMatch
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ScheduleDetailMatch")
            _ScheduleDetailMatch = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleDetailMatch")
        End Set
    End Property
    Private _ScheduleDetailMatch As Boolean

    ''' <summary>
    ''' ScheduleID and ScheduleDetailID are independent Nullable(Of Integer) values. A detail ID may
    ''' be present without a schedule ID, because the class does not check one against the other.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ScheduleID As Nullable(Of Integer)
        Get
            Return _ScheduleID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ScheduleID")
            _ScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleID")
        End Set
    End Property
    Private _ScheduleID As Nullable(Of Integer)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ScheduleDetailID As Nullable(Of Integer)
        Get
            Return _ScheduleDetailID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ScheduleDetailID")
            _ScheduleDetailID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleDetailID")
        End Set
    End Property
    Private _ScheduleDetailID As Nullable(Of Integer)

    ''' <summary>
    ''' RateTypeID and RateType are optional and stored separately, with no lookup between them.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RateTypeID As Nullable(Of Integer)
        Get
            Return _RateTypeID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("RateTypeID")
            _RateTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateTypeID")
        End Set
    End Property
    Private _RateTypeID As Nullable(Of Integer)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RateType As String
        Get
            Return _RateType
        End Get
        Set(value As String)
            ReportPropertyChanging("RateType")
            _RateType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RateType")
        End Set
    End Property
    Private _RateType As String

    ''' <summary>
    ''' FullTimeRate and PartTimeRate are both kept, and both can be Nothing. The class does not
    ''' choose which rate applies to the row. That choice, with its handling of Nothing, belongs to
    ''' whatever code reads these values.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FullTimeRate As Nullable(Of Decimal)
        Get
            Return _FullTimeRate
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FullTimeRate")
            _FullTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullTimeRate")
        End Set
    End Property
    Private _FullTimeRate As Nullable(Of Decimal)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PartTimeRate As Nullable(Of Decimal)
        Get
            Return _PartTimeRate
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("PartTimeRate")
            _PartTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartTimeRate")
        End Set
    End Property
    Private _PartTimeRate As Nullable(Of Decimal)

#End Region

End Class

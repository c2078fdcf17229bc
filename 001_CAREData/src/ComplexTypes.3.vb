' Defines Entity Framework complex types, one per model shape in the CAREData namespace, that
' carry rows of scalar values and no behaviour of their own. Every property setter follows the
' same three steps: raise the changing notice, store the value through
' StructuralObject.SetValidValue, then raise the changed notice, so change tracking sees every
' write in that order. A class offers a shared Create function exactly when it has non-nullable
' members, and that function takes exactly those members. The attributes let one object serve the
' model mapping, field-based binary serialization and data-contract serialization with references
' preserved.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' EdmComplexTypeAttribute binds this CLR class to the complex type of the same name in the
''' CAREData model, so the class name, namespace and property names must stay in step with the
''' model. IsReference True makes the data-contract serializer write an instance once and refer back
''' to it, rather than copying it each time it is reached.
''' </summary>
<Serializable(), EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="TimeSheetEntry_subAttendance_Item"), DataContract(IsReference:=True)>
Public Class TimeSheetEntry_subAttendance_Item
Inherits ComplexObject

    ''' <summary>
    ''' Backing fields for the model properties below. A Nullable field corresponds to a property
    ''' marked IsNullable True. A plain Date, Integer or Boolean field corresponds to one marked
    ''' IsNullable False and holds the type's default until set.
    ''' </summary>
    Private _AttendanceHistoryDetailID As Nullable(Of Integer)
    ''' <summary>
    ''' If neither the factory nor the setter assigns it, this keeps the Date default of 1/1/0001 at
    ''' midnight rather than Nothing.
    ''' </summary>
    Private _AttendanceDate As Date
    Private _DayOfWeek As String
    Private _AbsenceTypeID As Integer
    Private _AbsenceType As String
    Private _EnrolledTimeIn As Nullable(Of Date)
    Private _EnrolledTimeOut As Nullable(Of Date)
    Private _EnrolledHours As Nullable(Of Decimal)
    Private _TimeIn As Nullable(Of Date)
    Private _TimeOut As Nullable(Of Date)
    Private _Hours As Nullable(Of Decimal)
    Private _ProgramID As Nullable(Of Integer)
    Private _ProgramName As String
    Private _ClassroomID As Nullable(Of Integer)
    Private _ClassName As String
    ''' <summary>
    ''' Non-nullable Boolean, so an instance built with New and never assigned reports False here,
    ''' not an unknown state.
    ''' </summary>
    Private _ScheduleDetailMatch As Boolean
    Private _ScheduleID As Nullable(Of Integer)
    Private _ScheduleDetailID As Nullable(Of Integer)
    Private _RateTypeID As Nullable(Of Integer)
    Private _RateType As String
    Private _FullTimeRate As Nullable(Of Decimal)
    Private _PartTimeRate As Nullable(Of Decimal)
    Private _AttendanceID As Integer
    Private _Week As Nullable(Of Integer)

    ''' <summary>
    ''' Takes only the four members the model marks non-nullable: AttendanceDate, AbsenceTypeID,
    ''' ScheduleDetailMatch and AttendanceID. Every other property starts as Nothing and is filled
    ''' in later through its setter. Adding a non-nullable property to the model should add a
    ''' parameter here too.
    ''' </summary>
    Public Shared Function CreateTimeSheetEntry_subAttendance_Item(attendanceDate As Date, absenceTypeID As Integer, scheduleDetailMatch As Boolean, attendanceID As Integer) As TimeSheetEntry_subAttendance_Item
        ' The With initializer assigns through the public setters, not the fields, so each of the
        ' four assignments raises its changing and changed notices just like a later edit would.
        Return New TimeSheetEntry_subAttendance_Item() With {.AttendanceDate = attendanceDate, .AbsenceTypeID = absenceTypeID, .ScheduleDetailMatch = scheduleDetailMatch, .AttendanceID = attendanceID}
    End Function

    ''' <summary>
    ''' IsNullable in this attribute must agree with the field type and with the isNullable flag
    ''' passed to SetValidValue. Here all three allow Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property AttendanceHistoryDetailID As Nullable(Of Integer)
        Get
            Return _AttendanceHistoryDetailID
        End Get
        Set(value As Nullable(Of Integer))
            ' The changing notice must come before the field is overwritten so listeners can still
            ' read the old value. The string must match the property name exactly, or tracking
            ' would attribute the change to a different member.
            ReportPropertyChanging("AttendanceHistoryDetailID")
            ' For Nullable value types SetValidValue passes the value through unchanged, so
            ' Nothing is stored as Nothing.
            _AttendanceHistoryDetailID = StructuralObject.SetValidValue(value)
            ' Raised only after the field holds the new value, so handlers reading
            ' AttendanceHistoryDetailID see the updated value.
            ReportPropertyChanged("AttendanceHistoryDetailID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property AttendanceDate As Date
        Get
            Return _AttendanceDate
        End Get
        Set(value As Date)
            ReportPropertyChanging("AttendanceDate")
            ' Date is a value type and can never be Nothing, which matches IsNullable False in the
            ' attribute above.
            _AttendanceDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AttendanceDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DayOfWeek As String
        Get
            Return _DayOfWeek
        End Get
        Set(value As String)
            ReportPropertyChanging("DayOfWeek")
            ' The True argument tells SetValidValue that Nothing is allowed, so assigning Nothing
            ' simply stores Nothing. Passing False here would make a null assignment throw.
            _DayOfWeek = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DayOfWeek")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property AbsenceTypeID As Integer
        Get
            Return _AbsenceTypeID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("AbsenceTypeID")
            ' Non-nullable Integer: unless set by the factory or this setter, the value stays 0.
            _AbsenceTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AbsenceTypeID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property AbsenceType As String
        Get
            Return _AbsenceType
        End Get
        Set(value As String)
            ReportPropertyChanging("AbsenceType")
            ' Nullable string, like DayOfWeek. The text is stored as given, and nothing here
            ' checks that it agrees with AbsenceTypeID.
            _AbsenceType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AbsenceType")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property EnrolledTimeIn As Nullable(Of Date)
        Get
            Return _EnrolledTimeIn
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("EnrolledTimeIn")
            ' EnrolledTimeIn, EnrolledTimeOut and EnrolledHours are stored independently of
            ' TimeIn, TimeOut and Hours. No setter derives one from another or checks them against
            ' each other.
            _EnrolledTimeIn = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EnrolledTimeIn")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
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

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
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

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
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

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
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

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Hours As Nullable(Of Decimal)
        Get
            Return _Hours
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("Hours")
            ' Hours is stored as supplied. It is not computed from TimeIn and TimeOut in this
            ' class, so a caller that changes the times must update Hours itself if the two are
            ' meant to agree.
            _Hours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Hours")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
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

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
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

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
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

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ClassName As String
        Get
            Return _ClassName
        End Get
        Set(value As String)
            ReportPropertyChanging("ClassName")
            ' Same nullable-string handling as the other text members: Nothing is accepted and
            ' kept as Nothing.
            _ClassName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClassName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property ScheduleDetailMatch As Boolean
        Get
            Return _ScheduleDetailMatch
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ScheduleDetailMatch")
            ' Like AttendanceDate, AbsenceTypeID and AttendanceID, this is one of the four members
            ' the factory requires.
            _ScheduleDetailMatch = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleDetailMatch")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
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

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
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

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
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

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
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

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property FullTimeRate As Nullable(Of Decimal)
        Get
            Return _FullTimeRate
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FullTimeRate")
            ' FullTimeRate and PartTimeRate are independent nullable decimals. Either, both or
            ' neither may be present, and no rule here ties them to RateTypeID.
            _FullTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullTimeRate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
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

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property AttendanceID As Integer
        Get
            Return _AttendanceID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("AttendanceID")
            ' AttendanceID is non-nullable even though AttendanceHistoryDetailID is nullable, so
            ' every instance carries an attendance id, with 0 as the default when it is never set.
            _AttendanceID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AttendanceID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Week As Nullable(Of Integer)
        Get
            Return _Week
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("Week")
            ' Week is nullable here, while the totals type below keys its rows on a separate
            ' nullable WeekNum property.
            _Week = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Week")
        End Set
    End Property

End Class

''' <summary>
''' Complex type whose four members are all nullable, so there is no Create function. An instance
''' built with New reports Nothing for every property until assigned.
''' </summary>
<Serializable(), EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="TimeSheetEntry_subAttendance_TotalEveningWeekend_Item"), DataContract(IsReference:=True)>
Public Class TimeSheetEntry_subAttendance_TotalEveningWeekend_Item
Inherits ComplexObject

    ''' <summary>
    ''' All four backing fields are Nullable, matching the IsNullable True attributes on their
    ''' properties.
    ''' </summary>
    Private _WeekNum As Nullable(Of Integer)
    Private _EveningWeekendHours As Nullable(Of Decimal)
    Private _RegHours As Nullable(Of Decimal)
    Private _EveningWeekendPercent As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property WeekNum As Nullable(Of Integer)
        Get
            Return _WeekNum
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("WeekNum")
            _WeekNum = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WeekNum")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property EveningWeekendHours As Nullable(Of Decimal)
        Get
            Return _EveningWeekendHours
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("EveningWeekendHours")
            ' EveningWeekendHours, RegHours and EveningWeekendPercent are stored exactly as
            ' assigned. The class does not compute the percent from the two hour values, so all
            ' three must be supplied together by whatever fills the object.
            _EveningWeekendHours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EveningWeekendHours")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property RegHours As Nullable(Of Decimal)
        Get
            Return _RegHours
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("RegHours")
            _RegHours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RegHours")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property EveningWeekendPercent As Nullable(Of Decimal)
        Get
            Return _EveningWeekendPercent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("EveningWeekendPercent")
            _EveningWeekendPercent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EveningWeekendPercent")
        End Set
    End Property

End Class

''' <summary>
''' Single-member result type with a nullable Result, so it has no Create function and Result reads
''' Nothing until assigned.
''' </summary>
<Serializable(), EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="TimeSheetEntry_ValidateDivision_Result"), DataContract(IsReference:=True)>
Public Class TimeSheetEntry_ValidateDivision_Result
Inherits ComplexObject

    Private _Result As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Result As Nullable(Of Integer)
        Get
            Return _Result
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("Result")
            ' Nullable Integer passes through SetValidValue unchanged. Callers must check HasValue
            ' before reading Result.Value, or a Nothing result will throw
            ' InvalidOperationException.
            _Result = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Result")
        End Set
    End Property

End Class

''' <summary>
''' Counterpart to the result type above, except that Result is non-nullable, so it offers a factory
''' and reads 0 rather than Nothing when never assigned.
''' </summary>
<Serializable(), EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="TimeSheetEntry_ValidateTimeSheetID_Result"), DataContract(IsReference:=True)>
Public Class TimeSheetEntry_ValidateTimeSheetID_Result
Inherits ComplexObject

    Private _Result As Integer

    ''' <summary>
    ''' Sets the single non-nullable member through its setter, so the usual changing and changed
    ''' notices fire during construction.
    ''' </summary>
    Public Shared Function CreateTimeSheetEntry_ValidateTimeSheetID_Result(result As Integer) As TimeSheetEntry_ValidateTimeSheetID_Result
        Return New TimeSheetEntry_ValidateTimeSheetID_Result() With {.Result = result}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Result As Integer
        Get
            Return _Result
        End Get
        Set(value As Integer)
            ReportPropertyChanging("Result")
            _Result = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Result")
        End Set
    End Property

End Class

''' <summary>
''' Holds one rights row: four permission flags, the object type and user it applies to, and an id,
''' name and optional notes. Only Notes may be Nothing.
''' </summary>
<Serializable(), EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="UserRestrictedRightsItem"), DataContract(IsReference:=True)>
Public Class UserRestrictedRightsItem
Inherits ComplexObject

    ''' <summary>
    ''' Boolean flags default to False and Integer ids to 0 when an instance is built with New
    ''' instead of the factory.
    ''' </summary>
    Private _CanView As Boolean
    Private _CanAdd As Boolean
    Private _CanEdit As Boolean
    Private _CanDelete As Boolean
    Private _ObjectTypeID As Integer
    Private _UserID As Integer
    Private _ID As Integer
    Private _Name As String
    Private _Notes As String

    ''' <summary>
    ''' Takes all eight non-nullable members, leaving Notes as Nothing. Because Name goes through
    ''' SetValidValue with isNullable False, passing Nothing for name makes the factory throw a
    ''' ConstraintException before the object is returned.
    ''' </summary>
    Public Shared Function CreateUserRestrictedRightsItem(canView As Boolean, canAdd As Boolean, canEdit As Boolean, canDelete As Boolean, objectTypeID As Integer, userID As Integer, id As Integer, name As String) As UserRestrictedRightsItem
        Return New UserRestrictedRightsItem() With {.CanView = canView, .CanAdd = canAdd, .CanEdit = canEdit, .CanDelete = canDelete, .ObjectTypeID = objectTypeID, .UserID = userID, .ID = id, .Name = name}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property CanView As Boolean
        Get
            Return _CanView
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CanView")
            ' Each permission flag is stored on its own. The class enforces no relation between
            ' them, so CanEdit can be True while CanView is False.
            _CanView = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CanView")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property CanAdd As Boolean
        Get
            Return _CanAdd
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CanAdd")
            _CanAdd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CanAdd")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property CanEdit As Boolean
        Get
            Return _CanEdit
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CanEdit")
            _CanEdit = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CanEdit")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property CanDelete As Boolean
        Get
            Return _CanDelete
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CanDelete")
            _CanDelete = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CanDelete")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property ObjectTypeID As Integer
        Get
            Return _ObjectTypeID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ObjectTypeID")
            _ObjectTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ObjectTypeID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property UserID As Integer
        Get
            Return _UserID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("UserID")
            _UserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ID")
            _ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            ' False tells SetValidValue that Nothing is not allowed. Assigning Nothing throws a
            ' ConstraintException, and because the changing notice has already been raised,
            ' listeners may see a changing event with no matching changed event. An empty string
            ' is accepted.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Notes As String
        Get
            Return _Notes
        End Get
        Set(value As String)
            ReportPropertyChanging("Notes")
            ' Notes is the only nullable member of this type, so it passes True and accepts
            ' Nothing.
            _Notes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Notes")
        End Set
    End Property

End Class

''' <summary>
''' Three required members and none nullable, so every property appears in the factory and Item may
''' never be Nothing.
''' </summary>
<Serializable(), EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="UserSecurity_LockedProcessesItem"), DataContract(IsReference:=True)>
Public Class UserSecurity_LockedProcessesItem
Inherits ComplexObject

    Private _Item As String
    Private _Locked As Boolean
    Private _UserID As Integer

    ''' <summary>
    ''' A name of Nothing for item throws a ConstraintException from the Item setter, so no instance
    ''' is returned in that case.
    ''' </summary>
    Public Shared Function CreateUserSecurity_LockedProcessesItem(item As String, locked As Boolean, userID As Integer) As UserSecurity_LockedProcessesItem
        Return New UserSecurity_LockedProcessesItem() With {.Item = item, .Locked = locked, .UserID = userID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Item As String
        Get
            Return _Item
        End Get
        Set(value As String)
            ReportPropertyChanging("Item")
            ' Same non-null rule as UserRestrictedRightsItem.Name: Nothing throws, an empty string
            ' is stored.
            _Item = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Item")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Locked As Boolean
        Get
            Return _Locked
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Locked")
            _Locked = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Locked")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property UserID As Integer
        Get
            Return _UserID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("UserID")
            _UserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserID")
        End Set
    End Property

End Class

''' <summary>
''' Read-shaped row of five nullable members with no factory. Every property reads Nothing until
''' assigned, and no setter rejects any value.
''' </summary>
<Serializable(), EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="ViewActivity_ScheduleDetail_Item"), DataContract(IsReference:=True)>
Public Class ViewActivity_ScheduleDetail_Item
Inherits ComplexObject

    Private _AuditLogDate As Nullable(Of Date)
    Private _Action As String
    Private _Detail As String
    Private _FirstName As String
    Private _LastName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property AuditLogDate As Nullable(Of Date)
        Get
            Return _AuditLogDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("AuditLogDate")
            ' AuditLogDate is Nullable(Of Date), unlike AttendanceDate above, so a row with no
            ' date stores Nothing rather than the Date default.
            _AuditLogDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AuditLogDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Action As String
        Get
            Return _Action
        End Get
        Set(value As String)
            ReportPropertyChanging("Action")
            _Action = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Action")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Detail As String
        Get
            Return _Detail
        End Get
        Set(value As String)
            ReportPropertyChanging("Detail")
            _Detail = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Detail")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property FirstName As String
        Get
            Return _FirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("FirstName")
            _FirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FirstName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property LastName As String
        Get
            Return _LastName
        End Get
        Set(value As String)
            ReportPropertyChanging("LastName")
            ' FirstName and LastName are stored separately with no trimming or joining. Any
            ' display of a full name must combine them and handle either being Nothing.
            _LastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LastName")
        End Set
    End Property

End Class

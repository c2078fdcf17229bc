' Defines six Entity Framework complex types in the CAREData model namespace, each a flat record
' of scalar columns: rate book detail rows with age bounds and rate amounts, specialist listings,
' specialist worker numbers with date ranges, report rows with a view flag, and linked and
' non-linked school lists. Every type keeps its values in private fields behind properties whose
' setters call ReportPropertyChanging, then StructuralObject.SetValidValue, then
' ReportPropertyChanged, so a parent entity's change tracker sees the old value before the new
' one. A shared factory on each type fills only the columns mapped as non-nullable and leaves the
' nullable ones at Nothing. The types share no state with each other.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' Serializable lets the private fields be binary-serialized, while IsReference:=True makes the
''' data contract serializer keep object identity, so one instance referenced twice in a graph is
''' written once and read back as one object.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmSetupRateBookDetail_subDetail_Result")>
<DataContractAttribute(IsReference:=True)>
Public Class sfrmSetupRateBookDetail_subDetail_Result
	Inherits ComplexObject

	''' <summary>
	''' The Nullable(Of Decimal) fields stay Nothing until a setter runs, so a missing age bound or
	''' rate can be told apart from a stored zero.
	''' </summary>
	Private _RateBookDetailID As Integer
	Private _EffectiveDate As DateTime
	Private _StartAge As Nullable(Of Decimal)
	Private _StopAge As Nullable(Of Decimal)
	Private _FullTimeRateHourly As Nullable(Of Decimal)
	Private _PartTimeRateHourly As Nullable(Of Decimal)
	Private _FullFeeRateHourly As Nullable(Of Decimal)
	Private _FullTimeRateDaily As Nullable(Of Decimal)
	Private _PartTimeRateDaily As Nullable(Of Decimal)
	Private _FullFeeRateDaily As Nullable(Of Decimal)
	Private _FullTimeRateWeekly As Nullable(Of Decimal)
	Private _PartTimeRateWeekly As Nullable(Of Decimal)
	Private _FullFeeRateWeekly As Nullable(Of Decimal)
	Private _FullTimeRateMonthly As Nullable(Of Decimal)
	Private _PartTimeRateMonthly As Nullable(Of Decimal)
	Private _FullFeeRateMonthly As Nullable(Of Decimal)

	''' <summary>
	''' The object initializer runs the property setters, so change notifications fire even on this
	''' new, unattached object. For example, passing 7 and some date gives RateBookDetailID 7, that
	''' EffectiveDate, both ages Nothing and all twelve rate fields Nothing.
	''' </summary>
	Public Shared Shadows Function CreatesfrmSetupRateBookDetail_subDetail_Result(rateBookDetailID As Integer, effectiveDate As Date) As sfrmSetupRateBookDetail_subDetail_Result
		Return New sfrmSetupRateBookDetail_subDetail_Result() With {.RateBookDetailID = rateBookDetailID, .EffectiveDate = effectiveDate}
	End Function

	''' <summary>
	''' EntityKeyProperty is False because a complex type has no key of its own. Because the
	''' property is an Integer, a Nothing assigned from VB arrives as 0 rather than failing.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property RateBookDetailID() As Integer
		Get
			Return _RateBookDetailID
		End Get
		Set(value As Integer)
			' The changing call comes before the field is written and the changed call after it,
			' so a parent's tracker can capture the original value first. Swapping them would
			' record the new value as the original.
			ReportPropertyChanging("RateBookDetailID")
			' For a value type, SetValidValue returns the value unchanged, so any number,
			' including 0 or a negative, is stored as given.
			_RateBookDetailID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("RateBookDetailID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property EffectiveDate() As DateTime
		Get
			Return _EffectiveDate
		End Get
		Set(value As DateTime)
			ReportPropertyChanging("EffectiveDate")
			' Because DateTime is a value type, a Nothing assigned here becomes DateTime.MinValue
			' rather than raising an error, even though the column is mapped non-nullable.
			_EffectiveDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("EffectiveDate")
		End Set
	End Property

	''' <summary>
	''' IsNullable True matches the Nullable(Of Decimal) type, so HasValue False stands for a
	''' database NULL.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property StartAge() As Nullable(Of Decimal)
		Get
			Return _StartAge
		End Get
		Set(value As Nullable(Of Decimal))
			ReportPropertyChanging("StartAge")
			_StartAge = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("StartAge")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property StopAge() As Nullable(Of Decimal)
		Get
			Return _StopAge
		End Get
		Set(value As Nullable(Of Decimal))
			ReportPropertyChanging("StopAge")
			' No check keeps StopAge at or above StartAge. Each bound is accepted on its own, so a
			' StopAge below StartAge is stored without complaint.
			_StopAge = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("StopAge")
		End Set
	End Property

	''' <summary>
	''' The twelve rate properties form a grid of three kinds (full time, part time, full fee) by
	''' four periods (hourly, daily, weekly, monthly). Each one is independent: none is derived from
	''' another, so setting a daily rate leaves the weekly one unchanged.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property FullTimeRateHourly() As Nullable(Of Decimal)
		Get
			Return _FullTimeRateHourly
		End Get
		Set(value As Nullable(Of Decimal))
			ReportPropertyChanging("FullTimeRateHourly")
			_FullTimeRateHourly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FullTimeRateHourly")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property PartTimeRateHourly() As Nullable(Of Decimal)
		Get
			Return _PartTimeRateHourly
		End Get
		Set(value As Nullable(Of Decimal))
			ReportPropertyChanging("PartTimeRateHourly")
			_PartTimeRateHourly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("PartTimeRateHourly")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property FullFeeRateHourly() As Nullable(Of Decimal)
		Get
			Return _FullFeeRateHourly
		End Get
		Set(value As Nullable(Of Decimal))
			ReportPropertyChanging("FullFeeRateHourly")
			_FullFeeRateHourly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FullFeeRateHourly")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property FullTimeRateDaily() As Nullable(Of Decimal)
		Get
			Return _FullTimeRateDaily
		End Get
		Set(value As Nullable(Of Decimal))
			ReportPropertyChanging("FullTimeRateDaily")
			_FullTimeRateDaily = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FullTimeRateDaily")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property PartTimeRateDaily() As Nullable(Of Decimal)
		Get
			Return _PartTimeRateDaily
		End Get
		Set(value As Nullable(Of Decimal))
			ReportPropertyChanging("PartTimeRateDaily")
			_PartTimeRateDaily = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("PartTimeRateDaily")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property FullFeeRateDaily() As Nullable(Of Decimal)
		Get
			Return _FullFeeRateDaily
		End Get
		Set(value As Nullable(Of Decimal))
			ReportPropertyChanging("FullFeeRateDaily")
			_FullFeeRateDaily = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FullFeeRateDaily")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property FullTimeRateWeekly() As Nullable(Of Decimal)
		Get
			Return _FullTimeRateWeekly
		End Get
		Set(value As Nullable(Of Decimal))
			ReportPropertyChanging("FullTimeRateWeekly")
			' A weekly value is stored exactly as supplied. Five times a daily rate is not assumed
			' or checked against it.
			_FullTimeRateWeekly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FullTimeRateWeekly")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property PartTimeRateWeekly() As Nullable(Of Decimal)
		Get
			Return _PartTimeRateWeekly
		End Get
		Set(value As Nullable(Of Decimal))
			ReportPropertyChanging("PartTimeRateWeekly")
			_PartTimeRateWeekly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("PartTimeRateWeekly")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property FullFeeRateWeekly() As Nullable(Of Decimal)
		Get
			Return _FullFeeRateWeekly
		End Get
		Set(value As Nullable(Of Decimal))
			ReportPropertyChanging("FullFeeRateWeekly")
			_FullFeeRateWeekly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FullFeeRateWeekly")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property FullTimeRateMonthly() As Nullable(Of Decimal)
		Get
			Return _FullTimeRateMonthly
		End Get
		Set(value As Nullable(Of Decimal))
			ReportPropertyChanging("FullTimeRateMonthly")
			_FullTimeRateMonthly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FullTimeRateMonthly")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property PartTimeRateMonthly() As Nullable(Of Decimal)
		Get
			Return _PartTimeRateMonthly
		End Get
		Set(value As Nullable(Of Decimal))
			ReportPropertyChanging("PartTimeRateMonthly")
			_PartTimeRateMonthly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("PartTimeRateMonthly")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property FullFeeRateMonthly() As Nullable(Of Decimal)
		Get
			Return _FullFeeRateMonthly
		End Get
		Set(value As Nullable(Of Decimal))
			ReportPropertyChanging("FullFeeRateMonthly")
			' This is the last cell of the rate grid. Adding a new period or kind means a new
			' field, property and notification name, kept in sync with the model's complex type.
			_FullFeeRateMonthly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FullFeeRateMonthly")
		End Set
	End Property
End Class

<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmSetupSpecialist_lstSpecialist_Result")>
<DataContractAttribute(IsReference:=True)>
Public Class sfrmSetupSpecialist_lstSpecialist_Result
	Inherits ComplexObject

	''' <summary>
	''' Active is typed String, not Boolean, so any flag meaning lies in its text. Like FirstName,
	''' it is mapped non-nullable.
	''' </summary>
	Private _SpecialistID As Integer
	Private _AgencyID As Nullable(Of Integer)
	Private _FirstName As String
	Private _LastName As String
	Private _AgencyName As String
	Private _Title As String
	Private _Email As String
	Private _Phone As String
	Private _Extension As String
	Private _WorkerNumber As String
	Private _Active As String

	''' <summary>
	''' FirstName and Active go through setters that pass False to SetValidValue. Passing Nothing
	''' for either throws a ConstraintException during construction, whereas an empty string is
	''' accepted.
	''' </summary>
	Public Shared Shadows Function CreatesfrmSetupSpecialist_lstSpecialist_Result(specialistID As Integer, firstName As String, active As String) As sfrmSetupSpecialist_lstSpecialist_Result
		Return New sfrmSetupSpecialist_lstSpecialist_Result() With {.SpecialistID = specialistID, .FirstName = firstName, .Active = active}
	End Function

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property SpecialistID() As Integer
		Get
			Return _SpecialistID
		End Get
		Set(value As Integer)
			ReportPropertyChanging("SpecialistID")
			_SpecialistID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("SpecialistID")
		End Set
	End Property

	''' <summary>
	''' AgencyID and AgencyName are separate optional columns, and nothing here checks that they
	''' agree or are both present.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property AgencyID() As Nullable(Of Integer)
		Get
			Return _AgencyID
		End Get
		Set(value As Nullable(Of Integer))
			ReportPropertyChanging("AgencyID")
			_AgencyID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("AgencyID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property FirstName() As String
		Get
			Return _FirstName
		End Get
		Set(value As String)
			ReportPropertyChanging("FirstName")
			' With False, a Nothing FirstName raises a ConstraintException and the old value stays
			' in place. ReportPropertyChanging has already run by then, so listeners get a
			' changing notice with no matching changed notice.
			_FirstName = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("FirstName")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property LastName() As String
		Get
			Return _LastName
		End Get
		Set(value As String)
			ReportPropertyChanging("LastName")
			' True lets LastName be set to Nothing, so the name can be cleared. An empty string is
			' stored as it is.
			_LastName = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("LastName")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property AgencyName() As String
		Get
			Return _AgencyName
		End Get
		Set(value As String)
			ReportPropertyChanging("AgencyName")
			_AgencyName = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("AgencyName")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property Title() As String
		Get
			Return _Title
		End Get
		Set(value As String)
			ReportPropertyChanging("Title")
			_Title = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("Title")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property Email() As String
		Get
			Return _Email
		End Get
		Set(value As String)
			ReportPropertyChanging("Email")
			_Email = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("Email")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property Phone() As String
		Get
			Return _Phone
		End Get
		Set(value As String)
			ReportPropertyChanging("Phone")
			_Phone = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("Phone")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property Extension() As String
		Get
			Return _Extension
		End Get
		Set(value As String)
			ReportPropertyChanging("Extension")
			_Extension = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("Extension")
		End Set
	End Property

	''' <summary>
	''' WorkerNumber here is optional and holds a single string. The worker number type below keeps
	''' numbers as separate rows with their own date ranges.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property WorkerNumber() As String
		Get
			Return _WorkerNumber
		End Get
		Set(value As String)
			ReportPropertyChanging("WorkerNumber")
			_WorkerNumber = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("WorkerNumber")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property Active() As String
		Get
			Return _Active
		End Get
		Set(value As String)
			ReportPropertyChanging("Active")
			' The same non-nullable rule as FirstName applies, so Active cannot be set to Nothing
			' after construction either.
			_Active = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("Active")
		End Set
	End Property
End Class

<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmSetupSpecialistWorkerNumber_lstSpecialistWorkerNumber_Result")>
<DataContractAttribute(IsReference:=True)>
Public Class sfrmSetupSpecialistWorkerNumber_lstSpecialistWorkerNumber_Result
	Inherits ComplexObject

	''' <summary>
	''' StartDate and StopDate are both optional, and no order between them is enforced, so a
	''' StopDate earlier than StartDate is stored as given.
	''' </summary>
	Private _SpecialistWorkerNumberID As Integer
	Private _WorkerNumber As String
	Private _StartDate As Nullable(Of DateTime)
	Private _StopDate As Nullable(Of DateTime)

	''' <summary>
	''' Only the ID and the number are filled. An instance built this way has both dates set to
	''' Nothing until they are assigned.
	''' </summary>
	Public Shared Shadows Function CreatesfrmSetupSpecialistWorkerNumber_lstSpecialistWorkerNumber_Result(specialistWorkerNumberID As Integer, workerNumber As String) As sfrmSetupSpecialistWorkerNumber_lstSpecialistWorkerNumber_Result
		Return New sfrmSetupSpecialistWorkerNumber_lstSpecialistWorkerNumber_Result() With {.SpecialistWorkerNumberID = specialistWorkerNumberID, .WorkerNumber = workerNumber}
	End Function

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property SpecialistWorkerNumberID() As Integer
		Get
			Return _SpecialistWorkerNumberID
		End Get
		Set(value As Integer)
			ReportPropertyChanging("SpecialistWorkerNumberID")
			_SpecialistWorkerNumberID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("SpecialistWorkerNumberID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property WorkerNumber() As String
		Get
			Return _WorkerNumber
		End Get
		Set(value As String)
			ReportPropertyChanging("WorkerNumber")
			' Unlike the optional WorkerNumber on the specialist listing, this one passes False,
			' so assigning Nothing throws a ConstraintException.
			_WorkerNumber = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("WorkerNumber")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property StartDate() As Nullable(Of DateTime)
		Get
			Return _StartDate
		End Get
		Set(value As Nullable(Of DateTime))
			ReportPropertyChanging("StartDate")
			' SetValidValue returns a nullable DateTime unchanged, so HasValue False is kept as a
			' NULL date.
			_StartDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("StartDate")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property StopDate() As Nullable(Of DateTime)
		Get
			Return _StopDate
		End Get
		Set(value As Nullable(Of DateTime))
			ReportPropertyChanging("StopDate")
			_StopDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("StopDate")
		End Set
	End Property
End Class

<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmStartUpReport_lstReport_CARENET_Result")>
<DataContractAttribute(IsReference:=True)>
Public Class sfrmStartUpReport_lstReport_CARENET_Result
	Inherits ComplexObject

	''' <summary>
	''' CanView is a non-nullable Integer rather than a Boolean, so an unset value reads as 0.
	''' GroupID is nullable while ReportID is not.
	''' </summary>
	Private _GroupID As Nullable(Of Integer)
	Private _ReportID As Integer
	Private _Report As String
	Private _CanView As Integer
	Private _CARENETObjectName As String

	''' <summary>
	''' Report must not be Nothing or its setter throws. GroupID and CARENETObjectName start as
	''' Nothing.
	''' </summary>
	Public Shared Shadows Function CreatesfrmStartUpReport_lstReport_CARENET_Result(reportID As Integer, report As String, canView As Integer) As sfrmStartUpReport_lstReport_CARENET_Result
		Return New sfrmStartUpReport_lstReport_CARENET_Result() With {.ReportID = reportID, .Report = report, .CanView = canView}
	End Function

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property GroupID() As Nullable(Of Integer)
		Get
			Return _GroupID
		End Get
		Set(value As Nullable(Of Integer))
			ReportPropertyChanging("GroupID")
			_GroupID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("GroupID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property ReportID() As Integer
		Get
			Return _ReportID
		End Get
		Set(value As Integer)
			ReportPropertyChanging("ReportID")
			_ReportID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ReportID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property Report() As String
		Get
			Return _Report
		End Get
		Set(value As String)
			ReportPropertyChanging("Report")
			' False makes Report required. An empty string still passes, so required here means
			' not Nothing rather than not blank.
			_Report = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("Report")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property CanView() As Integer
		Get
			Return _CanView
		End Get
		Set(value As Integer)
			ReportPropertyChanging("CanView")
			' Any Integer is stored. No range check limits CanView to 0 and 1, so code reading it
			' should not assume only two values.
			_CanView = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("CanView")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property CARENETObjectName() As String
		Get
			Return _CARENETObjectName
		End Get
		Set(value As String)
			ReportPropertyChanging("CARENETObjectName")
			' True lets CARENETObjectName be Nothing, so a report row may have no object name
			' attached.
			_CARENETObjectName = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("CARENETObjectName")
		End Set
	End Property
End Class

''' <summary>
''' This type has the same two columns as sfrmTemplateSchoolTrack_lstNonLinked_Result but is a
''' separate complex type with its own model name. Instances of one cannot be assigned to the other,
''' and a change to one shape must be repeated in the other.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmTemplateSchoolTrack_lstLinked_Result")>
<DataContractAttribute(IsReference:=True)>
Public Class sfrmTemplateSchoolTrack_lstLinked_Result
	Inherits ComplexObject

	Private _SchoolID As Integer
	Private _SchoolName As String

	''' <summary>
	''' Only SchoolID is set, so the new instance has SchoolName Nothing.
	''' </summary>
	Public Shared Shadows Function CreatesfrmTemplateSchoolTrack_lstLinked_Result(schoolID As Integer) As sfrmTemplateSchoolTrack_lstLinked_Result
		Return New sfrmTemplateSchoolTrack_lstLinked_Result() With {.SchoolID = schoolID}
	End Function

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property SchoolID() As Integer
		Get
			Return _SchoolID
		End Get
		Set(value As Integer)
			ReportPropertyChanging("SchoolID")
			_SchoolID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("SchoolID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property SchoolName() As String
		Get
			Return _SchoolName
		End Get
		Set(value As String)
			ReportPropertyChanging("SchoolName")
			' SchoolName accepts Nothing, so a row may carry an ID with no name.
			_SchoolName = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("SchoolName")
		End Set
	End Property
End Class

''' <summary>
''' This shape matches the linked list type above. Only the model name in the attribute
''' distinguishes the two.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmTemplateSchoolTrack_lstNonLinked_Result")>
<DataContractAttribute(IsReference:=True)>
Public Class sfrmTemplateSchoolTrack_lstNonLinked_Result
	Inherits ComplexObject

	Private _SchoolID As Integer
	Private _SchoolName As String

	''' <summary>
	''' As with the linked factory, SchoolName stays Nothing until it is assigned.
	''' </summary>
	Public Shared Shadows Function CreatesfrmTemplateSchoolTrack_lstNonLinked_Result(schoolID As Integer) As sfrmTemplateSchoolTrack_lstNonLinked_Result
		Return New sfrmTemplateSchoolTrack_lstNonLinked_Result() With {.SchoolID = schoolID}
	End Function

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property SchoolID() As Integer
		Get
			Return _SchoolID
		End Get
		Set(value As Integer)
			ReportPropertyChanging("SchoolID")
			_SchoolID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("SchoolID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property SchoolName() As String
		Get
			Return _SchoolName
		End Get
		Set(value As String)
			ReportPropertyChanging("SchoolName")
			' True allows Nothing, and no trimming or length check is applied, so names are stored
			' exactly as given.
			_SchoolName = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("SchoolName")
		End Set
	End Property
End Class

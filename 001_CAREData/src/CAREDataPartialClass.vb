' Defines two Entity Framework complex types that hold the rows returned by rate-book queries. The
' first shape is one detail line of a rate book; the second is one dated rate entry tied to a
' RateBookDetailID. Each class keeps its values in private backing fields and exposes them through
' properties. Every setter raises a change notification before and after the write, so a change
' tracker or parent object can observe edits. A shared Create method fills in only the columns the
' model marks non-nullable, and every other property starts as Nothing. The second shape splits
' each combined full-time-or-full-fee rate of the first into separate full-time and full-fee
' columns.
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
''' <summary>
''' Serializable and DataContract(IsReference:=True) let instances be serialized. With IsReference,
''' the data-contract serializer writes an instance once and refers back to it by id when it appears
''' again in the same graph. EdmComplexType binds this class to the model type of the same name in
''' the CAREData namespace, and materialization relies on those names matching.
''' </summary>
<Serializable()>
<EdmComplexType(NamespaceName:="CAREData", Name:="sfrmSetupRateBook_subRateBookDetail_CARENet_Result")>
<DataContract(IsReference:=True)>
Public Class sfrmSetupRateBook_subRateBookDetail_CARENet_Result
	Inherits ComplexObject

	''' <summary>
	''' Backing fields for the properties below. In this class they are written only through the
	''' property setters, so every change passes through the notification calls.
	''' </summary>
	Private _RateBookDetailID As Integer
	Private _RateBookID As Integer
	Private _RateBookDetailDescription As String
	''' <summary>
	''' Nullable dates: Nothing means the row carried no value for that date, and the class applies
	''' no ordering rule between first, last and inactive dates.
	''' </summary>
	Private _FirstEffectiveDate As Nullable(Of DateTime)
	Private _LastEffectiveDate As Nullable(Of DateTime)
	Private _InactiveDate As Nullable(Of DateTime)
	''' <summary>
	''' Ages are Decimal, so fractional values can be held. Nothing here requires StartAge to be
	''' below StopAge; any pair the query returns is stored as given.
	''' </summary>
	Private _StartAge As Nullable(Of Decimal)
	Private _StopAge As Nullable(Of Decimal)
	''' <summary>
	''' In this shape each period (hourly, daily, weekly, monthly) has one combined
	''' full-time-or-full-fee rate and one part-time rate, giving eight rate columns in all.
	''' </summary>
	Private _FullTimeOrFullFeeRateHourly As Nullable(Of Decimal)
	Private _PartTimeRateHourly As Nullable(Of Decimal)
	Private _FullTimeOrFullFeeRateDaily As Nullable(Of Decimal)
	Private _PartTimeRateDaily As Nullable(Of Decimal)
	Private _FullTimeOrFullFeeRateWeekly As Nullable(Of Decimal)
	Private _PartTimeRateWeekly As Nullable(Of Decimal)
	Private _FullTimeOrFullFeeRateMonthly As Nullable(Of Decimal)
	Private _PartTimeRateMonthly As Nullable(Of Decimal)
	''' <summary>
	''' SortID is non-nullable like the two IDs, which is why the Create factory requires it.
	''' </summary>
	Private _SortID As Integer

	''' <summary>
	''' Takes exactly the three non-nullable columns. For example, Create(5, 2, 1) yields
	''' RateBookDetailID=5, RateBookID=2 and SortID=1, while the description and every date, age and
	''' rate stay Nothing. Each assignment goes through a setter, so three changing/changed
	''' notification pairs fire during construction.
	''' </summary>
	Public Shared Function CreatesfrmSetupRateBook_subRateBookDetail_CARENet_Result(ByVal rateBookDetailID As Int32, ByVal rateBookID As Int32, ByVal sortID As Int32) As sfrmSetupRateBook_subRateBookDetail_CARENet_Result
		Dim sfrmSetupRateBook_subRateBookDetail_CARENet_Result As New sfrmSetupRateBook_subRateBookDetail_CARENet_Result()
		sfrmSetupRateBook_subRateBookDetail_CARENet_Result.RateBookDetailID = rateBookDetailID
		sfrmSetupRateBook_subRateBookDetail_CARENet_Result.RateBookID = rateBookID
		sfrmSetupRateBook_subRateBookDetail_CARENet_Result.SortID = sortID
		Return sfrmSetupRateBook_subRateBookDetail_CARENet_Result
	End Function

	''' <summary>
	''' IsNullable:=False declares that the column cannot be null, which Integer already guarantees.
	''' EntityKeyProperty is False throughout because a complex type has no key of its own.
	''' </summary>
	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMember()>
	Public Property RateBookDetailID() As Integer
		Get
			Return _RateBookDetailID
		End Get
		Set(ByVal value As Integer)
			' Changing is reported before the field is written and Changed after it. Dropping or
			' reordering either call would leave observers with an unmatched pair. The string is
			' the property's own name, and a mistyped name would report a different member than
			' the one that changed.
			ReportPropertyChanging("RateBookDetailID")
			' For Integer, SetValidValue returns the value unchanged. The call is kept for the
			' same pattern every scalar setter follows.
			_RateBookDetailID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("RateBookDetailID")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMember()>
	Public Property RateBookID() As Integer
		Get
			Return _RateBookID
		End Get
		Set(ByVal value As Integer)
			ReportPropertyChanging("RateBookID")
			_RateBookID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("RateBookID")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property RateBookDetailDescription() As String
		Get
			Return _RateBookDetailDescription
		End Get
		Set(ByVal value As String)
			ReportPropertyChanging("RateBookDetailDescription")
			' The True argument tells SetValidValue that Nothing is allowed, matching
			' IsNullable:=True on the attribute. With False, a Nothing value would raise an
			' exception instead of being stored.
			_RateBookDetailDescription = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("RateBookDetailDescription")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property FirstEffectiveDate() As Nullable(Of DateTime)
		Get
			Return _FirstEffectiveDate
		End Get
		Set(ByVal value As Nullable(Of DateTime))
			ReportPropertyChanging("FirstEffectiveDate")
			' For Nullable(Of DateTime), SetValidValue passes Nothing through, so clearing a date
			' is a valid assignment.
			_FirstEffectiveDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FirstEffectiveDate")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property LastEffectiveDate() As Nullable(Of DateTime)
		Get
			Return _LastEffectiveDate
		End Get
		Set(ByVal value As Nullable(Of DateTime))
			ReportPropertyChanging("LastEffectiveDate")
			_LastEffectiveDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("LastEffectiveDate")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property InactiveDate() As Nullable(Of DateTime)
		Get
			Return _InactiveDate
		End Get
		Set(ByVal value As Nullable(Of DateTime))
			' InactiveDate is stored independently of the effective dates; the class does not
			' compare them.
			ReportPropertyChanging("InactiveDate")
			_InactiveDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("InactiveDate")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property StartAge() As Nullable(Of Decimal)
		Get
			Return _StartAge
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("StartAge")
			' Assigning Nothing clears the lower age bound, and the notifications still fire.
			_StartAge = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("StartAge")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property StopAge() As Nullable(Of Decimal)
		Get
			Return _StopAge
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("StopAge")
			_StopAge = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("StopAge")
		End Set
	End Property

	''' <summary>
	''' The combined rate columns all follow the same nullable pattern: a missing rate is Nothing,
	''' which keeps it distinct from a rate of zero.
	''' </summary>
	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property FullTimeOrFullFeeRateHourly() As Nullable(Of Decimal)
		Get
			Return _FullTimeOrFullFeeRateHourly
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("FullTimeOrFullFeeRateHourly")
			_FullTimeOrFullFeeRateHourly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FullTimeOrFullFeeRateHourly")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property PartTimeRateHourly() As Nullable(Of Decimal)
		Get
			Return _PartTimeRateHourly
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			' Part-time rates are stored alongside the combined rate for the same period, with no
			' derivation between them.
			ReportPropertyChanging("PartTimeRateHourly")
			_PartTimeRateHourly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("PartTimeRateHourly")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property FullTimeOrFullFeeRateDaily() As Nullable(Of Decimal)
		Get
			Return _FullTimeOrFullFeeRateDaily
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("FullTimeOrFullFeeRateDaily")
			_FullTimeOrFullFeeRateDaily = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FullTimeOrFullFeeRateDaily")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property PartTimeRateDaily() As Nullable(Of Decimal)
		Get
			Return _PartTimeRateDaily
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("PartTimeRateDaily")
			_PartTimeRateDaily = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("PartTimeRateDaily")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property FullTimeOrFullFeeRateWeekly() As Nullable(Of Decimal)
		Get
			Return _FullTimeOrFullFeeRateWeekly
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("FullTimeOrFullFeeRateWeekly")
			_FullTimeOrFullFeeRateWeekly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FullTimeOrFullFeeRateWeekly")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property PartTimeRateWeekly() As Nullable(Of Decimal)
		Get
			Return _PartTimeRateWeekly
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("PartTimeRateWeekly")
			_PartTimeRateWeekly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("PartTimeRateWeekly")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property FullTimeOrFullFeeRateMonthly() As Nullable(Of Decimal)
		Get
			Return _FullTimeOrFullFeeRateMonthly
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			' The monthly combined rate, like the others, keeps full Decimal precision, and no
			' rounding is applied here.
			ReportPropertyChanging("FullTimeOrFullFeeRateMonthly")
			_FullTimeOrFullFeeRateMonthly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FullTimeOrFullFeeRateMonthly")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property PartTimeRateMonthly() As Nullable(Of Decimal)
		Get
			Return _PartTimeRateMonthly
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("PartTimeRateMonthly")
			_PartTimeRateMonthly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("PartTimeRateMonthly")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMember()>
	Public Property SortID() As Integer
		Get
			Return _SortID
		End Get
		Set(ByVal value As Integer)
			' SortID only orders rows. Its value is stored as given, and duplicates are not
			' checked here.
			ReportPropertyChanging("SortID")
			_SortID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("SortID")
		End Set
	End Property
End Class

''' <summary>
''' This type uses the same attribute set as the first class and binds to its own model type name.
''' That name must stay in step with the model for query results to map onto this class.
''' </summary>
<Serializable()>
<EdmComplexType(NamespaceName:="CAREData", Name:="sfrmSetupRateBookDetail_subDetail_CARENet_Result")>
<DataContract(IsReference:=True)>
Public Class sfrmSetupRateBookDetail_subDetail_CARENet_Result
	Inherits ComplexObject

	''' <summary>
	''' ID is a nullable String rather than an Integer, and Create does not set it, so it stays
	''' Nothing unless the query or a caller supplies it.
	''' </summary>
	Private _ID As String
	Private _RateBookDetailID As Integer
	''' <summary>
	''' EffectiveDate is a plain DateTime and cannot hold Nothing. An instance built with New rather
	''' than Create holds DateTime.MinValue until it is assigned.
	''' </summary>
	Private _EffectiveDate As DateTime
	Private _StartAge As Nullable(Of Decimal)
	Private _StopAge As Nullable(Of Decimal)
	''' <summary>
	''' Each period here has three rates: full-time, part-time and full-fee. That gives twelve rate
	''' columns, against eight in the first shape.
	''' </summary>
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
	''' Requires the two non-nullable columns. For example, Create(5, someDate) yields
	''' RateBookDetailID=5 and EffectiveDate=someDate, while ID and every age and rate stay Nothing.
	''' Two notification pairs fire during construction.
	''' </summary>
	Public Shared Function CreatesfrmSetupRateBookDetail_subDetail_CARENet_Result(ByVal rateBookDetailID As Int32, ByVal effectiveDate As DateTime) As sfrmSetupRateBookDetail_subDetail_CARENet_Result
		Dim sfrmSetupRateBookDetail_subDetail_CARENet_Result As New sfrmSetupRateBookDetail_subDetail_CARENet_Result()
		sfrmSetupRateBookDetail_subDetail_CARENet_Result.RateBookDetailID = rateBookDetailID
		sfrmSetupRateBookDetail_subDetail_CARENet_Result.EffectiveDate = effectiveDate
		Return sfrmSetupRateBookDetail_subDetail_CARENet_Result
	End Function

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property ID() As String
		Get
			Return _ID
		End Get
		Set(ByVal value As String)
			ReportPropertyChanging("ID")
			' As with the description string above, True permits Nothing, in line with
			' IsNullable:=True on ID.
			_ID = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("ID")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMember()>
	Public Property RateBookDetailID() As Integer
		Get
			Return _RateBookDetailID
		End Get
		Set(ByVal value As Integer)
			ReportPropertyChanging("RateBookDetailID")
			_RateBookDetailID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("RateBookDetailID")
		End Set
	End Property

	''' <summary>
	''' IsNullable:=False matches the non-nullable DateTime type, so the model and the CLR type
	''' agree that a date is always present.
	''' </summary>
	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMember()>
	Public Property EffectiveDate() As DateTime
		Get
			Return _EffectiveDate
		End Get
		Set(ByVal value As DateTime)
			ReportPropertyChanging("EffectiveDate")
			' For DateTime, SetValidValue returns the value as given, and no range or time-of-day
			' trimming is applied here.
			_EffectiveDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("EffectiveDate")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property StartAge() As Nullable(Of Decimal)
		Get
			Return _StartAge
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("StartAge")
			' Age bounds behave as in the first shape: each one is optional and the pair is not
			' cross-checked.
			_StartAge = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("StartAge")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property StopAge() As Nullable(Of Decimal)
		Get
			Return _StopAge
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("StopAge")
			_StopAge = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("StopAge")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property FullTimeRateHourly() As Nullable(Of Decimal)
		Get
			Return _FullTimeRateHourly
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("FullTimeRateHourly")
			' FullTimeRateHourly and FullFeeRateHourly are independent columns, and setting one
			' never changes the other.
			_FullTimeRateHourly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FullTimeRateHourly")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property PartTimeRateHourly() As Nullable(Of Decimal)
		Get
			Return _PartTimeRateHourly
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("PartTimeRateHourly")
			_PartTimeRateHourly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("PartTimeRateHourly")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property FullFeeRateHourly() As Nullable(Of Decimal)
		Get
			Return _FullFeeRateHourly
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("FullFeeRateHourly")
			' Each full-fee column is the counterpart of part of a combined column in the first
			' shape. Nothing in this class maps values between the two shapes.
			_FullFeeRateHourly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FullFeeRateHourly")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property FullTimeRateDaily() As Nullable(Of Decimal)
		Get
			Return _FullTimeRateDaily
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("FullTimeRateDaily")
			_FullTimeRateDaily = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FullTimeRateDaily")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property PartTimeRateDaily() As Nullable(Of Decimal)
		Get
			Return _PartTimeRateDaily
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("PartTimeRateDaily")
			_PartTimeRateDaily = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("PartTimeRateDaily")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property FullFeeRateDaily() As Nullable(Of Decimal)
		Get
			Return _FullFeeRateDaily
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("FullFeeRateDaily")
			' Clearing a full-fee rate stores Nothing and still raises both notifications.
			_FullFeeRateDaily = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FullFeeRateDaily")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property FullTimeRateWeekly() As Nullable(Of Decimal)
		Get
			Return _FullTimeRateWeekly
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("FullTimeRateWeekly")
			_FullTimeRateWeekly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FullTimeRateWeekly")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property PartTimeRateWeekly() As Nullable(Of Decimal)
		Get
			Return _PartTimeRateWeekly
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("PartTimeRateWeekly")
			_PartTimeRateWeekly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("PartTimeRateWeekly")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property FullFeeRateWeekly() As Nullable(Of Decimal)
		Get
			Return _FullFeeRateWeekly
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("FullFeeRateWeekly")
			' The weekly columns follow the same three-way split as the hourly and daily ones.
			_FullFeeRateWeekly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FullFeeRateWeekly")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property FullTimeRateMonthly() As Nullable(Of Decimal)
		Get
			Return _FullTimeRateMonthly
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("FullTimeRateMonthly")
			_FullTimeRateMonthly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FullTimeRateMonthly")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property PartTimeRateMonthly() As Nullable(Of Decimal)
		Get
			Return _PartTimeRateMonthly
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			ReportPropertyChanging("PartTimeRateMonthly")
			_PartTimeRateMonthly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("PartTimeRateMonthly")
		End Set
	End Property

	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMember()>
	Public Property FullFeeRateMonthly() As Nullable(Of Decimal)
		Get
			Return _FullFeeRateMonthly
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			' This is the last of the twelve rate setters. Like every setter in both classes, it
			' reports the change, stores the value and reports the change again, in that order.
			ReportPropertyChanging("FullFeeRateMonthly")
			_FullFeeRateMonthly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FullFeeRateMonthly")
		End Set
	End Property
End Class

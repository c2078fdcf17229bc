' Defines serializable Entity Framework complex types in the CAREData namespace that hold schedule
' rows: age brackets, certification date ranges, provider status flags and dates, invoice report
' lines and rate lines. Every property setter takes the same path: it calls
' ReportPropertyChanging, passes the value through StructuralObject.SetValidValue, stores it in a
' private backing field, then calls ReportPropertyChanged, so an owning entity's change tracking
' sees both the old and the new value. Types that have non-nullable properties offer a shared
' Create method that fills exactly those and leaves the nullable ones Nothing. Types whose
' properties are all nullable have no such method. DataContract with IsReference lets one instance
' referenced twice serialize once, by reference.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="ScheduleAgeBracketItem"),
 Serializable(),
 DataContractAttribute(IsReference:=True)>
Public Class ScheduleAgeBracketItem
	Inherits ComplexObject
	''' <summary>
	''' Sets only the two non-nullable properties; MinAge and MaxAge stay Nothing until assigned.
	''' Because assignment goes through the setters rather than the fields, passing Nothing for
	''' ageBracket throws a ConstraintException here instead of surfacing later when the entity is
	''' saved.
	''' </summary>
	Public Shared Function CreateScheduleAgeBracketItem(ageBracketId As Byte, ageBracket As String) As ScheduleAgeBracketItem
		Dim newItem As New ScheduleAgeBracketItem
		newItem.AgeBracketId = ageBracketId
		newItem.AgeBracket = ageBracket
		Return newItem
	End Function

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
	 DataMemberAttribute()>
	Public Property AgeBracketId() As Byte
		Get
			Return _AgeBracketId
		End Get
		Set(value As Byte)
			' The Changing call must come before the field is overwritten so that an owning entity
			' can record the original value. The change tracker rejects a Changed report that has
			' no matching Changing before it.
			ReportPropertyChanging("AgeBracketId")
			' For a Byte, SetValidValue returns the value unchanged. The range 0 to 255 is
			' enforced only by the type, so a caller converting 300 with CByte gets an
			' OverflowException before this setter runs.
			_AgeBracketId = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("AgeBracketId")
		End Set
	End Property
	''' <summary>
	''' Holds 0 when the object is built with New rather than through CreateScheduleAgeBracketItem.
	''' </summary>
	Private _AgeBracketId As Byte

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
	 DataMemberAttribute()>
	Public Property AgeBracket() As String
		Get
			Return _AgeBracket
		End Get
		Set(value As String)
			ReportPropertyChanging("AgeBracket")
			' False marks the string as non-nullable, so assigning Nothing throws a
			' ConstraintException. An empty string passes, because only null is checked.
			_AgeBracket = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("AgeBracket")
		End Set
	End Property
	''' <summary>
	''' Stays Nothing on an instance made with New, even though the property is mapped as
	''' non-nullable; only the setter enforces that rule.
	''' </summary>
	Private _AgeBracket As String

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
	 DataMemberAttribute()>
	Public Property MinAge() As Nullable(Of Decimal)
		Get
			Return _MinAge
		End Get
		Set(value As Nullable(Of Decimal))
			ReportPropertyChanging("MinAge")
			' SetValidValue passes Nothing through for a nullable Decimal. Nothing in this type
			' relates MinAge to MaxAge, so any ordering between them is up to callers.
			_MinAge = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("MinAge")
		End Set
	End Property
	Private _MinAge As Nullable(Of Decimal)

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
	 DataMemberAttribute()>
	Public Property MaxAge() As Nullable(Of Decimal)
		Get
			Return _MaxAge
		End Get
		Set(value As Nullable(Of Decimal))
			ReportPropertyChanging("MaxAge")
			_MaxAge = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("MaxAge")
		End Set
	End Property
	''' <summary>
	''' Like _MinAge, Nothing here means no value was supplied, which is distinct from 0.
	''' </summary>
	Private _MaxAge As Nullable(Of Decimal)
End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="ScheduleCertificationDatesItem"),
 Serializable(),
 DataContractAttribute(IsReference:=True)>
Public Class ScheduleCertificationDatesItem
	Inherits ComplexObject

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
	 DataMemberAttribute()>
	Public Property CertStartDate() As Nullable(Of Date)
		Get
			Return _CertStartDate
		End Get
		Set(value As Nullable(Of Date))
			' Both certification dates are optional and are reported and stored independently;
			' this type does not require CertStopDate to follow CertStartDate.
			ReportPropertyChanging("CertStartDate")
			_CertStartDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("CertStartDate")
		End Set
	End Property
	''' <summary>
	''' There is no factory for this type, because neither date is required; New gives an instance
	''' whose dates are both Nothing.
	''' </summary>
	Private _CertStartDate As Nullable(Of Date)

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
	 DataMemberAttribute()>
	Public Property CertStopDate() As Nullable(Of Date)
		Get
			Return _CertStopDate
		End Get
		Set(value As Nullable(Of Date))
			ReportPropertyChanging("CertStopDate")
			_CertStopDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("CertStopDate")
		End Set
	End Property
	Private _CertStopDate As Nullable(Of Date)
End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="ScheduleInactiveProviderResult"),
 Serializable(),
 DataContractAttribute(IsReference:=True)>
Public Class ScheduleInactiveProviderResult
	Inherits ComplexObject

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
	 DataMemberAttribute()>
	Public Property IsInactive() As Nullable(Of Integer)
		Get
			' These flags are Integers rather than Booleans, so values other than 0 and 1 pass
			' through unchanged, and Nothing is distinct from 0. Code reading them should handle
			' all three cases.
			Return _IsInactive
		End Get
		Set(value As Nullable(Of Integer))
			ReportPropertyChanging("IsInactive")
			_IsInactive = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("IsInactive")
		End Set
	End Property
	''' <summary>
	''' With no factory, every field of this type starts as Nothing and is filled property by
	''' property. Each assignment raises its own Changing and Changed pair.
	''' </summary>
	Private _IsInactive As Nullable(Of Integer)

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
	 DataMemberAttribute()>
	Public Property IsDenied() As Nullable(Of Integer)
		Get
			Return _IsDenied
		End Get
		Set(value As Nullable(Of Integer))
			ReportPropertyChanging("IsDenied")
			_IsDenied = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("IsDenied")
		End Set
	End Property
	Private _IsDenied As Nullable(Of Integer)

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
	 DataMemberAttribute()>
	Public Property HasNoService() As Nullable(Of Integer)
		Get
			Return _HasNoService
		End Get
		Set(value As Nullable(Of Integer))
			ReportPropertyChanging("HasNoService")
			_HasNoService = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("HasNoService")
		End Set
	End Property
	Private _HasNoService As Nullable(Of Integer)

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
	 DataMemberAttribute()>
	Public Property ServiceStartDate() As Nullable(Of Date)
		Get
			Return _ServiceStartDate
		End Get
		Set(value As Nullable(Of Date))
			' Start and stop dates come in separately settable pairs (service, status); no check
			' ties a stop date to its start date.
			ReportPropertyChanging("ServiceStartDate")
			_ServiceStartDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ServiceStartDate")
		End Set
	End Property
	Private _ServiceStartDate As Nullable(Of Date)

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
	 DataMemberAttribute()>
	Public Property ServiceStopDate() As Nullable(Of Date)
		Get
			Return _ServiceStopDate
		End Get
		Set(value As Nullable(Of Date))
			ReportPropertyChanging("ServiceStopDate")
			_ServiceStopDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ServiceStopDate")
		End Set
	End Property
	Private _ServiceStopDate As Nullable(Of Date)

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
	 DataMemberAttribute()>
	Public Property StatusStartDate() As Nullable(Of Date)
		Get
			Return _StatusStartDate
		End Get
		Set(value As Nullable(Of Date))
			ReportPropertyChanging("StatusStartDate")
			_StatusStartDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("StatusStartDate")
		End Set
	End Property
	Private _StatusStartDate As Nullable(Of Date)

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
	 DataMemberAttribute()>
	Public Property StatusStopDate() As Nullable(Of Date)
		Get
			Return _StatusStopDate
		End Get
		Set(value As Nullable(Of Date))
			ReportPropertyChanging("StatusStopDate")
			_StatusStopDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("StatusStopDate")
		End Set
	End Property
	Private _StatusStopDate As Nullable(Of Date)

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
	 DataMemberAttribute()>
	Public Property DeniedStopDate() As Nullable(Of Date)
		Get
			' DeniedStopDate has no matching start date in this type; pairing it with IsDenied is
			' left to the caller.
			Return _DeniedStopDate
		End Get
		Set(value As Nullable(Of Date))
			ReportPropertyChanging("DeniedStopDate")
			_DeniedStopDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("DeniedStopDate")
		End Set
	End Property
	Private _DeniedStopDate As Nullable(Of Date)

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
	 DataMemberAttribute()>
	Public Property HasHoldPayments() As Nullable(Of Integer)
		Get
			Return _HasHoldPayments
		End Get
		Set(value As Nullable(Of Integer))
			ReportPropertyChanging("HasHoldPayments")
			' This is the same nullable Integer flag pattern as IsInactive: the value is stored
			' exactly as given, with no range check.
			_HasHoldPayments = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("HasHoldPayments")
		End Set
	End Property
	Private _HasHoldPayments As Nullable(Of Integer)
End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="ScheduleInvoiceItem"),
 Serializable(),
 DataContractAttribute(IsReference:=True)>
Public Class ScheduleInvoiceItem
	Inherits ComplexObject
	''' <summary>
	''' Fills the three non-nullable properties: Report_Month, ReportDate and Type. Report_Year,
	''' InvoiceDate and Invoice_Issue_Date stay Nothing. Nothing for report_Month or type throws a
	''' ConstraintException inside the setter calls below.
	''' </summary>
	Public Shared Function CreateScheduleInvoiceItem(report_Month As String, reportDate As Date, type As String) As ScheduleInvoiceItem
		Dim newItem As New ScheduleInvoiceItem
		newItem.Report_Month = report_Month
		newItem.ReportDate = reportDate
		newItem.Type = type
		Return newItem
	End Function

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
	 DataMemberAttribute()>
	Public Property Invoice_Issue_Date() As String
		Get
			Return _Invoice_Issue_Date
		End Get
		Set(value As String)
			ReportPropertyChanging("Invoice_Issue_Date")
			' True allows Nothing. The value is kept as text, so no date parsing or validation
			' happens here, unlike InvoiceDate, which is typed as a Date.
			_Invoice_Issue_Date = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("Invoice_Issue_Date")
		End Set
	End Property
	Private _Invoice_Issue_Date As String

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
	 DataMemberAttribute()>
	Public Property Report_Month() As String
		Get
			Return _Report_Month
		End Get
		Set(value As String)
			ReportPropertyChanging("Report_Month")
			_Report_Month = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("Report_Month")
		End Set
	End Property
	''' <summary>
	''' The month is held as a String while Report_Year is a nullable Integer; the two are set
	''' separately and nothing here checks that they agree.
	''' </summary>
	Private _Report_Month As String

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
	 DataMemberAttribute()>
	Public Property Report_Year() As Nullable(Of Integer)
		Get
			Return _Report_Year
		End Get
		Set(value As Nullable(Of Integer))
			ReportPropertyChanging("Report_Year")
			_Report_Year = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("Report_Year")
		End Set
	End Property
	Private _Report_Year As Nullable(Of Integer)

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
	 DataMemberAttribute()>
	Public Property InvoiceDate() As Nullable(Of Date)
		Get
			Return _InvoiceDate
		End Get
		Set(value As Nullable(Of Date))
			ReportPropertyChanging("InvoiceDate")
			_InvoiceDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("InvoiceDate")
		End Set
	End Property
	Private _InvoiceDate As Nullable(Of Date)

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
	 DataMemberAttribute()>
	Public Property ReportDate() As Date
		Get
			Return _ReportDate
		End Get
		Set(value As Date)
			ReportPropertyChanging("ReportDate")
			' A non-nullable Date cannot be Nothing, so an instance made with New rather than the
			' factory holds Date's default value here instead of a missing marker.
			_ReportDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ReportDate")
		End Set
	End Property
	Private _ReportDate As Date

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
	 DataMemberAttribute()>
	Public Property Type() As String
		Get
			Return _Type
		End Get
		Set(value As String)
			ReportPropertyChanging("Type")
			' False makes Type required: Nothing throws a ConstraintException, while an empty
			' string is accepted.
			_Type = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("Type")
		End Set
	End Property
	Private _Type As String
End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="ScheduleOtherRatesItem"),
 Serializable(),
 DataContractAttribute(IsReference:=True)>
Public Class ScheduleOtherRatesItem
	Inherits ComplexObject
	''' <summary>
	''' Takes the six non-nullable values. CareTime, description and CareTimeID are left Nothing.
	''' Text and ID arrive as separate arguments (rateType and rateTypeID, paymentType and
	''' paymentTypeID), and nothing here keeps each pair in agreement.
	''' </summary>
	Public Shared Function CreateScheduleOtherRatesItem(code As Integer, rateType As String, paymentType As String, rate As Decimal, rateTypeID As Integer, paymentTypeID As Integer) As ScheduleOtherRatesItem
		Dim newItem As New ScheduleOtherRatesItem
		newItem.Code = code
		newItem.RateType = rateType
		newItem.PaymentType = paymentType
		newItem.Rate = rate
		newItem.RateTypeID = rateTypeID
		newItem.PaymentTypeID = paymentTypeID
		Return newItem
	End Function

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
	 DataMemberAttribute()>
	Public Property Code() As Integer
		Get
			Return _Code
		End Get
		Set(value As Integer)
			ReportPropertyChanging("Code")
			' Code is an ordinary Integer property, not an entity key (EntityKeyProperty is
			' False), so duplicate codes across items are not prevented by this type.
			_Code = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("Code")
		End Set
	End Property
	Private _Code As Integer

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
	 DataMemberAttribute()>
	Public Property RateType() As String
		Get
			Return _RateType
		End Get
		Set(value As String)
			ReportPropertyChanging("RateType")
			_RateType = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("RateType")
		End Set
	End Property
	Private _RateType As String

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
	 DataMemberAttribute()>
	Public Property CareTime() As String
		Get
			Return _CareTime
		End Get
		Set(value As String)
			ReportPropertyChanging("CareTime")
			' CareTime is optional text; its companion CareTimeID is also nullable, and either one
			' can be set without the other.
			_CareTime = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("CareTime")
		End Set
	End Property
	Private _CareTime As String

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
	 DataMemberAttribute()>
	Public Property PaymentType() As String
		Get
			Return _PaymentType
		End Get
		Set(value As String)
			ReportPropertyChanging("PaymentType")
			_PaymentType = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("PaymentType")
		End Set
	End Property
	Private _PaymentType As String

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
	 DataMemberAttribute()>
	Public Property description() As String
		Get
			Return _description
		End Get
		Set(value As String)
			' The name string passed to ReportPropertyChanging and ReportPropertyChanged must
			' match the property name exactly, including the lowercase d. Renaming one without the
			' other breaks change reporting for this member.
			ReportPropertyChanging("description")
			_description = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("description")
		End Set
	End Property
	Private _description As String

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
	 DataMemberAttribute()>
	Public Property Rate() As Decimal
		Get
			Return _Rate
		End Get
		Set(value As Decimal)
			ReportPropertyChanging("Rate")
			' Any Decimal, including zero or a negative amount, is stored unchanged; SetValidValue
			' performs no range check on value types.
			_Rate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("Rate")
		End Set
	End Property
	Private _Rate As Decimal

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
	 DataMemberAttribute()>
	Public Property RateTypeID() As Integer
		Get
			Return _RateTypeID
		End Get
		Set(value As Integer)
			ReportPropertyChanging("RateTypeID")
			_RateTypeID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("RateTypeID")
		End Set
	End Property
	Private _RateTypeID As Integer

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
	 DataMemberAttribute()>
	Public Property CareTimeID() As Nullable(Of Integer)
		Get
			Return _CareTimeID
		End Get
		Set(value As Nullable(Of Integer))
			ReportPropertyChanging("CareTimeID")
			' A Nothing CareTimeID passes straight through, matching the optional CareTime text
			' above.
			_CareTimeID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("CareTimeID")
		End Set
	End Property
	Private _CareTimeID As Nullable(Of Integer)

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
	 DataMemberAttribute()>
	Public Property PaymentTypeID() As Integer
		Get
			Return _PaymentTypeID
		End Get
		Set(value As Integer)
			ReportPropertyChanging("PaymentTypeID")
			' PaymentTypeID is required and defaults to 0 when the item is built with New instead
			' of CreateScheduleOtherRatesItem.
			_PaymentTypeID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("PaymentTypeID")
		End Set
	End Property
	Private _PaymentTypeID As Integer
End Class

' Defines eight complex types of the CAREData conceptual model. Each is a ComplexObject that
' carries only scalar values and can be serialized both through DataContract and through binary
' serialization. Every property setter works the same way: it reports the coming change, passes
' the value through StructuralObject.SetValidValue, and then reports the finished change, so the
' owning entity's change tracker sees the old value before the new one. The properties marked
' IsNullable:=False are exactly the ones each shared Create method takes as arguments, so an
' object built by a factory has every required member set. The two classes whose properties are
' all nullable have no factory. Required strings reject Nothing in their setters, while nullable
' members accept Nothing, and the factories leave them at Nothing.
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects.DataClasses

''' <summary>
''' IsReference:=True makes the DataContractSerializer write each instance once and refer back to it
''' by id, so an object reached twice in a graph is not duplicated. Serializable separately allows
''' field-based binary serialization of the same type.
''' </summary>
<DataContract(IsReference:=True)> _
<Serializable()> _
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="RateBookSearch")> _
Public Class RateBookSearch
    Inherits ComplexObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new RateBookSearch object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="rate_Book_Name">Initial value of the Rate_Book_Name property.</param>
    Public Shared Function CreateRateBookSearch(id As Integer, rate_Book_Name As String) As RateBookSearch
        ' The factory assigns through the public setters, not the fields, so change notifications
        ' and the null check both run. CreateRateBookSearch(3, Nothing) therefore throws a
        ' ConstraintException instead of returning an object.
        Dim newRateBookSearch As New RateBookSearch()
        newRateBookSearch.ID = id
        newRateBookSearch.Rate_Book_Name = rate_Book_Name
        Return newRateBookSearch
    End Function

    #End Region
    #Region "Simple Properties"

    ''' <summary>
    ''' EntityKeyProperty:=False because a complex type has no identity of its own.
    ''' IsNullable:=False marks ID as required in the model, which is why the factory takes it as an
    ''' argument.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' ReportPropertyChanging has to run before the field is overwritten so the tracker can
            ' capture the original value. A ComplexObject forwards these reports to the entity
            ' that owns it.
            ReportPropertyChanging("ID")
            ' For an Integer, SetValidValue returns the value unchanged, so zero and negative
            ' numbers are stored as given. No range check applies.
            _ID = StructuralObject.SetValidValue(value)
            ' Raised only after the assignment, so anything reacting to the change reads the new
            ' value.
            ReportPropertyChanged("ID")
        End Set
    End Property
    ''' <summary>
    ''' A parameterless New leaves this at 0 until the setter runs.
    ''' </summary>
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Rate_Book_Name() As String
        Get
            Return _Rate_Book_Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Rate_Book_Name")
            ' The False argument tells SetValidValue that the member is not nullable, so Nothing
            ' raises a ConstraintException. In that case the field keeps its old value and
            ' ReportPropertyChanged is not raised, although ReportPropertyChanging already was.
            _Rate_Book_Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Rate_Book_Name")
        End Set
    End Property
    ''' <summary>
    ''' Only the setter enforces the non-null rule. An object created with a parameterless New,
    ''' without the factory, holds Nothing here until a value is assigned.
    ''' </summary>
    Private _Rate_Book_Name As String

    #End Region

End Class
''' <summary>
''' Mapped and serialized like RateBookSearch. ReportID, Report and CanView are required and
''' supplied by the factory, while GroupID and CARENETObjectName are optional.
''' </summary>
<DataContract(IsReference:=True)> _
<Serializable()> _
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="ReportItem")> _
Public Class ReportItem
    Inherits ComplexObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new ReportItem object.
    ''' </summary>
    ''' <param name="reportID">Initial value of the ReportID property.</param>
    ''' <param name="report">Initial value of the Report property.</param>
    ''' <param name="canView">Initial value of the CanView property.</param>
    Public Shared Function CreateReportItem(reportID As Integer, report As String, canView As Integer) As ReportItem
        ' Example: CreateReportItem(7, "Summary", 1) yields ReportID 7, Report "Summary" and
        ' CanView 1. GroupID and CARENETObjectName stay Nothing for the caller to set afterwards.
        Dim newReportItem As New ReportItem()
        newReportItem.ReportID = reportID
        newReportItem.Report = report
        newReportItem.CanView = canView
        Return newReportItem
    End Function

    #End Region
    #Region "Simple Properties"

    ''' <summary>
    ''' Declared IsNullable:=True with Nullable(Of Integer), so Nothing is a state distinct from 0
    ''' and survives serialization as such.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property GroupID() As Global.System.Nullable(Of Integer)
        Get
            Return _GroupID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("GroupID")
            ' The nullable overload returns Nothing as Nothing, so assigning Nothing clears a
            ' previously set group value without an exception.
            _GroupID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("GroupID")
        End Set
    End Property
    Private _GroupID As Global.System.Nullable(Of Integer)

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
    Private _ReportID As Integer

    ''' <summary>
    ''' Required string, so the same Nothing check as Rate_Book_Name applies. The factory throws if
    ''' its report argument is Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Report() As String
        Get
            Return _Report
        End Get
        Set(value As String)
            ReportPropertyChanging("Report")
            _Report = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Report")
        End Set
    End Property
    Private _Report As String

    ''' <summary>
    ''' Declared as Integer, not Boolean, so any integer is accepted. The setter applies no range
    ''' check and does not narrow the value to 0 or 1.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CanView() As Integer
        Get
            Return _CanView
        End Get
        Set(value As Integer)
            ReportPropertyChanging("CanView")
            _CanView = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CanView")
        End Set
    End Property
    Private _CanView As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CARENETObjectName() As String
        Get
            Return _CARENETObjectName
        End Get
        Set(value As String)
            ReportPropertyChanging("CARENETObjectName")
            ' True allows Nothing, so clearing this member succeeds, unlike the Report setter
            ' above, where the same value would throw.
            _CARENETObjectName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CARENETObjectName")
        End Set
    End Property
    Private _CARENETObjectName As String

    #End Region

End Class
''' <summary>
''' Holds one required date, which the factory sets.
''' </summary>
<DataContract(IsReference:=True)> _
<Serializable()> _
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="RMREffectiveDate_Item")> _
Public Class RMREffectiveDate_Item
    Inherits ComplexObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new RMREffectiveDate_Item object.
    ''' </summary>
    ''' <param name="effectiveDate">Initial value of the EffectiveDate property.</param>
    Public Shared Function CreateRMREffectiveDate_Item(effectiveDate As Date) As RMREffectiveDate_Item
        ' Date is a value type, so without the factory EffectiveDate keeps DateTime.MinValue
        ' rather than Nothing. A caller cannot tell an unset value from that default.
        Dim newRMREffectiveDateItem As New RMREffectiveDate_Item()
        newRMREffectiveDateItem.EffectiveDate = effectiveDate
        Return newRMREffectiveDateItem
    End Function

    #End Region
    #Region "Simple Properties"

    ''' <summary>
    ''' IsNullable:=False matches the non-nullable Date type, so this property can never hold
    ''' Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property EffectiveDate() As Date
        Get
            Return _EffectiveDate
        End Get
        Set(value As Date)
            ReportPropertyChanging("EffectiveDate")
            ' SetValidValue stores the date as passed. It performs no conversion between time
            ' zones or kinds.
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Date

    #End Region

End Class
''' <summary>
''' Has no factory because neither member is required. A parameterless New gives an object with
''' ProgramID and ProgramName both at Nothing, which the model already permits.
''' </summary>
<DataContract(IsReference:=True)> _
<Serializable()> _
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="Schedule_subFixedFee_Program_Item")> _
Public Class Schedule_subFixedFee_Program_Item
    Inherits ComplexObject

    #Region "Simple Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProgramID() As Global.System.Nullable(Of Integer)
        Get
            Return _ProgramID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("ProgramID")
            ' Nothing passes through unchanged, so a program id can be cleared as well as set.
            _ProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Global.System.Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProgramName() As String
        Get
            Return _ProgramName
        End Get
        Set(value As String)
            ReportPropertyChanging("ProgramName")
            ' True here allows ProgramName to be Nothing even while ProgramID has a value. The two
            ' members are not kept consistent with each other.
            _ProgramName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProgramName")
        End Set
    End Property
    Private _ProgramName As String

    #End Region

End Class
''' <summary>
''' Wraps a single required Integer named Result, which the factory sets.
''' </summary>
<DataContract(IsReference:=True)> _
<Serializable()> _
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="Schedule_ValidateDistinctProgram_Result")> _
Public Class Schedule_ValidateDistinctProgram_Result
    Inherits ComplexObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new Schedule_ValidateDistinctProgram_Result object.
    ''' </summary>
    ''' <param name="result">Initial value of the Result property.</param>
    Public Shared Function CreateSchedule_ValidateDistinctProgram_Result(result As Integer) As Schedule_ValidateDistinctProgram_Result
        ' CreateSchedule_ValidateDistinctProgram_Result(0) and a parameterless New both leave
        ' Result at 0, so 0 cannot show whether the value was ever assigned.
        Dim newDistinctProgramResult As New Schedule_ValidateDistinctProgram_Result()
        newDistinctProgramResult.Result = result
        Return newDistinctProgramResult
    End Function

    #End Region

    #Region "Simple Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Result() As Integer
        Get
            Return _Result
        End Get
        Set(value As Integer)
            ReportPropertyChanging("Result")
            ' No range check: any Integer, including negative values, is stored and serialized as
            ' given.
            _Result = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Result")
        End Set
    End Property
    Private _Result As Integer

    #End Region

End Class
''' <summary>
''' No factory, because IsValid and ErrorMessage are both optional. The object can be created empty
''' and filled in afterwards.
''' </summary>
<DataContract(IsReference:=True)> _
<Serializable()> _
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="Schedule_ValidateFamilyLock_Result")> _
Public Class Schedule_ValidateFamilyLock_Result
    Inherits ComplexObject

    #Region "Simple Properties"

    ''' <summary>
    ''' Nullable(Of Boolean) gives three states: True, False, and Nothing when no value was
    ''' supplied. Callers reading it must decide how Nothing is treated, because it is neither True
    ''' nor False.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IsValid() As Global.System.Nullable(Of Boolean)
        Get
            Return _IsValid
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("IsValid")
            _IsValid = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IsValid")
        End Set
    End Property
    Private _IsValid As Global.System.Nullable(Of Boolean)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ErrorMessage() As String
        Get
            Return _ErrorMessage
        End Get
        Set(value As String)
            ReportPropertyChanging("ErrorMessage")
            ' ErrorMessage is nullable and independent of IsValid. The setter does not require a
            ' message when IsValid is False, nor forbid one when IsValid is True.
            _ErrorMessage = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ErrorMessage")
        End Set
    End Property
    Private _ErrorMessage As String

    #End Region

End Class
''' <summary>
''' Only ProviderOffersCare is required, so the factory takes that single argument. PaymentType,
''' DayString and the four time values are optional.
''' </summary>
<DataContract(IsReference:=True)> _
<Serializable()> _
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="Schedule_ValidateProviderHours_Result")> _
Public Class Schedule_ValidateProviderHours_Result
    Inherits ComplexObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new Schedule_ValidateProviderHours_Result object.
    ''' </summary>
    ''' <param name="providerOffersCare">Initial value of the ProviderOffersCare property.</param>
    Public Shared Function CreateSchedule_ValidateProviderHours_Result(providerOffersCare As Integer) As Schedule_ValidateProviderHours_Result
        ' Example: CreateSchedule_ValidateProviderHours_Result(1) returns ProviderOffersCare 1
        ' with every other property at Nothing.
        Dim newProviderHoursResult As New Schedule_ValidateProviderHours_Result()
        newProviderHoursResult.ProviderOffersCare = providerOffersCare
        Return newProviderHoursResult
    End Function

    #End Region
    #Region "Simple Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PaymentType() As String
        Get
            Return _PaymentType
        End Get
        Set(value As String)
            ReportPropertyChanging("PaymentType")
            ' Unlike the PaymentType of Schedule_ValidateRMR_Item, this one is declared nullable
            ' and accepts Nothing without throwing.
            _PaymentType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PaymentType")
        End Set
    End Property
    Private _PaymentType As String

    ''' <summary>
    ''' The start and stop times are separate nullable dates. Nothing here checks that
    ''' ScheduleStartTime precedes ScheduleStopTime, and either may be set without the other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ScheduleStartTime() As Global.System.Nullable(Of Date)
        Get
            Return _ScheduleStartTime
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("ScheduleStartTime")
            _ScheduleStartTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleStartTime")
        End Set
    End Property
    Private _ScheduleStartTime As Global.System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ScheduleStopTime() As Global.System.Nullable(Of Date)
        Get
            Return _ScheduleStopTime
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("ScheduleStopTime")
            _ScheduleStopTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleStopTime")
        End Set
    End Property
    Private _ScheduleStopTime As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' ProviderHoursFrom and ProviderHoursTo are independent in the same way. No ordering between
    ''' them, or against the schedule times, is enforced in this class.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProviderHoursFrom() As Global.System.Nullable(Of Date)
        Get
            Return _ProviderHoursFrom
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("ProviderHoursFrom")
            _ProviderHoursFrom = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderHoursFrom")
        End Set
    End Property
    Private _ProviderHoursFrom As Global.System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProviderHoursTo() As Global.System.Nullable(Of Date)
        Get
            Return _ProviderHoursTo
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("ProviderHoursTo")
            _ProviderHoursTo = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderHoursTo")
        End Set
    End Property
    Private _ProviderHoursTo As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' A free-form nullable string. The setter does not parse or validate its content.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DayString() As String
        Get
            Return _DayString
        End Get
        Set(value As String)
            ReportPropertyChanging("DayString")
            _DayString = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DayString")
        End Set
    End Property
    Private _DayString As String

    ''' <summary>
    ''' A required Integer, and the only factory argument. Unset, it is 0 rather than Nothing,
    ''' because Integer is a value type.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ProviderOffersCare() As Integer
        Get
            Return _ProviderOffersCare
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ProviderOffersCare")
            _ProviderOffersCare = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderOffersCare")
        End Set
    End Property
    Private _ProviderOffersCare As Integer

    #End Region

End Class
''' <summary>
''' The largest type has twenty-five properties: twelve required members, which the factory takes in
''' the order it assigns them, and thirteen optional ones that the factory leaves at Nothing.
''' </summary>
<DataContract(IsReference:=True)> _
<Serializable()> _
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="Schedule_ValidateRMR_Item")> _
Public Class Schedule_ValidateRMR_Item
    Inherits ComplexObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new Schedule_ValidateRMR_Item object.
    ''' </summary>
    ''' <param name="providerType">Initial value of the ProviderType property.</param>
    ''' <param name="ageBracket">Initial value of the AgeBracket property.</param>
    ''' <param name="paymentType">Initial value of the PaymentType property.</param>
    ''' <param name="careTime">Initial value of the CareTime property.</param>
    ''' <param name="rateType">Initial value of the RateType property.</param>
    ''' <param name="rMRDescription">Initial value of the RMRDescription property.</param>
    ''' <param name="scheduleDetailID">Initial value of the ScheduleDetailID property.</param>
    ''' <param name="scheduleID">Initial value of the ScheduleID property.</param>
    ''' <param name="paymentTypeID">Initial value of the PaymentTypeID property.</param>
    ''' <param name="careTimeCode">Initial value of the CareTimeCode property.</param>
    ''' <param name="rMRMultiplier">Initial value of the RMRMultiplier property.</param>
    ''' <param name="aboveRMR">Initial value of the AboveRMR property.</param>
    Public Shared Function CreateSchedule_ValidateRMR_Item(providerType As String, ageBracket As String, paymentType As String, careTime As String, rateType As String, rMRDescription As String, scheduleDetailID As Integer, scheduleID As Integer, paymentTypeID As Integer, careTimeCode As String, rMRMultiplier As Decimal, aboveRMR As Boolean) As Schedule_ValidateRMR_Item
        ' Assignments run in parameter order through the setters. If any of the seven string
        ' arguments is Nothing, the ConstraintException stops construction at that assignment, and
        ' no object reaches the caller.
        Dim newValidateRMRItem As New Schedule_ValidateRMR_Item()
        newValidateRMRItem.ProviderType = providerType
        newValidateRMRItem.AgeBracket = ageBracket
        newValidateRMRItem.PaymentType = paymentType
        newValidateRMRItem.CareTime = careTime
        newValidateRMRItem.RateType = rateType
        newValidateRMRItem.RMRDescription = rMRDescription
        newValidateRMRItem.ScheduleDetailID = scheduleDetailID
        newValidateRMRItem.ScheduleID = scheduleID
        newValidateRMRItem.PaymentTypeID = paymentTypeID
        newValidateRMRItem.CareTimeCode = careTimeCode
        ' RMRMultiplier is a non-nullable Decimal, so it is 0 rather than Nothing when unset.
        ' AboveRMR is a plain Boolean supplied by the caller; it is not computed here from Rate,
        ' BaseRMR or MarketRate.
        newValidateRMRItem.RMRMultiplier = rMRMultiplier
        newValidateRMRItem.AboveRMR = aboveRMR
        Return newValidateRMRItem
    End Function

    #End Region
    #Region "Simple Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ProviderType() As String
        Get
            Return _ProviderType
        End Get
        Set(value As String)
            ReportPropertyChanging("ProviderType")
            ' Required string, checked for Nothing like the other required text members below:
            ' AgeBracket, PaymentType, CareTime, RateType, RMRDescription and CareTimeCode.
            _ProviderType = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("ProviderType")
        End Set
    End Property
    Private _ProviderType As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property AgeBracket() As String
        Get
            Return _AgeBracket
        End Get
        Set(value As String)
            ReportPropertyChanging("AgeBracket")
            _AgeBracket = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("AgeBracket")
        End Set
    End Property
    Private _AgeBracket As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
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

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CareTime() As String
        Get
            Return _CareTime
        End Get
        Set(value As String)
            ReportPropertyChanging("CareTime")
            _CareTime = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("CareTime")
        End Set
    End Property
    Private _CareTime As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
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
    ''' Optional here, unlike EffectiveDate in RMREffectiveDate_Item, which is required. Nothing is
    ''' stored as Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RMREffectiveDate() As Global.System.Nullable(Of Date)
        Get
            Return _RMREffectiveDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("RMREffectiveDate")
            _RMREffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RMREffectiveDate")
        End Set
    End Property
    Private _RMREffectiveDate As Global.System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property RMRDescription() As String
        Get
            Return _RMRDescription
        End Get
        Set(value As String)
            ReportPropertyChanging("RMRDescription")
            _RMRDescription = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("RMRDescription")
        End Set
    End Property
    Private _RMRDescription As String

    ''' <summary>
    ''' ScheduleDetailID and ScheduleID are both required Integers. This class enforces no
    ''' relationship between them, and either defaults to 0 when the factory is not used.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ScheduleDetailID() As Integer
        Get
            Return _ScheduleDetailID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ScheduleDetailID")
            _ScheduleDetailID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleDetailID")
        End Set
    End Property
    Private _ScheduleDetailID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ScheduleID() As Integer
        Get
            Return _ScheduleID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ScheduleID")
            _ScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleID")
        End Set
    End Property
    Private _ScheduleID As Integer

    ''' <summary>
    ''' The id is optional while the ProviderType text is required. The two are independent
    ''' properties, and setting one never updates the other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProviderTypeID() As Global.System.Nullable(Of Integer)
        Get
            Return _ProviderTypeID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("ProviderTypeID")
            _ProviderTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderTypeID")
        End Set
    End Property
    Private _ProviderTypeID As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' Required, like its PaymentType text. The class does not check that the id and the text
    ''' agree.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PaymentTypeID() As Integer
        Get
            Return _PaymentTypeID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("PaymentTypeID")
            _PaymentTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaymentTypeID")
        End Set
    End Property
    Private _PaymentTypeID As Integer

    ''' <summary>
    ''' StartTime and StopTime are optional and unordered in this class. Either can be Nothing while
    ''' the other holds a value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StartTime() As Global.System.Nullable(Of Date)
        Get
            Return _StartTime
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("StartTime")
            _StartTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartTime")
        End Set
    End Property
    Private _StartTime As Global.System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StopTime() As Global.System.Nullable(Of Date)
        Get
            Return _StopTime
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("StopTime")
            _StopTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopTime")
        End Set
    End Property
    Private _StopTime As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' Hours and WeeklyHours are stored as given. Neither is computed from StartTime and StopTime
    ''' here, so a caller that changes the times must update these as well.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Hours() As Global.System.Nullable(Of Decimal)
        Get
            Return _Hours
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            ReportPropertyChanging("Hours")
            _Hours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Hours")
        End Set
    End Property
    Private _Hours As Global.System.Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property WeeklyHours() As Global.System.Nullable(Of Decimal)
        Get
            Return _WeeklyHours
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            ReportPropertyChanging("WeeklyHours")
            _WeeklyHours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WeeklyHours")
        End Set
    End Property
    Private _WeeklyHours As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' The optional id sits beside the required RateType text. As with ProviderTypeID, the two are
    ''' not synchronized.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RateTypeID() As Global.System.Nullable(Of Integer)
        Get
            Return _RateTypeID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("RateTypeID")
            _RateTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateTypeID")
        End Set
    End Property
    Private _RateTypeID As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' A required string kept alongside CareTime. Both are checked for Nothing, but they are not
    ''' compared with each other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CareTimeCode() As String
        Get
            Return _CareTimeCode
        End Get
        Set(value As String)
            ReportPropertyChanging("CareTimeCode")
            _CareTimeCode = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("CareTimeCode")
        End Set
    End Property
    Private _CareTimeCode As String

    ''' <summary>
    ''' Optional Decimal. Nothing and 0 are different states, and SetValidValue stores either
    ''' unchanged.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Rate() As Global.System.Nullable(Of Decimal)
        Get
            Return _Rate
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            ReportPropertyChanging("Rate")
            _Rate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Rate")
        End Set
    End Property
    Private _Rate As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Optional id beside the required RMRDescription text. Clearing it with Nothing leaves the
    ''' description untouched.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RMRDescriptionID() As Global.System.Nullable(Of Integer)
        Get
            Return _RMRDescriptionID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("RMRDescriptionID")
            _RMRDescriptionID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RMRDescriptionID")
        End Set
    End Property
    Private _RMRDescriptionID As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' The schedule and multiplier effective dates are separate optional values. No ordering
    ''' between them is enforced here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ScheduleEffectiveDate() As Global.System.Nullable(Of Date)
        Get
            Return _ScheduleEffectiveDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("ScheduleEffectiveDate")
            _ScheduleEffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleEffectiveDate")
        End Set
    End Property
    Private _ScheduleEffectiveDate As Global.System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property MultiplierEffectiveDate() As Global.System.Nullable(Of Date)
        Get
            Return _MultiplierEffectiveDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("MultiplierEffectiveDate")
            _MultiplierEffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("MultiplierEffectiveDate")
        End Set
    End Property
    Private _MultiplierEffectiveDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' Decimal keeps exact base-ten values, so a multiplier such as 1.25 is stored without binary
    ''' rounding. There is no range check, and 0 or negative values are accepted.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property RMRMultiplier() As Decimal
        Get
            Return _RMRMultiplier
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("RMRMultiplier")
            _RMRMultiplier = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RMRMultiplier")
        End Set
    End Property
    Private _RMRMultiplier As Decimal

    ''' <summary>
    ''' BaseRMR and MarketRate are optional Decimals that the caller supplies. No arithmetic in this
    ''' class links them to RMRMultiplier or Rate.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property BaseRMR() As Global.System.Nullable(Of Decimal)
        Get
            Return _BaseRMR
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            ReportPropertyChanging("BaseRMR")
            _BaseRMR = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("BaseRMR")
        End Set
    End Property
    Private _BaseRMR As Global.System.Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property MarketRate() As Global.System.Nullable(Of Decimal)
        Get
            Return _MarketRate
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            ReportPropertyChanging("MarketRate")
            _MarketRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("MarketRate")
        End Set
    End Property
    Private _MarketRate As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' A required Boolean, so it defaults to False when the factory is not used, and False is
    ''' indistinguishable from unset.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property AboveRMR() As Boolean
        Get
            Return _AboveRMR
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("AboveRMR")
            _AboveRMR = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AboveRMR")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for AboveRMR. Like every field in this file, it is written only through its
    ''' property setter, so change notifications are always raised around the write.
    ''' </summary>
    Private _AboveRMR As Boolean

    #End Region

End Class

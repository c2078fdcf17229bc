' Exposes database routines mapped into the entity model as typed methods on an ObjectContext, for
' timesheet attendance, absences, evening and weekend percentages and rate books. Every method
' takes the same path: each nullable argument becomes a named ObjectParameter, holding either its
' value or a typed empty value, and all of them are passed with the function import name to the
' inherited ExecuteFunction. Methods declared As Integer use the non-generic overload and return
' the rows-affected count. The rest return an ObjectResult of scalars or complex types read from
' the routine's result set. The methods share nothing but the context itself, and none needs to be
' called before another.
Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits ObjectContext

    ''' <summary>
    ''' Sends all fourteen arguments to the AttendanceHistoryDetail_TimeSheetEntry_Update function
    ''' import and returns the count that the non-generic ExecuteFunction reports; no result set is
    ''' read. An argument left as Nothing reaches the database as a typed null, so the routine
    ''' decides whether a missing value clears a column or is skipped.
    ''' </summary>
    Public Function AttendanceHistoryDetail_TimeSheetEntry_Update(criAttendanceHistoryDetailID As Nullable(Of Integer), criAttendanceDate As Nullable(Of Date), criChildID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criTimeIn As Nullable(Of Date), criTimeOut As Nullable(Of Date), criHours As Nullable(Of Decimal), criProgramID As Nullable(Of Integer), criClassroomID As Nullable(Of Integer), criScheduleDetailID As Nullable(Of Integer), criRateTypeID As Nullable(Of Integer), criFullTimeRate As Nullable(Of Decimal), criPartTimeRate As Nullable(Of Decimal), criPay As Nullable(Of Boolean)) As Integer
        ' Every argument follows this pattern. When a value is present, the parameter carries it.
        ' Otherwise ObjectParameter(name, type) declares the CLR type with no value, and Entity
        ' Framework sends that as a database null. The type is needed because a parameter with no
        ' value gives EF nothing else to infer it from. Example: criAttendanceHistoryDetailID = 42
        ' yields an Integer parameter valued 42, while Nothing yields an Integer parameter holding
        ' null.
        Dim criAttendanceHistoryDetailIDParameter As ObjectParameter = If(criAttendanceHistoryDetailID.HasValue, New ObjectParameter("criAttendanceHistoryDetailID", criAttendanceHistoryDetailID), New ObjectParameter("criAttendanceHistoryDetailID", GetType(Integer)))

        Dim criAttendanceDateParameter As ObjectParameter = If(criAttendanceDate.HasValue, New ObjectParameter("criAttendanceDate", criAttendanceDate), New ObjectParameter("criAttendanceDate", GetType(Date)))

        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

        ' criTimeIn and criTimeOut travel as full Date values, so both the date and time-of-day
        ' parts reach the database. criHours is sent as given rather than derived from them here.
        Dim criTimeInParameter As ObjectParameter = If(criTimeIn.HasValue, New ObjectParameter("criTimeIn", criTimeIn), New ObjectParameter("criTimeIn", GetType(Date)))

        Dim criTimeOutParameter As ObjectParameter = If(criTimeOut.HasValue, New ObjectParameter("criTimeOut", criTimeOut), New ObjectParameter("criTimeOut", GetType(Date)))

        Dim criHoursParameter As ObjectParameter = If(criHours.HasValue, New ObjectParameter("criHours", criHours), New ObjectParameter("criHours", GetType(Decimal)))

        Dim criProgramIDParameter As ObjectParameter = If(criProgramID.HasValue, New ObjectParameter("criProgramID", criProgramID), New ObjectParameter("criProgramID", GetType(Integer)))

        Dim criClassroomIDParameter As ObjectParameter = If(criClassroomID.HasValue, New ObjectParameter("criClassroomID", criClassroomID), New ObjectParameter("criClassroomID", GetType(Integer)))

        Dim criScheduleDetailIDParameter As ObjectParameter = If(criScheduleDetailID.HasValue, New ObjectParameter("criScheduleDetailID", criScheduleDetailID), New ObjectParameter("criScheduleDetailID", GetType(Integer)))

        Dim criRateTypeIDParameter As ObjectParameter = If(criRateTypeID.HasValue, New ObjectParameter("criRateTypeID", criRateTypeID), New ObjectParameter("criRateTypeID", GetType(Integer)))

        ' The full-time rate, part-time rate and criPay are forwarded independently. This method
        ' does not choose between the two rates, and each is passed whenever supplied.
        Dim criFullTimeRateParameter As ObjectParameter = If(criFullTimeRate.HasValue, New ObjectParameter("criFullTimeRate", criFullTimeRate), New ObjectParameter("criFullTimeRate", GetType(Decimal)))

        Dim criPartTimeRateParameter As ObjectParameter = If(criPartTimeRate.HasValue, New ObjectParameter("criPartTimeRate", criPartTimeRate), New ObjectParameter("criPartTimeRate", GetType(Decimal)))

        Dim criPayParameter As ObjectParameter = If(criPay.HasValue, New ObjectParameter("criPay", criPay), New ObjectParameter("criPay", GetType(Boolean)))

        ' The function name and each parameter name must match the function import in the entity
        ' model exactly, because EF looks them up by these strings at run time. A rename on either
        ' side fails only when this line runs, not at compile time.
        Return MyBase.ExecuteFunction("AttendanceHistoryDetail_TimeSheetEntry_Update", criAttendanceHistoryDetailIDParameter, criAttendanceDateParameter, criChildIDParameter, criProviderIDParameter, criTimeInParameter, criTimeOutParameter, criHoursParameter, criProgramIDParameter, criClassroomIDParameter, criScheduleDetailIDParameter, criRateTypeIDParameter, criFullTimeRateParameter, criPartTimeRateParameter, criPayParameter)
    End Function

    ''' <summary>
    ''' Takes the same fourteen arguments as the Update method above, in the same order and under
    ''' the same parameter names. It returns an ObjectResult(Of Nullable(Of Integer)) read from the
    ''' routine's result set instead of a rows-affected count, so one set of values can be passed to
    ''' either method.
    ''' </summary>
    Public Function AttendanceHistoryDetail_TimeSheetEntry_Insert(criAttendanceHistoryDetailID As Nullable(Of Integer), criAttendanceDate As Nullable(Of Date), criChildID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criTimeIn As Nullable(Of Date), criTimeOut As Nullable(Of Date), criHours As Nullable(Of Decimal), criProgramID As Nullable(Of Integer), criClassroomID As Nullable(Of Integer), criScheduleDetailID As Nullable(Of Integer), criRateTypeID As Nullable(Of Integer), criFullTimeRate As Nullable(Of Decimal), criPartTimeRate As Nullable(Of Decimal), criPay As Nullable(Of Boolean)) As ObjectResult(Of Nullable(Of Integer))
        Dim criAttendanceHistoryDetailIDParameter As ObjectParameter = If(criAttendanceHistoryDetailID.HasValue, New ObjectParameter("criAttendanceHistoryDetailID", criAttendanceHistoryDetailID), New ObjectParameter("criAttendanceHistoryDetailID", GetType(Integer)))

        Dim criAttendanceDateParameter As ObjectParameter = If(criAttendanceDate.HasValue, New ObjectParameter("criAttendanceDate", criAttendanceDate), New ObjectParameter("criAttendanceDate", GetType(Date)))

        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

        Dim criTimeInParameter As ObjectParameter = If(criTimeIn.HasValue, New ObjectParameter("criTimeIn", criTimeIn), New ObjectParameter("criTimeIn", GetType(Date)))

        Dim criTimeOutParameter As ObjectParameter = If(criTimeOut.HasValue, New ObjectParameter("criTimeOut", criTimeOut), New ObjectParameter("criTimeOut", GetType(Date)))

        Dim criHoursParameter As ObjectParameter = If(criHours.HasValue, New ObjectParameter("criHours", criHours), New ObjectParameter("criHours", GetType(Decimal)))

        Dim criProgramIDParameter As ObjectParameter = If(criProgramID.HasValue, New ObjectParameter("criProgramID", criProgramID), New ObjectParameter("criProgramID", GetType(Integer)))

        Dim criClassroomIDParameter As ObjectParameter = If(criClassroomID.HasValue, New ObjectParameter("criClassroomID", criClassroomID), New ObjectParameter("criClassroomID", GetType(Integer)))

        Dim criScheduleDetailIDParameter As ObjectParameter = If(criScheduleDetailID.HasValue, New ObjectParameter("criScheduleDetailID", criScheduleDetailID), New ObjectParameter("criScheduleDetailID", GetType(Integer)))

        Dim criRateTypeIDParameter As ObjectParameter = If(criRateTypeID.HasValue, New ObjectParameter("criRateTypeID", criRateTypeID), New ObjectParameter("criRateTypeID", GetType(Integer)))

        Dim criFullTimeRateParameter As ObjectParameter = If(criFullTimeRate.HasValue, New ObjectParameter("criFullTimeRate", criFullTimeRate), New ObjectParameter("criFullTimeRate", GetType(Decimal)))

        Dim criPartTimeRateParameter As ObjectParameter = If(criPartTimeRate.HasValue, New ObjectParameter("criPartTimeRate", criPartTimeRate), New ObjectParameter("criPartTimeRate", GetType(Decimal)))

        Dim criPayParameter As ObjectParameter = If(criPay.HasValue, New ObjectParameter("criPay", criPay), New ObjectParameter("criPay", GetType(Boolean)))

        ' The generic overload runs the command when called and returns a result that can be
        ' enumerated only once. Any element may be Nothing if the routine returned a null. A
        ' caller that needs the value more than once should copy it out first, for example with
        ' FirstOrDefault or ToList.
        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("AttendanceHistoryDetail_TimeSheetEntry_Insert", criAttendanceHistoryDetailIDParameter, criAttendanceDateParameter, criChildIDParameter, criProviderIDParameter, criTimeInParameter, criTimeOutParameter, criHoursParameter, criProgramIDParameter, criClassroomIDParameter, criScheduleDetailIDParameter, criRateTypeIDParameter, criFullTimeRateParameter, criPartTimeRateParameter, criPayParameter)
    End Function

    ''' <summary>
    ''' Returns rows of sfrmTimeSheetEntry_TotalEveningWeekend_Result, whose properties EF fills
    ''' from the routine's result columns. The same child, provider and date-range arguments recur
    ''' in TimeSheetEntry_subAttendance and TransferAttendanceHistoryDetailFromTemp, so one set of
    ''' filters can drive all three.
    ''' </summary>
    Public Function sfrmTimeSheetEntry_TotalEveningWeekend(criChildID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date)) As ObjectResult(Of sfrmTimeSheetEntry_TotalEveningWeekend_Result)
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

        ' criStartDate and criStopDate are sent exactly as supplied. No ordering check happens
        ' here, so a start later than the stop reaches the database unchanged.
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))

        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))

        Return MyBase.ExecuteFunction(Of sfrmTimeSheetEntry_TotalEveningWeekend_Result)("sfrmTimeSheetEntry_TotalEveningWeekend", criChildIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter)
    End Function

    ''' <summary>
    ''' Produces a result set of nullable decimals from a schedule and a payment type. It takes no
    ''' date, whereas ValidateRMR_EveningWeekendPercentage further down adds criEffectiveDate to the
    ''' same two inputs.
    ''' </summary>
    Public Function TimeSheetEdit_CalculateEveningWeekendPercent(criScheduleID As Nullable(Of Integer), criPaymentTypeID As Nullable(Of Integer)) As ObjectResult(Of Nullable(Of Decimal))
        Dim criScheduleIDParameter As ObjectParameter = If(criScheduleID.HasValue, New ObjectParameter("criScheduleID", criScheduleID), New ObjectParameter("criScheduleID", GetType(Integer)))

        Dim criPaymentTypeIDParameter As ObjectParameter = If(criPaymentTypeID.HasValue, New ObjectParameter("criPaymentTypeID", criPaymentTypeID), New ObjectParameter("criPaymentTypeID", GetType(Integer)))

        ' An empty result and a single Nothing element are different cases for a caller. The first
        ' means no row came back; the second means a row came back whose value was null.
        Return MyBase.ExecuteFunction(Of Nullable(Of Decimal))("TimeSheetEdit_CalculateEveningWeekendPercent", criScheduleIDParameter, criPaymentTypeIDParameter)
    End Function

    ''' <summary>
    ''' Calls the sfrmTimeSheetEntry_subDetailEdit_Absence function import with a child, a date and
    ''' an absence type, and returns the rows-affected count. Its arguments match
    ''' AttendanceHistoryDetail_TimeSheetEntry_UpdateAbsences exactly, so the two methods differ
    ''' only in which database routine runs.
    ''' </summary>
    Public Function sfrmTimeSheetEntry_subDetailEdit_Absence(criChildID As Nullable(Of Integer), criAbsenceDate As Nullable(Of Date), criAbsenceTypeID As Nullable(Of Integer)) As Integer
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

        Dim criAbsenceDateParameter As ObjectParameter = If(criAbsenceDate.HasValue, New ObjectParameter("criAbsenceDate", criAbsenceDate), New ObjectParameter("criAbsenceDate", GetType(Date)))

        Dim criAbsenceTypeIDParameter As ObjectParameter = If(criAbsenceTypeID.HasValue, New ObjectParameter("criAbsenceTypeID", criAbsenceTypeID), New ObjectParameter("criAbsenceTypeID", GetType(Integer)))

        Return MyBase.ExecuteFunction("sfrmTimeSheetEntry_subDetailEdit_Absence", criChildIDParameter, criAbsenceDateParameter, criAbsenceTypeIDParameter)
    End Function

    ''' <summary>
    ''' Has the same three-argument shape as the absence method above. A Nothing criAbsenceTypeID is
    ''' sent as a null Integer rather than left out, so the routine always receives all three
    ''' parameters.
    ''' </summary>
    Public Function AttendanceHistoryDetail_TimeSheetEntry_UpdateAbsences(criChildID As Nullable(Of Integer), criAbsenceDate As Nullable(Of Date), criAbsenceTypeID As Nullable(Of Integer)) As Integer
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

        Dim criAbsenceDateParameter As ObjectParameter = If(criAbsenceDate.HasValue, New ObjectParameter("criAbsenceDate", criAbsenceDate), New ObjectParameter("criAbsenceDate", GetType(Date)))

        Dim criAbsenceTypeIDParameter As ObjectParameter = If(criAbsenceTypeID.HasValue, New ObjectParameter("criAbsenceTypeID", criAbsenceTypeID), New ObjectParameter("criAbsenceTypeID", GetType(Integer)))

        Return MyBase.ExecuteFunction("AttendanceHistoryDetail_TimeSheetEntry_UpdateAbsences", criChildIDParameter, criAbsenceDateParameter, criAbsenceTypeIDParameter)
    End Function

    ''' <summary>
    ''' Returns TimeSheetEntry_subAttendance_Item rows for one child and provider over a date range.
    ''' The result is single-pass and reads from an open data reader, so binding it to a control and
    ''' then enumerating it again raises an error. Materialize it first if it will be read twice.
    ''' </summary>
    Public Function TimeSheetEntry_subAttendance(criChildID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date)) As ObjectResult(Of TimeSheetEntry_subAttendance_Item)
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))

        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))

        Return MyBase.ExecuteFunction(Of TimeSheetEntry_subAttendance_Item)("TimeSheetEntry_subAttendance", criChildIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter)
    End Function

    ''' <summary>
    ''' Runs TransferAttendanceHistoryDetailFromTemp with the same child, provider and date filters
    ''' used by TimeSheetEntry_subAttendance, and returns the rows-affected count.
    ''' </summary>
    Public Function TransferAttendanceHistoryDetailFromTemp(criChildID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date)) As Integer
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))

        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))

        ' No transaction is opened in this method. Whether the transfer is applied as a whole
        ' depends on the database routine and on any transaction the caller has opened around this
        ' context.
        Return MyBase.ExecuteFunction("TransferAttendanceHistoryDetailFromTemp", criChildIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter)
    End Function

    ''' <summary>
    ''' Returns nullable decimals for a schedule, a payment type and an effective date. Passing
    ''' Nothing for criEffectiveDate sends a null Date; no default such as today's date is
    ''' substituted here.
    ''' </summary>
    Public Function ValidateRMR_EveningWeekendPercentage(criScheduleID As Nullable(Of Integer), criPaymentTypeID As Nullable(Of Integer), criEffectiveDate As Nullable(Of Date)) As ObjectResult(Of Nullable(Of Decimal))
        Dim criScheduleIDParameter As ObjectParameter = If(criScheduleID.HasValue, New ObjectParameter("criScheduleID", criScheduleID), New ObjectParameter("criScheduleID", GetType(Integer)))

        Dim criPaymentTypeIDParameter As ObjectParameter = If(criPaymentTypeID.HasValue, New ObjectParameter("criPaymentTypeID", criPaymentTypeID), New ObjectParameter("criPaymentTypeID", GetType(Integer)))

        Dim criEffectiveDateParameter As ObjectParameter = If(criEffectiveDate.HasValue, New ObjectParameter("criEffectiveDate", criEffectiveDate), New ObjectParameter("criEffectiveDate", GetType(Date)))

        Return MyBase.ExecuteFunction(Of Nullable(Of Decimal))("ValidateRMR_EveningWeekendPercentage", criScheduleIDParameter, criPaymentTypeIDParameter, criEffectiveDateParameter)
    End Function

    ''' <summary>
    ''' Returns RateBook_subRateBookDetailItem rows filtered by rate book, display selector,
    ''' description and effective date. criRateBookDetailDisplay is an Integer forwarded unchanged,
    ''' and this method defines no set of allowed values for it.
    ''' </summary>
    Public Function RateBook_subRateBookDetailListing(criRateBookID As Nullable(Of Integer), criRateBookDetailDisplay As Nullable(Of Integer), criDescriptionID As Nullable(Of Integer), criEffectiveDate As Nullable(Of Date)) As ObjectResult(Of RateBook_subRateBookDetailItem)
        Dim criRateBookIDParameter As ObjectParameter = If(criRateBookID.HasValue, New ObjectParameter("criRateBookID", criRateBookID), New ObjectParameter("criRateBookID", GetType(Integer)))

        Dim criRateBookDetailDisplayParameter As ObjectParameter = If(criRateBookDetailDisplay.HasValue, New ObjectParameter("criRateBookDetailDisplay", criRateBookDetailDisplay), New ObjectParameter("criRateBookDetailDisplay", GetType(Integer)))

        Dim criDescriptionIDParameter As ObjectParameter = If(criDescriptionID.HasValue, New ObjectParameter("criDescriptionID", criDescriptionID), New ObjectParameter("criDescriptionID", GetType(Integer)))

        Dim criEffectiveDateParameter As ObjectParameter = If(criEffectiveDate.HasValue, New ObjectParameter("criEffectiveDate", criEffectiveDate), New ObjectParameter("criEffectiveDate", GetType(Date)))

        Return MyBase.ExecuteFunction(Of RateBook_subRateBookDetailItem)("RateBook_subRateBookDetailListing", criRateBookIDParameter, criRateBookDetailDisplayParameter, criDescriptionIDParameter, criEffectiveDateParameter)
    End Function

    ''' <summary>
    ''' Copies between two rate book IDs through the sfrmSetupRateBook_CopyFromExistingRateBook
    ''' import and returns the rows-affected count. sfrmSetupRateBook_CopyRateBook just below takes
    ''' the same two IDs but returns a nullable-integer result set instead.
    ''' </summary>
    Public Function sfrmSetupRateBook_CopyFromExistingRateBook(criRateBookIDFrom As Nullable(Of Integer), criRateBookIDTo As Nullable(Of Integer)) As Integer
        Dim criRateBookIDFromParameter As ObjectParameter = If(criRateBookIDFrom.HasValue, New ObjectParameter("criRateBookIDFrom", criRateBookIDFrom), New ObjectParameter("criRateBookIDFrom", GetType(Integer)))

        Dim criRateBookIDToParameter As ObjectParameter = If(criRateBookIDTo.HasValue, New ObjectParameter("criRateBookIDTo", criRateBookIDTo), New ObjectParameter("criRateBookIDTo", GetType(Integer)))

        ' Both IDs are Integers, so swapping criRateBookIDFrom and criRateBookIDTo at the call
        ' site still compiles and runs, but against the wrong rate books.
        Return MyBase.ExecuteFunction("sfrmSetupRateBook_CopyFromExistingRateBook", criRateBookIDFromParameter, criRateBookIDToParameter)
    End Function

    ''' <summary>
    ''' Takes the same From and To inputs as the method above. The command runs as soon as this
    ''' method is called, but its returned value can be read only by enumerating the result, and
    ''' only once.
    ''' </summary>
    Public Function sfrmSetupRateBook_CopyRateBook(criRateBookIDFrom As Nullable(Of Integer), criRateBookIDTo As Nullable(Of Integer)) As ObjectResult(Of Nullable(Of Integer))
        Dim criRateBookIDFromParameter As ObjectParameter = If(criRateBookIDFrom.HasValue, New ObjectParameter("criRateBookIDFrom", criRateBookIDFrom), New ObjectParameter("criRateBookIDFrom", GetType(Integer)))

        Dim criRateBookIDToParameter As ObjectParameter = If(criRateBookIDTo.HasValue, New ObjectParameter("criRateBookIDTo", criRateBookIDTo), New ObjectParameter("criRateBookIDTo", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("sfrmSetupRateBook_CopyRateBook", criRateBookIDFromParameter, criRateBookIDToParameter)
    End Function

    ''' <summary>
    ''' Returns RateBookDetail_subDetailItem rows for one rate book detail as of criEffectiveDate.
    ''' Either filter becomes a typed null when omitted.
    ''' </summary>
    Public Function RateBookDetail_subDetail(criRateBookDetailID As Nullable(Of Integer), criEffectiveDate As Nullable(Of Date)) As ObjectResult(Of RateBookDetail_subDetailItem)
        Dim criRateBookDetailIDParameter As ObjectParameter = If(criRateBookDetailID.HasValue, New ObjectParameter("criRateBookDetailID", criRateBookDetailID), New ObjectParameter("criRateBookDetailID", GetType(Integer)))

        Dim criEffectiveDateParameter As ObjectParameter = If(criEffectiveDate.HasValue, New ObjectParameter("criEffectiveDate", criEffectiveDate), New ObjectParameter("criEffectiveDate", GetType(Date)))

        Return MyBase.ExecuteFunction(Of RateBookDetail_subDetailItem)("RateBookDetail_subDetail", criRateBookDetailIDParameter, criEffectiveDateParameter)
    End Function

    ''' <summary>
    ''' Calls RateBookDetail_Delete with a detail ID, an age range and an effective date, and
    ''' returns the rows-affected count. The ages are Decimal, so fractional bounds such as 2.5 and
    ''' 5.75 pass through unchanged.
    ''' </summary>
    Public Function RateBookDetail_Delete(criRateBookDetailID As Nullable(Of Integer), criStartAge As Nullable(Of Decimal), criStopAge As Nullable(Of Decimal), criEffectiveDate As Nullable(Of Date)) As Integer
        Dim criRateBookDetailIDParameter As ObjectParameter = If(criRateBookDetailID.HasValue, New ObjectParameter("criRateBookDetailID", criRateBookDetailID), New ObjectParameter("criRateBookDetailID", GetType(Integer)))

        Dim criStartAgeParameter As ObjectParameter = If(criStartAge.HasValue, New ObjectParameter("criStartAge", criStartAge), New ObjectParameter("criStartAge", GetType(Decimal)))

        Dim criStopAgeParameter As ObjectParameter = If(criStopAge.HasValue, New ObjectParameter("criStopAge", criStopAge), New ObjectParameter("criStopAge", GetType(Decimal)))

        Dim criEffectiveDateParameter As ObjectParameter = If(criEffectiveDate.HasValue, New ObjectParameter("criEffectiveDate", criEffectiveDate), New ObjectParameter("criEffectiveDate", GetType(Date)))

        ' A count of zero comes back as an ordinary return value, not an exception. A caller that
        ' needs to know whether anything was deleted must check the returned Integer.
        Return MyBase.ExecuteFunction("RateBookDetail_Delete", criRateBookDetailIDParameter, criStartAgeParameter, criStopAgeParameter, criEffectiveDateParameter)
    End Function

End Class

' Exposes database functions as typed methods on the Entity Framework ObjectContext, one method
' per function. Each method turns every argument into an ObjectParameter named after the database
' function's parameter. An argument that holds a value is passed as given, and a missing one
' becomes a typed null parameter. The parameters are then handed to ExecuteFunction under the
' function's name. Methods that return rows give back an ObjectResult that is read while it is
' enumerated, and the two methods returning Integer get a rows-affected count from the non-generic
' overload. The methods share no state except the context and its connection, and they can be
' called in any order.
Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits ObjectContext

    ''' <summary>
    ''' Builds 25 parameters covering division, control-number range, service-date range,
    ''' submitted-date range, program, provider, payment and flag filters, sort order, voucher date,
    ''' paging and a debug switch, then reads the rows as ProviderPaymentQueueSummaryItem objects.
    ''' Filtering, sorting and paging all happen in the database function; this method only passes
    ''' the values through.
    ''' </summary>
    Public Function ProviderPaymentQueueSummary(criDivisionID As Nullable(Of Integer), criControlNumberFrom As String, criControlNumberTo As String, criServiceDateFrom As Nullable(Of Date), criServiceDateTo As Nullable(Of Date), criDateSubmittedFrom As Nullable(Of Date), criDateSubmittedTo As Nullable(Of Date), criProgramID As Nullable(Of Integer), criProgramGroupID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criProviderAPID As String, criMethodOfPayment As Nullable(Of Byte), criProviderTypeID As Nullable(Of Integer), criChildID As Nullable(Of Integer), criFamilyID As Nullable(Of Integer), criSpecialistID As Nullable(Of Integer), criUserID As Nullable(Of Integer), criPayFamily As Nullable(Of Byte), criFixedPayments As Nullable(Of Byte), criOnHold As Nullable(Of Byte), criSortBy As Nullable(Of Integer), criVoucherDate As Nullable(Of Date), criPageNumber As Nullable(Of Integer), criRecordsPerPage As Nullable(Of Integer), criDebug As Nullable(Of Boolean)) As ObjectResult(Of ProviderPaymentQueueSummaryItem)
        ' When HasValue is False, the (name, Type) constructor creates a parameter with no value,
        ' which goes to the database as NULL typed as Integer. For example, criDivisionID = 3
        ' sends 3, while criDivisionID = Nothing sends an Integer-typed NULL under the same name.
        Dim criDivisionIDParameter As ObjectParameter = If(criDivisionID.HasValue, New ObjectParameter("criDivisionID", criDivisionID), New ObjectParameter("criDivisionID", GetType(Integer)))
        ' Strings are reference types, so the test is IsNot Nothing instead of HasValue. Only
        ' Nothing becomes a typed String NULL, and any other string is sent exactly as passed.
        Dim criControlNumberFromParameter As ObjectParameter = If(criControlNumberFrom IsNot Nothing, New ObjectParameter("criControlNumberFrom", criControlNumberFrom), New ObjectParameter("criControlNumberFrom", GetType(String)))
        Dim criControlNumberToParameter As ObjectParameter = If(criControlNumberTo IsNot Nothing, New ObjectParameter("criControlNumberTo", criControlNumberTo), New ObjectParameter("criControlNumberTo", GetType(String)))
        ' Each From/To date pair is sent as two independent parameters. Either end may be NULL,
        ' and no check here makes From earlier than To.
        Dim criServiceDateFromParameter As ObjectParameter = If(criServiceDateFrom.HasValue, New ObjectParameter("criServiceDateFrom", criServiceDateFrom), New ObjectParameter("criServiceDateFrom", GetType(Date)))
        Dim criServiceDateToParameter As ObjectParameter = If(criServiceDateTo.HasValue, New ObjectParameter("criServiceDateTo", criServiceDateTo), New ObjectParameter("criServiceDateTo", GetType(Date)))
        Dim criDateSubmittedFromParameter As ObjectParameter = If(criDateSubmittedFrom.HasValue, New ObjectParameter("criDateSubmittedFrom", criDateSubmittedFrom), New ObjectParameter("criDateSubmittedFrom", GetType(Date)))
        Dim criDateSubmittedToParameter As ObjectParameter = If(criDateSubmittedTo.HasValue, New ObjectParameter("criDateSubmittedTo", criDateSubmittedTo), New ObjectParameter("criDateSubmittedTo", GetType(Date)))
        Dim criProgramIDParameter As ObjectParameter = If(criProgramID.HasValue, New ObjectParameter("criProgramID", criProgramID), New ObjectParameter("criProgramID", GetType(Integer)))
        Dim criProgramGroupIDParameter As ObjectParameter = If(criProgramGroupID.HasValue, New ObjectParameter("criProgramGroupID", criProgramGroupID), New ObjectParameter("criProgramGroupID", GetType(Integer)))
        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))
        ' criProviderAPID is the one provider filter carried as a String, so it follows the
        ' Nothing check rather than the HasValue check used for criProviderID above.
        Dim criProviderAPIDParameter As ObjectParameter = If(criProviderAPID IsNot Nothing, New ObjectParameter("criProviderAPID", criProviderAPID), New ObjectParameter("criProviderAPID", GetType(String)))
        ' The payment method and the later flag-like values (criPayFamily, criFixedPayments,
        ' criOnHold) are Byte. Their NULL parameters must also be typed Byte so they match the
        ' database function's declared type.
        Dim criMethodOfPaymentParameter As ObjectParameter = If(criMethodOfPayment.HasValue, New ObjectParameter("criMethodOfPayment", criMethodOfPayment), New ObjectParameter("criMethodOfPayment", GetType(Byte)))
        Dim criProviderTypeIDParameter As ObjectParameter = If(criProviderTypeID.HasValue, New ObjectParameter("criProviderTypeID", criProviderTypeID), New ObjectParameter("criProviderTypeID", GetType(Integer)))
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))
        Dim criSpecialistIDParameter As ObjectParameter = If(criSpecialistID.HasValue, New ObjectParameter("criSpecialistID", criSpecialistID), New ObjectParameter("criSpecialistID", GetType(Integer)))
        Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))
        Dim criPayFamilyParameter As ObjectParameter = If(criPayFamily.HasValue, New ObjectParameter("criPayFamily", criPayFamily), New ObjectParameter("criPayFamily", GetType(Byte)))
        Dim criFixedPaymentsParameter As ObjectParameter = If(criFixedPayments.HasValue, New ObjectParameter("criFixedPayments", criFixedPayments), New ObjectParameter("criFixedPayments", GetType(Byte)))
        Dim criOnHoldParameter As ObjectParameter = If(criOnHold.HasValue, New ObjectParameter("criOnHold", criOnHold), New ObjectParameter("criOnHold", GetType(Byte)))
        ' criSortBy is an Integer code passed through unchanged. How each value orders the rows is
        ' decided by the database function.
        Dim criSortByParameter As ObjectParameter = If(criSortBy.HasValue, New ObjectParameter("criSortBy", criSortBy), New ObjectParameter("criSortBy", GetType(Integer)))
        Dim criVoucherDateParameter As ObjectParameter = If(criVoucherDate.HasValue, New ObjectParameter("criVoucherDate", criVoucherDate), New ObjectParameter("criVoucherDate", GetType(Date)))
        ' The page number and rows per page travel as two separate nullable Integers. Passing
        ' Nothing for either sends NULL, and the database function decides what that means for
        ' paging.
        Dim criPageNumberParameter As ObjectParameter = If(criPageNumber.HasValue, New ObjectParameter("criPageNumber", criPageNumber), New ObjectParameter("criPageNumber", GetType(Integer)))
        Dim criRecordsPerPageParameter As ObjectParameter = If(criRecordsPerPage.HasValue, New ObjectParameter("criRecordsPerPage", criRecordsPerPage), New ObjectParameter("criRecordsPerPage", GetType(Integer)))
        ' criDebug is the only Boolean parameter here. Like the others, it becomes a Boolean-typed
        ' NULL when no value is given.
        Dim criDebugParameter As ObjectParameter = If(criDebug.HasValue, New ObjectParameter("criDebug", criDebug), New ObjectParameter("criDebug", GetType(Boolean)))

        ' The function name and every parameter name must match the entity model's function import
        ' exactly, and a mismatch fails at run time, not at compile time. The returned
        ' ObjectResult can be enumerated only once, so callers that need the rows more than once
        ' should copy them, for example with ToList.
        Return MyBase.ExecuteFunction(Of ProviderPaymentQueueSummaryItem)("ProviderPaymentQueueSummary", criDivisionIDParameter, criControlNumberFromParameter, criControlNumberToParameter, criServiceDateFromParameter, criServiceDateToParameter, criDateSubmittedFromParameter, criDateSubmittedToParameter, criProgramIDParameter, criProgramGroupIDParameter, criProviderIDParameter, criProviderAPIDParameter, criMethodOfPaymentParameter, criProviderTypeIDParameter, criChildIDParameter, criFamilyIDParameter, criSpecialistIDParameter, criUserIDParameter, criPayFamilyParameter, criFixedPaymentsParameter, criOnHoldParameter, criSortByParameter, criVoucherDateParameter, criPageNumberParameter, criRecordsPerPageParameter, criDebugParameter)
    End Function

    ''' <summary>
    ''' Sends one rate-book detail row as 16 parameters: the detail ID, the effective date, an age
    ''' range as Decimal start and stop values, and twelve Decimal rates. The rates are full-time,
    ''' part-time and full-fee amounts for each of the hourly, daily, weekly and monthly periods.
    ''' The result is a sequence of String values produced by the database function.
    ''' </summary>
    Public Function RateBookDetail_Insert(criRateBookDetailID As Nullable(Of Integer), criEffectiveDate As Nullable(Of Date), criStartAge As Nullable(Of Decimal), criStopAge As Nullable(Of Decimal), criFullTimeRateHourly As Nullable(Of Decimal), criPartTimeRateHourly As Nullable(Of Decimal), criFullFeeRateHourly As Nullable(Of Decimal), criFullTimeRateDaily As Nullable(Of Decimal), criPartTimeRateDaily As Nullable(Of Decimal), criFullFeeRateDaily As Nullable(Of Decimal), criFullTimeRateWeekly As Nullable(Of Decimal), criPartTimeRateWeekly As Nullable(Of Decimal), criFullFeeRateWeekly As Nullable(Of Decimal), criFullTimeRateMonthly As Nullable(Of Decimal), criPartTimeRateMonthly As Nullable(Of Decimal), criFullFeeRateMonthly As Nullable(Of Decimal)) As ObjectResult(Of String)
        Dim criRateBookDetailIDParameter As ObjectParameter = If(criRateBookDetailID.HasValue, New ObjectParameter("criRateBookDetailID", criRateBookDetailID), New ObjectParameter("criRateBookDetailID", GetType(Integer)))
        Dim criEffectiveDateParameter As ObjectParameter = If(criEffectiveDate.HasValue, New ObjectParameter("criEffectiveDate", criEffectiveDate), New ObjectParameter("criEffectiveDate", GetType(Date)))
        ' Ages are Decimal rather than Integer, so the range can hold fractions, for example 1.5
        ' to 2.5. Either end may be sent as NULL.
        Dim criStartAgeParameter As ObjectParameter = If(criStartAge.HasValue, New ObjectParameter("criStartAge", criStartAge), New ObjectParameter("criStartAge", GetType(Decimal)))
        Dim criStopAgeParameter As ObjectParameter = If(criStopAge.HasValue, New ObjectParameter("criStopAge", criStopAge), New ObjectParameter("criStopAge", GetType(Decimal)))
        ' The rate parameters follow a fixed pattern: for each period, full-time comes first, then
        ' part-time, then full-fee. The names in the ExecuteFunction call below must follow the
        ' same pattern.
        Dim criFullTimeRateHourlyParameter As ObjectParameter = If(criFullTimeRateHourly.HasValue, New ObjectParameter("criFullTimeRateHourly", criFullTimeRateHourly), New ObjectParameter("criFullTimeRateHourly", GetType(Decimal)))
        Dim criPartTimeRateHourlyParameter As ObjectParameter = If(criPartTimeRateHourly.HasValue, New ObjectParameter("criPartTimeRateHourly", criPartTimeRateHourly), New ObjectParameter("criPartTimeRateHourly", GetType(Decimal)))
        Dim criFullFeeRateHourlyParameter As ObjectParameter = If(criFullFeeRateHourly.HasValue, New ObjectParameter("criFullFeeRateHourly", criFullFeeRateHourly), New ObjectParameter("criFullFeeRateHourly", GetType(Decimal)))
        Dim criFullTimeRateDailyParameter As ObjectParameter = If(criFullTimeRateDaily.HasValue, New ObjectParameter("criFullTimeRateDaily", criFullTimeRateDaily), New ObjectParameter("criFullTimeRateDaily", GetType(Decimal)))
        Dim criPartTimeRateDailyParameter As ObjectParameter = If(criPartTimeRateDaily.HasValue, New ObjectParameter("criPartTimeRateDaily", criPartTimeRateDaily), New ObjectParameter("criPartTimeRateDaily", GetType(Decimal)))
        Dim criFullFeeRateDailyParameter As ObjectParameter = If(criFullFeeRateDaily.HasValue, New ObjectParameter("criFullFeeRateDaily", criFullFeeRateDaily), New ObjectParameter("criFullFeeRateDaily", GetType(Decimal)))
        Dim criFullTimeRateWeeklyParameter As ObjectParameter = If(criFullTimeRateWeekly.HasValue, New ObjectParameter("criFullTimeRateWeekly", criFullTimeRateWeekly), New ObjectParameter("criFullTimeRateWeekly", GetType(Decimal)))
        Dim criPartTimeRateWeeklyParameter As ObjectParameter = If(criPartTimeRateWeekly.HasValue, New ObjectParameter("criPartTimeRateWeekly", criPartTimeRateWeekly), New ObjectParameter("criPartTimeRateWeekly", GetType(Decimal)))
        Dim criFullFeeRateWeeklyParameter As ObjectParameter = If(criFullFeeRateWeekly.HasValue, New ObjectParameter("criFullFeeRateWeekly", criFullFeeRateWeekly), New ObjectParameter("criFullFeeRateWeekly", GetType(Decimal)))
        Dim criFullTimeRateMonthlyParameter As ObjectParameter = If(criFullTimeRateMonthly.HasValue, New ObjectParameter("criFullTimeRateMonthly", criFullTimeRateMonthly), New ObjectParameter("criFullTimeRateMonthly", GetType(Decimal)))
        Dim criPartTimeRateMonthlyParameter As ObjectParameter = If(criPartTimeRateMonthly.HasValue, New ObjectParameter("criPartTimeRateMonthly", criPartTimeRateMonthly), New ObjectParameter("criPartTimeRateMonthly", GetType(Decimal)))
        Dim criFullFeeRateMonthlyParameter As ObjectParameter = If(criFullFeeRateMonthly.HasValue, New ObjectParameter("criFullFeeRateMonthly", criFullFeeRateMonthly), New ObjectParameter("criFullFeeRateMonthly", GetType(Decimal)))

        ' ExecuteFunction(Of String) maps each result row to one String. As with any ObjectResult,
        ' the rows can be read only once.
        Return MyBase.ExecuteFunction(Of String)("RateBookDetail_Insert", criRateBookDetailIDParameter, criEffectiveDateParameter, criStartAgeParameter, criStopAgeParameter, criFullTimeRateHourlyParameter, criPartTimeRateHourlyParameter, criFullFeeRateHourlyParameter, criFullTimeRateDailyParameter, criPartTimeRateDailyParameter, criFullFeeRateDailyParameter, criFullTimeRateWeeklyParameter, criPartTimeRateWeeklyParameter, criFullFeeRateWeeklyParameter, criFullTimeRateMonthlyParameter, criPartTimeRateMonthlyParameter, criFullFeeRateMonthlyParameter)
    End Function

    ''' <summary>
    ''' Sends only a detail ID and an effective date, and returns an Integer instead of rows.
    ''' </summary>
    Public Function RateBookDetail_DeleteByEffectiveDate(criRateBookDetailID As Nullable(Of Integer), criEffectiveDate As Nullable(Of Date)) As Integer
        Dim criRateBookDetailIDParameter As ObjectParameter = If(criRateBookDetailID.HasValue, New ObjectParameter("criRateBookDetailID", criRateBookDetailID), New ObjectParameter("criRateBookDetailID", GetType(Integer)))
        Dim criEffectiveDateParameter As ObjectParameter = If(criEffectiveDate.HasValue, New ObjectParameter("criEffectiveDate", criEffectiveDate), New ObjectParameter("criEffectiveDate", GetType(Date)))

        ' This non-generic ExecuteFunction overload returns the number of rows affected as
        ' reported by the data provider, not a result set. Callers that compare this number to
        ' zero depend on what the database function reports.
        Return MyBase.ExecuteFunction("RateBookDetail_DeleteByEffectiveDate", criRateBookDetailIDParameter, criEffectiveDateParameter)
    End Function

    ''' <summary>
    ''' Passes three Integer filters to the database function and maps the rows to
    ''' sfrmbRateBookEffectiveDate_Result. Any of the three filters may be sent as a typed NULL.
    ''' </summary>
    Public Function sfrmbRateBookEffectiveDate(criRateBookDescriptionID As Nullable(Of Integer), criRateBookID As Nullable(Of Integer), criRateBookDetailDisplay As Nullable(Of Integer)) As ObjectResult(Of sfrmbRateBookEffectiveDate_Result)
        Dim criRateBookDescriptionIDParameter As ObjectParameter = If(criRateBookDescriptionID.HasValue, New ObjectParameter("criRateBookDescriptionID", criRateBookDescriptionID), New ObjectParameter("criRateBookDescriptionID", GetType(Integer)))
        Dim criRateBookIDParameter As ObjectParameter = If(criRateBookID.HasValue, New ObjectParameter("criRateBookID", criRateBookID), New ObjectParameter("criRateBookID", GetType(Integer)))
        Dim criRateBookDetailDisplayParameter As ObjectParameter = If(criRateBookDetailDisplay.HasValue, New ObjectParameter("criRateBookDetailDisplay", criRateBookDetailDisplay), New ObjectParameter("criRateBookDetailDisplay", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of sfrmbRateBookEffectiveDate_Result)("sfrmbRateBookEffectiveDate", criRateBookDescriptionIDParameter, criRateBookIDParameter, criRateBookDetailDisplayParameter)
    End Function

    ''' <summary>
    ''' Passes a child ID and a start/stop date pair. The rows come back mapped to
    ''' PPEntry_AbsenceCount, which is the type parameter given to ExecuteFunction below, even
    ''' though the database function is named TimeSheetEntry_AbsenceCount.
    ''' </summary>
    Public Function TimeSheetEntry_AbsenceCount(criChildID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date)) As ObjectResult(Of PPEntry_AbsenceCount)
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))

        ' The result type is fixed by the Of clause, so the columns the database function returns
        ' must fit PPEntry_AbsenceCount or reading the rows fails.
        Return MyBase.ExecuteFunction(Of PPEntry_AbsenceCount)("TimeSheetEntry_AbsenceCount", criChildIDParameter, criStartDateParameter, criStopDateParameter)
    End Function

    ''' <summary>
    ''' Takes a single family ID and returns FamilyEmployment_FamilyDashboardItem rows. A missing ID
    ''' is sent as an Integer-typed NULL rather than being rejected here.
    ''' </summary>
    Public Function FamilyEmployment_FamilyDashboard(criFamilyID As Nullable(Of Integer)) As ObjectResult(Of FamilyEmployment_FamilyDashboardItem)
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of FamilyEmployment_FamilyDashboardItem)("FamilyEmployment_FamilyDashboard", criFamilyIDParameter)
    End Function

    ''' <summary>
    ''' Follows the same one-parameter shape as the employment dashboard call above but targets
    ''' FamilySchool_FamilyDashboard and its own item type. Both methods have to be changed if the
    ''' family-ID parameter is ever renamed.
    ''' </summary>
    Public Function FamilySchool_FamilyDashboard(criFamilyID As Nullable(Of Integer)) As ObjectResult(Of FamilySchool_FamilyDashboardItem)
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of FamilySchool_FamilyDashboardItem)("FamilySchool_FamilyDashboard", criFamilyIDParameter)
    End Function

    ''' <summary>
    ''' Sends a user ID, an option name, the option's prior value and its new value, all except the
    ''' user ID as Strings. It returns a rows-affected count instead of rows.
    ''' </summary>
    Public Function SystemOption_Audit(criUserID As Nullable(Of Integer), criName As String, criPriorValue As String, criValue As String) As Integer
        Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))
        Dim criNameParameter As ObjectParameter = If(criName IsNot Nothing, New ObjectParameter("criName", criName), New ObjectParameter("criName", GetType(String)))
        ' The prior and new values are checked separately, so passing Nothing for one sends NULL
        ' for that one only.
        Dim criPriorValueParameter As ObjectParameter = If(criPriorValue IsNot Nothing, New ObjectParameter("criPriorValue", criPriorValue), New ObjectParameter("criPriorValue", GetType(String)))
        Dim criValueParameter As ObjectParameter = If(criValue IsNot Nothing, New ObjectParameter("criValue", criValue), New ObjectParameter("criValue", GetType(String)))

        ' The non-generic overload is used, so the Integer returned is the provider's count of
        ' affected rows, and nothing is read back from the audit call.
        Return MyBase.ExecuteFunction("SystemOption_Audit", criUserIDParameter, criNameParameter, criPriorValueParameter, criValueParameter)
    End Function

    ''' <summary>
    ''' Takes a division, a start/stop date range, child, provider, program and specialist IDs, and
    ''' a Byte criIncludeAttendance flag. It returns a sequence of nullable Integers, one per row,
    ''' so a row whose value is NULL comes back as Nothing rather than failing.
    ''' </summary>
    Public Function ProviderPaymentEntry_ValidateNullScheduleStartDate(criDivisionID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date), criChildID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criProgramID As Nullable(Of Integer), criSpecialistID As Nullable(Of Integer), criIncludeAttendance As Nullable(Of Byte)) As ObjectResult(Of Integer?)
        Dim criDivisionIDParameter As ObjectParameter = If(criDivisionID.HasValue, New ObjectParameter("criDivisionID", criDivisionID), New ObjectParameter("criDivisionID", GetType(Integer)))
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))
        Dim criProgramIDParameter As ObjectParameter = If(criProgramID.HasValue, New ObjectParameter("criProgramID", criProgramID), New ObjectParameter("criProgramID", GetType(Integer)))
        Dim criSpecialistIDParameter As ObjectParameter = If(criSpecialistID.HasValue, New ObjectParameter("criSpecialistID", criSpecialistID), New ObjectParameter("criSpecialistID", GetType(Integer)))
        ' criIncludeAttendance is a Byte, not a Boolean. Its NULL parameter is typed Byte to
        ' match.
        Dim criIncludeAttendanceParameter As ObjectParameter = If(criIncludeAttendance.HasValue, New ObjectParameter("criIncludeAttendance", criIncludeAttendance), New ObjectParameter("criIncludeAttendance", GetType(Byte)))

        ' ExecuteFunction(Of Integer?) reads a single nullable Integer from each row. A caller
        ' wanting one value, for example with FirstOrDefault, gets Nothing both when there are no
        ' rows and when the first row's value is NULL.
        Return MyBase.ExecuteFunction(Of Integer?)("ProviderPaymentEntry_ValidateNullScheduleStartDate", criDivisionIDParameter, criStartDateParameter, criStopDateParameter, criChildIDParameter, criProviderIDParameter, criProgramIDParameter, criSpecialistIDParameter, criIncludeAttendanceParameter)
    End Function

    ''' <summary>
    ''' Uses the first six parameters of the schedule-start-date check above in the same order,
    ''' without the specialist and attendance values. It also returns a sequence of nullable
    ''' Integers.
    ''' </summary>
    Public Function ProviderPaymentEntry_ValidatePayFamily(criDivisionID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date), criChildID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criProgramID As Nullable(Of Integer)) As ObjectResult(Of Integer?)
        Dim criDivisionIDParameter As ObjectParameter = If(criDivisionID.HasValue, New ObjectParameter("criDivisionID", criDivisionID), New ObjectParameter("criDivisionID", GetType(Integer)))
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))
        Dim criProgramIDParameter As ObjectParameter = If(criProgramID.HasValue, New ObjectParameter("criProgramID", criProgramID), New ObjectParameter("criProgramID", GetType(Integer)))

        ' As with the other validation call, the result is enumerable only once and each element
        ' may be Nothing.
        Return MyBase.ExecuteFunction(Of Integer?)("ProviderPaymentEntry_ValidatePayFamily", criDivisionIDParameter, criStartDateParameter, criStopDateParameter, criChildIDParameter, criProviderIDParameter, criProgramIDParameter)
    End Function

End Class

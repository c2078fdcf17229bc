' Exposes database stored procedures as typed methods on the CAREEntities object context, each
' wrapping its arguments in ObjectParameter instances and passing them to
' ObjectContext.ExecuteFunction under the function-import name. Every argument follows the same
' pattern: a present value is bound as given, while a missing one (Nothing) becomes a parameter
' that carries only its CLR type, so the procedure receives a typed null. The payment-queue group
' has three methods: AddLock and CheckLock take the same twenty-two criteria in the same order,
' and ReleaseLock takes only the current user's id. The other methods are single-call lookups that
' return either mapped result rows or nullable integers.
Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits ObjectContext

#Region "Stored Procedures and Functions"

    ''' <summary>
    ''' Runs the ProviderPaymentQueue_AddLock procedure with the full set of queue filter criteria
    ''' plus the current user's id. The signature matches ProviderPaymentQueue_CheckLock argument
    ''' for argument, so a caller can pass the same filter values to both. The method itself keeps
    ''' no state between calls.
    ''' </summary>
    Public Function ProviderPaymentQueue_AddLock(criDivisionID As Integer?, criControlNumberFrom As String, criControlNumberTo As String, criServiceDateFrom As Date?, criServiceDateTo As Date?, criDateSubmittedFrom As Date?, criDateSubmittedTo As Date?, criProgramID As Integer?, criProgramGroupID As Integer?, criProviderID As Integer?, criProviderAPID As String, criProviderTypeID As Integer?, criChildID As Integer?, criFamilyID As Integer?, criSpecialistID As Integer?, criUserID As Integer?, criPayFamily As Byte?, criFixedPayments As Byte?, criOnHold As Byte?, criSortBy As Integer?, criVoucherDate As Date?, criCurrentUserID As Integer?) As Integer
        ' When a value is present it is bound directly; for example, criDivisionID = 5 yields
        ' ObjectParameter("criDivisionID", 5). When it is Nothing, the two-argument constructor
        ' with GetType(Integer) creates a parameter with no value, which is sent to the database
        ' as null but still typed as Integer.
        Dim criDivisionIDParameter As ObjectParameter = If(criDivisionID.HasValue, New ObjectParameter("criDivisionID", criDivisionID), New ObjectParameter("criDivisionID", GetType(Integer)))

        ' For String arguments the test is IsNot Nothing, not HasValue. Only Nothing becomes a
        ' typed null. Any other string, including an empty one, is bound as the supplied value, so
        ' the procedure sees it as a real filter value.
        Dim criControlNumberFromParameter As ObjectParameter = If(criControlNumberFrom IsNot Nothing, New ObjectParameter("criControlNumberFrom", criControlNumberFrom), New ObjectParameter("criControlNumberFrom", GetType(String)))

        Dim criControlNumberToParameter As ObjectParameter = If(criControlNumberTo IsNot Nothing, New ObjectParameter("criControlNumberTo", criControlNumberTo), New ObjectParameter("criControlNumberTo", GetType(String)))

        ' Date criteria follow the same rule. If criServiceDateFrom is Nothing, the parameter is
        ' typed Date with no value, which leaves that end of the range unset as far as this
        ' wrapper is concerned.
        Dim criServiceDateFromParameter As ObjectParameter = If(criServiceDateFrom.HasValue, New ObjectParameter("criServiceDateFrom", criServiceDateFrom), New ObjectParameter("criServiceDateFrom", GetType(Date)))

        Dim criServiceDateToParameter As ObjectParameter = If(criServiceDateTo.HasValue, New ObjectParameter("criServiceDateTo", criServiceDateTo), New ObjectParameter("criServiceDateTo", GetType(Date)))

        Dim criDateSubmittedFromParameter As ObjectParameter = If(criDateSubmittedFrom.HasValue, New ObjectParameter("criDateSubmittedFrom", criDateSubmittedFrom), New ObjectParameter("criDateSubmittedFrom", GetType(Date)))

        Dim criDateSubmittedToParameter As ObjectParameter = If(criDateSubmittedTo.HasValue, New ObjectParameter("criDateSubmittedTo", criDateSubmittedTo), New ObjectParameter("criDateSubmittedTo", GetType(Date)))

        Dim criProgramIDParameter As ObjectParameter = If(criProgramID.HasValue, New ObjectParameter("criProgramID", criProgramID), New ObjectParameter("criProgramID", GetType(Integer)))

        Dim criProgramGroupIDParameter As ObjectParameter = If(criProgramGroupID.HasValue, New ObjectParameter("criProgramGroupID", criProgramGroupID), New ObjectParameter("criProgramGroupID", GetType(Integer)))

        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

        Dim criProviderAPIDParameter As ObjectParameter = If(criProviderAPID IsNot Nothing, New ObjectParameter("criProviderAPID", criProviderAPID), New ObjectParameter("criProviderAPID", GetType(String)))

        Dim criProviderTypeIDParameter As ObjectParameter = If(criProviderTypeID.HasValue, New ObjectParameter("criProviderTypeID", criProviderTypeID), New ObjectParameter("criProviderTypeID", GetType(Integer)))

        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))

        Dim criSpecialistIDParameter As ObjectParameter = If(criSpecialistID.HasValue, New ObjectParameter("criSpecialistID", criSpecialistID), New ObjectParameter("criSpecialistID", GetType(Integer)))

        Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))

        ' The three flag-style criteria are Byte? rather than Boolean?, so callers pass numeric
        ' byte values. A missing flag becomes a typed Byte null, not zero.
        Dim criPayFamilyParameter As ObjectParameter = If(criPayFamily.HasValue, New ObjectParameter("criPayFamily", criPayFamily), New ObjectParameter("criPayFamily", GetType(Byte)))

        Dim criFixedPaymentsParameter As ObjectParameter = If(criFixedPayments.HasValue, New ObjectParameter("criFixedPayments", criFixedPayments), New ObjectParameter("criFixedPayments", GetType(Byte)))

        Dim criOnHoldParameter As ObjectParameter = If(criOnHold.HasValue, New ObjectParameter("criOnHold", criOnHold), New ObjectParameter("criOnHold", GetType(Byte)))

        ' The sort selector travels with the filter criteria. Because AddLock and CheckLock share
        ' the same list, changing the meaning of any criterion requires updating both signatures
        ' together.
        Dim criSortByParameter As ObjectParameter = If(criSortBy.HasValue, New ObjectParameter("criSortBy", criSortBy), New ObjectParameter("criSortBy", GetType(Integer)))

        Dim criVoucherDateParameter As ObjectParameter = If(criVoucherDate.HasValue, New ObjectParameter("criVoucherDate", criVoucherDate), New ObjectParameter("criVoucherDate", GetType(Date)))

        Dim criCurrentUserIDParameter As ObjectParameter = If(criCurrentUserID.HasValue, New ObjectParameter("criCurrentUserID", criCurrentUserID), New ObjectParameter("criCurrentUserID", GetType(Integer)))

        ' The non-generic ExecuteFunction overload returns an Integer, the number of rows the
        ' procedure reports as affected, and no result set is read. The string names given to each
        ' ObjectParameter must match the function import's parameter names, or the call fails at
        ' run time.
        Return MyBase.ExecuteFunction("ProviderPaymentQueue_AddLock", criDivisionIDParameter, criControlNumberFromParameter, criControlNumberToParameter, criServiceDateFromParameter, criServiceDateToParameter, criDateSubmittedFromParameter, criDateSubmittedToParameter, criProgramIDParameter, criProgramGroupIDParameter, criProviderIDParameter, criProviderAPIDParameter, criProviderTypeIDParameter, criChildIDParameter, criFamilyIDParameter, criSpecialistIDParameter, criUserIDParameter, criPayFamilyParameter, criFixedPaymentsParameter, criOnHoldParameter, criSortByParameter, criVoucherDateParameter, criCurrentUserIDParameter)
    End Function

    ''' <summary>
    ''' Runs ProviderPaymentQueue_CheckLock with exactly the same criteria and parameter
    ''' construction as AddLock. The difference is that it reads back a single-column result set of
    ''' nullable integers instead of returning an affected-row count.
    ''' </summary>
    Public Function ProviderPaymentQueue_CheckLock(criDivisionID As Integer?, criControlNumberFrom As String, criControlNumberTo As String, criServiceDateFrom As Date?, criServiceDateTo As Date?, criDateSubmittedFrom As Date?, criDateSubmittedTo As Date?, criProgramID As Integer?, criProgramGroupID As Integer?, criProviderID As Integer?, criProviderAPID As String, criProviderTypeID As Integer?, criChildID As Integer?, criFamilyID As Integer?, criSpecialistID As Integer?, criUserID As Integer?, criPayFamily As Byte?, criFixedPayments As Byte?, criOnHold As Byte?, criSortBy As Integer?, criVoucherDate As Date?, criCurrentUserID As Integer?) As ObjectResult(Of Integer?)
        Dim criDivisionIDParameter As ObjectParameter = If(criDivisionID.HasValue, New ObjectParameter("criDivisionID", criDivisionID), New ObjectParameter("criDivisionID", GetType(Integer)))

        Dim criControlNumberFromParameter As ObjectParameter = If(criControlNumberFrom IsNot Nothing, New ObjectParameter("criControlNumberFrom", criControlNumberFrom), New ObjectParameter("criControlNumberFrom", GetType(String)))

        Dim criControlNumberToParameter As ObjectParameter = If(criControlNumberTo IsNot Nothing, New ObjectParameter("criControlNumberTo", criControlNumberTo), New ObjectParameter("criControlNumberTo", GetType(String)))

        Dim criServiceDateFromParameter As ObjectParameter = If(criServiceDateFrom.HasValue, New ObjectParameter("criServiceDateFrom", criServiceDateFrom), New ObjectParameter("criServiceDateFrom", GetType(Date)))

        Dim criServiceDateToParameter As ObjectParameter = If(criServiceDateTo.HasValue, New ObjectParameter("criServiceDateTo", criServiceDateTo), New ObjectParameter("criServiceDateTo", GetType(Date)))

        Dim criDateSubmittedFromParameter As ObjectParameter = If(criDateSubmittedFrom.HasValue, New ObjectParameter("criDateSubmittedFrom", criDateSubmittedFrom), New ObjectParameter("criDateSubmittedFrom", GetType(Date)))

        Dim criDateSubmittedToParameter As ObjectParameter = If(criDateSubmittedTo.HasValue, New ObjectParameter("criDateSubmittedTo", criDateSubmittedTo), New ObjectParameter("criDateSubmittedTo", GetType(Date)))

        Dim criProgramIDParameter As ObjectParameter = If(criProgramID.HasValue, New ObjectParameter("criProgramID", criProgramID), New ObjectParameter("criProgramID", GetType(Integer)))

        Dim criProgramGroupIDParameter As ObjectParameter = If(criProgramGroupID.HasValue, New ObjectParameter("criProgramGroupID", criProgramGroupID), New ObjectParameter("criProgramGroupID", GetType(Integer)))

        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

        Dim criProviderAPIDParameter As ObjectParameter = If(criProviderAPID IsNot Nothing, New ObjectParameter("criProviderAPID", criProviderAPID), New ObjectParameter("criProviderAPID", GetType(String)))

        Dim criProviderTypeIDParameter As ObjectParameter = If(criProviderTypeID.HasValue, New ObjectParameter("criProviderTypeID", criProviderTypeID), New ObjectParameter("criProviderTypeID", GetType(Integer)))

        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))

        Dim criSpecialistIDParameter As ObjectParameter = If(criSpecialistID.HasValue, New ObjectParameter("criSpecialistID", criSpecialistID), New ObjectParameter("criSpecialistID", GetType(Integer)))

        Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))

        Dim criPayFamilyParameter As ObjectParameter = If(criPayFamily.HasValue, New ObjectParameter("criPayFamily", criPayFamily), New ObjectParameter("criPayFamily", GetType(Byte)))

        Dim criFixedPaymentsParameter As ObjectParameter = If(criFixedPayments.HasValue, New ObjectParameter("criFixedPayments", criFixedPayments), New ObjectParameter("criFixedPayments", GetType(Byte)))

        Dim criOnHoldParameter As ObjectParameter = If(criOnHold.HasValue, New ObjectParameter("criOnHold", criOnHold), New ObjectParameter("criOnHold", GetType(Byte)))

        Dim criSortByParameter As ObjectParameter = If(criSortBy.HasValue, New ObjectParameter("criSortBy", criSortBy), New ObjectParameter("criSortBy", GetType(Integer)))

        Dim criVoucherDateParameter As ObjectParameter = If(criVoucherDate.HasValue, New ObjectParameter("criVoucherDate", criVoucherDate), New ObjectParameter("criVoucherDate", GetType(Date)))

        ' criCurrentUserID is the last argument in every lock-related call. It is also the only
        ' input ReleaseLock takes, so that value is what connects a release to the earlier lock
        ' calls made by the same user.
        Dim criCurrentUserIDParameter As ObjectParameter = If(criCurrentUserID.HasValue, New ObjectParameter("criCurrentUserID", criCurrentUserID), New ObjectParameter("criCurrentUserID", GetType(Integer)))

        ' The generic overload returns ObjectResult(Of Integer?), which reads rows from the
        ' database as it is enumerated and can be enumerated only once. A caller that needs the
        ' values more than once should copy them, for example with ToList, and dispose the result
        ' when finished. The element type is nullable, so a row may carry Nothing.
        Return MyBase.ExecuteFunction(Of Integer?)("ProviderPaymentQueue_CheckLock", criDivisionIDParameter, criControlNumberFromParameter, criControlNumberToParameter, criServiceDateFromParameter, criServiceDateToParameter, criDateSubmittedFromParameter, criDateSubmittedToParameter, criProgramIDParameter, criProgramGroupIDParameter, criProviderIDParameter, criProviderAPIDParameter, criProviderTypeIDParameter, criChildIDParameter, criFamilyIDParameter, criSpecialistIDParameter, criUserIDParameter, criPayFamilyParameter, criFixedPaymentsParameter, criOnHoldParameter, criSortByParameter, criVoucherDateParameter, criCurrentUserIDParameter)
    End Function

    ''' <summary>
    ''' Runs ProviderPaymentQueue_ReleaseLock with only the current user's id and returns the
    ''' affected-row count from ExecuteFunction. If criCurrentUserID is Nothing, the procedure
    ''' receives a typed Integer null.
    ''' </summary>
    Public Function ProviderPaymentQueue_ReleaseLock(criCurrentUserID As Integer?) As Integer
        Dim criCurrentUserIDParameter As ObjectParameter = If(criCurrentUserID.HasValue, New ObjectParameter("criCurrentUserID", criCurrentUserID), New ObjectParameter("criCurrentUserID", GetType(Integer)))

        Return MyBase.ExecuteFunction("ProviderPaymentQueue_ReleaseLock", criCurrentUserIDParameter)
    End Function

    ''' <summary>
    ''' Runs ValidateCaseNumberDates for a family, a start/stop date pair and a family case number
    ''' id. It returns a one-column result of nullable integers rather than a Boolean, so callers
    ''' interpret the returned number themselves.
    ''' </summary>
    Public Function ValidateCaseNumberDates(criFamilyID As Integer?, criStartDate As Date?, criStopDate As Date?, criFamilyCaseNumberID As Integer?) As ObjectResult(Of Integer?)
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))

        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))

        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))

        ' criFamilyCaseNumberID is optional like every other argument. Passing Nothing sends a
        ' typed null, which is distinct from passing zero.
        Dim criFamilyCaseNumberIDParameter As ObjectParameter = If(criFamilyCaseNumberID.HasValue, New ObjectParameter("criFamilyCaseNumberID", criFamilyCaseNumberID), New ObjectParameter("criFamilyCaseNumberID", GetType(Integer)))

        ' The result is a single-pass ObjectResult, so a caller that reads the first value should
        ' not enumerate it again.
        Return MyBase.ExecuteFunction(Of Integer?)("ValidateCaseNumberDates", criFamilyIDParameter, criStartDateParameter, criStopDateParameter, criFamilyCaseNumberIDParameter)
    End Function

    ''' <summary>
    ''' Runs Family_lstPaymentPlan for one family. Its rows are materialized as
    ''' FamilyPaymentPlanItem objects, whose property names must line up with the procedure's result
    ''' columns.
    ''' </summary>
    Public Function Family_lstPaymentPlan(criFamilyID As Integer?, criDebug As Integer?) As ObjectResult(Of FamilyPaymentPlanItem)
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))

        ' criDebug is bound and passed through unchanged like every other criterion; this wrapper
        ' adds no handling of its own for it.
        Dim criDebugParameter As ObjectParameter = If(criDebug.HasValue, New ObjectParameter("criDebug", criDebug), New ObjectParameter("criDebug", GetType(Integer)))

        ' Rows are materialized into FamilyPaymentPlanItem objects lazily, as the returned
        ' ObjectResult is enumerated, and they can be read only once.
        Return MyBase.ExecuteFunction(Of FamilyPaymentPlanItem)("Family_lstPaymentPlan", criFamilyIDParameter, criDebugParameter)
    End Function

    ''' <summary>
    ''' System.Nullable(Of Integer) and System.Nullable(Of Date) are the same types as Integer? and
    ''' Date?, so the HasValue checks below work exactly as in the other methods. The method runs
    ''' ProviderPaymentEntry_DatesValidation for a child, a provider and a date range.
    ''' </summary>
    Public Function ProviderPaymentEntry_DatesValidation(criChildID As System.Nullable(Of Integer), criProviderID As System.Nullable(Of Integer), criStartDate As System.Nullable(Of Date), criStopDate As System.Nullable(Of Date)) As ObjectResult(Of ProviderPaymentEntry_DatesValidation_Item)
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

        ' A missing start or stop date is sent as a typed Date null, not as a default date value.
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))

        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))

        ' Each result row becomes a ProviderPaymentEntry_DatesValidation_Item. As with the other
        ' generic calls, the rows can be enumerated only once.
        Return MyBase.ExecuteFunction(Of ProviderPaymentEntry_DatesValidation_Item)("ProviderPaymentEntry_DatesValidation", criChildIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter)
    End Function

    ''' <summary>
    ''' Runs RateBookEffectiveDate with a rate book description id, a rate book id and a
    ''' detail-display selector, all nullable integers. It maps the returned rows to
    ''' RateBookEffectiveDate_Item.
    ''' </summary>
    Public Function RateBookEffectiveDate(criRateBookDescriptionID As Integer?, criRateBookID As Integer?, criRateBookDetailDisplay As Integer?) As ObjectResult(Of RateBookEffectiveDate_Item)
        Dim criRateBookDescriptionIDParameter As ObjectParameter = If(criRateBookDescriptionID.HasValue, New ObjectParameter("criRateBookDescriptionID", criRateBookDescriptionID), New ObjectParameter("criRateBookDescriptionID", GetType(Integer)))

        Dim criRateBookIDParameter As ObjectParameter = If(criRateBookID.HasValue, New ObjectParameter("criRateBookID", criRateBookID), New ObjectParameter("criRateBookID", GetType(Integer)))

        ' criRateBookDetailDisplay is an Integer? passed through unchanged, and a missing value
        ' becomes a typed Integer null.
        Dim criRateBookDetailDisplayParameter As ObjectParameter = If(criRateBookDetailDisplay.HasValue, New ObjectParameter("criRateBookDetailDisplay", criRateBookDetailDisplay), New ObjectParameter("criRateBookDetailDisplay", GetType(Integer)))

        ' Argument order here follows the method signature: description id, rate book id, then
        ' display selector.
        Return MyBase.ExecuteFunction(Of RateBookEffectiveDate_Item)("RateBookEffectiveDate", criRateBookDescriptionIDParameter, criRateBookIDParameter, criRateBookDetailDisplayParameter)
    End Function

    ''' <summary>
    ''' Runs Schedule_subFixedFee_Program for a single schedule id. It returns
    ''' Schedule_subFixedFee_Program_Item rows through a single-pass ObjectResult.
    ''' </summary>
    Public Function Schedule_subFixedFee_Program(criScheduleID As Integer?) As ObjectResult(Of Schedule_subFixedFee_Program_Item)
        Dim criScheduleIDParameter As ObjectParameter = If(criScheduleID.HasValue, New ObjectParameter("criScheduleID", criScheduleID), New ObjectParameter("criScheduleID", GetType(Integer)))

        ' With criScheduleID = Nothing, the procedure receives a typed Integer null. What it
        ' returns in that case depends entirely on the procedure.
        Return MyBase.ExecuteFunction(Of Schedule_subFixedFee_Program_Item)("Schedule_subFixedFee_Program", criScheduleIDParameter)
    End Function

#End Region

End Class

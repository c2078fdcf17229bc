' Adds typed wrappers to the CAREEntities object context, and each one calls a single function
' import by name through ObjectContext.ExecuteFunction. Every wrapper takes the same path. Each
' argument becomes an ObjectParameter that carries its value when one is given. When the argument
' is Nothing, the parameter carries only a type and no value, so the database receives a null of
' the right type. The parameters then go to ExecuteFunction, whose generic form returns an
' ObjectResult of rows or scalars and whose non-generic form returns an Integer count. The
' wrappers share no state beyond the context itself and need no call order among themselves.
Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits ObjectContext

    ''' <summary>
    ''' Runs the ProviderPaymentHistorySummaryTotal import with thirty filter arguments and returns
    ''' its rows as ProviderPaymentHistorySummaryTotalItem objects. Five filters come in From/To
    ''' pairs: batch, control number, voucher, service date and check number. Each end is passed on
    ''' its own, so a caller can leave one end Nothing and that null reaches the database unchanged.
    ''' </summary>
    Public Function ProviderPaymentHistorySummaryTotal(criDivisionID As Nullable(Of Integer), criBatchIDFrom As Nullable(Of Integer), criBatchIDTo As Nullable(Of Integer), criControlNumberFrom As String, criControlNumberTo As String, criVoucherIDFrom As Nullable(Of Integer), criVoucherIDTo As Nullable(Of Integer), criFamilyID As Nullable(Of Integer), criChildID As Nullable(Of Integer), criProgramID As Nullable(Of Integer), criScheduleID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criProviderAPID As String, criProviderCategory As Nullable(Of Integer), criMethodOfPayment As Nullable(Of Byte), criSpecialistID As Nullable(Of Integer), criServiceDateFrom As Nullable(Of Date), criServiceDateTo As Nullable(Of Date), criVoid As Nullable(Of Byte), criExport As Nullable(Of Byte), criDirectDepositExport As Nullable(Of Byte), criUserID As Nullable(Of Integer), criPayFamily As Nullable(Of Byte), criFixedPayments As Nullable(Of Byte), criBankAccountID As Nullable(Of Integer), criCheckNumberFrom As Nullable(Of Integer), criCheckNumberTo As Nullable(Of Integer), criPrintedCheck As Nullable(Of Byte), criWarrantNumber As String, criDataSource As Nullable(Of Byte)) As ObjectResult(Of ProviderPaymentHistorySummaryTotalItem)
        ' This pattern repeats for every argument. With a value such as criDivisionID = 3, the
        ' parameter carries 3. With Nothing, the (name, GetType(Integer)) overload builds a
        ' parameter with a type but no value, so a typed null is sent. The name string must match
        ' the import's parameter name exactly, so renaming only one side breaks the call.
        Dim criDivisionIDParameter As ObjectParameter = If(criDivisionID.HasValue, New ObjectParameter("criDivisionID", criDivisionID), New ObjectParameter("criDivisionID", GetType(Integer)))
        Dim criBatchIDFromParameter As ObjectParameter = If(criBatchIDFrom.HasValue, New ObjectParameter("criBatchIDFrom", criBatchIDFrom), New ObjectParameter("criBatchIDFrom", GetType(Integer)))
        Dim criBatchIDToParameter As ObjectParameter = If(criBatchIDTo.HasValue, New ObjectParameter("criBatchIDTo", criBatchIDTo), New ObjectParameter("criBatchIDTo", GetType(Integer)))
        ' String arguments are tested with IsNot Nothing rather than HasValue. Only Nothing
        ' becomes a typed String null, and any other string, including a zero-length one, is
        ' passed through as given.
        Dim criControlNumberFromParameter As ObjectParameter = If(criControlNumberFrom IsNot Nothing, New ObjectParameter("criControlNumberFrom", criControlNumberFrom), New ObjectParameter("criControlNumberFrom", GetType(String)))
        Dim criControlNumberToParameter As ObjectParameter = If(criControlNumberTo IsNot Nothing, New ObjectParameter("criControlNumberTo", criControlNumberTo), New ObjectParameter("criControlNumberTo", GetType(String)))
        Dim criVoucherIDFromParameter As ObjectParameter = If(criVoucherIDFrom.HasValue, New ObjectParameter("criVoucherIDFrom", criVoucherIDFrom), New ObjectParameter("criVoucherIDFrom", GetType(Integer)))
        Dim criVoucherIDToParameter As ObjectParameter = If(criVoucherIDTo.HasValue, New ObjectParameter("criVoucherIDTo", criVoucherIDTo), New ObjectParameter("criVoucherIDTo", GetType(Integer)))
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criProgramIDParameter As ObjectParameter = If(criProgramID.HasValue, New ObjectParameter("criProgramID", criProgramID), New ObjectParameter("criProgramID", GetType(Integer)))
        Dim criScheduleIDParameter As ObjectParameter = If(criScheduleID.HasValue, New ObjectParameter("criScheduleID", criScheduleID), New ObjectParameter("criScheduleID", GetType(Integer)))
        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))
        Dim criProviderAPIDParameter As ObjectParameter = If(criProviderAPID IsNot Nothing, New ObjectParameter("criProviderAPID", criProviderAPID), New ObjectParameter("criProviderAPID", GetType(String)))
        ' The type in each null branch mirrors the argument's declared type: Integer here, Byte on
        ' the next line. If a signature type changes, its GetType must change with it, so that a
        ' null call and a non-null call describe the parameter the same way.
        Dim criProviderCategoryParameter As ObjectParameter = If(criProviderCategory.HasValue, New ObjectParameter("criProviderCategory", criProviderCategory), New ObjectParameter("criProviderCategory", GetType(Integer)))
        Dim criMethodOfPaymentParameter As ObjectParameter = If(criMethodOfPayment.HasValue, New ObjectParameter("criMethodOfPayment", criMethodOfPayment), New ObjectParameter("criMethodOfPayment", GetType(Byte)))
        Dim criSpecialistIDParameter As ObjectParameter = If(criSpecialistID.HasValue, New ObjectParameter("criSpecialistID", criSpecialistID), New ObjectParameter("criSpecialistID", GetType(Integer)))
        ' Dates are passed whole, with any time-of-day component included. Nothing here trims them
        ' to the day, so a From/To date pair reaches the database exactly as the caller built it.
        Dim criServiceDateFromParameter As ObjectParameter = If(criServiceDateFrom.HasValue, New ObjectParameter("criServiceDateFrom", criServiceDateFrom), New ObjectParameter("criServiceDateFrom", GetType(Date)))
        Dim criServiceDateToParameter As ObjectParameter = If(criServiceDateTo.HasValue, New ObjectParameter("criServiceDateTo", criServiceDateTo), New ObjectParameter("criServiceDateTo", GetType(Date)))
        Dim criVoidParameter As ObjectParameter = If(criVoid.HasValue, New ObjectParameter("criVoid", criVoid), New ObjectParameter("criVoid", GetType(Byte)))
        Dim criExportParameter As ObjectParameter = If(criExport.HasValue, New ObjectParameter("criExport", criExport), New ObjectParameter("criExport", GetType(Byte)))
        Dim criDirectDepositExportParameter As ObjectParameter = If(criDirectDepositExport.HasValue, New ObjectParameter("criDirectDepositExport", criDirectDepositExport), New ObjectParameter("criDirectDepositExport", GetType(Byte)))
        Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))
        Dim criPayFamilyParameter As ObjectParameter = If(criPayFamily.HasValue, New ObjectParameter("criPayFamily", criPayFamily), New ObjectParameter("criPayFamily", GetType(Byte)))
        Dim criFixedPaymentsParameter As ObjectParameter = If(criFixedPayments.HasValue, New ObjectParameter("criFixedPayments", criFixedPayments), New ObjectParameter("criFixedPayments", GetType(Byte)))
        Dim criBankAccountIDParameter As ObjectParameter = If(criBankAccountID.HasValue, New ObjectParameter("criBankAccountID", criBankAccountID), New ObjectParameter("criBankAccountID", GetType(Integer)))
        Dim criCheckNumberFromParameter As ObjectParameter = If(criCheckNumberFrom.HasValue, New ObjectParameter("criCheckNumberFrom", criCheckNumberFrom), New ObjectParameter("criCheckNumberFrom", GetType(Integer)))
        Dim criCheckNumberToParameter As ObjectParameter = If(criCheckNumberTo.HasValue, New ObjectParameter("criCheckNumberTo", criCheckNumberTo), New ObjectParameter("criCheckNumberTo", GetType(Integer)))
        Dim criPrintedCheckParameter As ObjectParameter = If(criPrintedCheck.HasValue, New ObjectParameter("criPrintedCheck", criPrintedCheck), New ObjectParameter("criPrintedCheck", GetType(Byte)))
        Dim criWarrantNumberParameter As ObjectParameter = If(criWarrantNumber IsNot Nothing, New ObjectParameter("criWarrantNumber", criWarrantNumber), New ObjectParameter("criWarrantNumber", GetType(String)))
        Dim criDataSourceParameter As ObjectParameter = If(criDataSource.HasValue, New ObjectParameter("criDataSource", criDataSource), New ObjectParameter("criDataSource", GetType(Byte)))

        ' The argument list mirrors the declaration order above. The returned ObjectResult can be
        ' enumerated only once, so a caller that needs the summary rows twice should first copy
        ' them, for example with ToList.
        Return MyBase.ExecuteFunction(Of ProviderPaymentHistorySummaryTotalItem)("ProviderPaymentHistorySummaryTotal", criDivisionIDParameter, criBatchIDFromParameter, criBatchIDToParameter, criControlNumberFromParameter, criControlNumberToParameter, criVoucherIDFromParameter, criVoucherIDToParameter, criFamilyIDParameter, criChildIDParameter, criProgramIDParameter, criScheduleIDParameter, criProviderIDParameter, criProviderAPIDParameter, criProviderCategoryParameter, criMethodOfPaymentParameter, criSpecialistIDParameter, criServiceDateFromParameter, criServiceDateToParameter, criVoidParameter, criExportParameter, criDirectDepositExportParameter, criUserIDParameter, criPayFamilyParameter, criFixedPaymentsParameter, criBankAccountIDParameter, criCheckNumberFromParameter, criCheckNumberToParameter, criPrintedCheckParameter, criWarrantNumberParameter, criDataSourceParameter)
    End Function

    ''' <summary>
    ''' Runs FamilyFeeHistory_Void through the non-generic ExecuteFunction. The Integer it returns
    ''' is the affected-row count reported by the database, not a result set, so callers get no rows
    ''' back.
    ''' </summary>
    Public Function FamilyFeeHistory_Void(criInvoiceID As Nullable(Of Integer), criInvoiceDate As Nullable(Of Date), criTransactionTypeID As Nullable(Of Integer), criVoid As Nullable(Of Boolean), criDataSource As Nullable(Of Byte), criUserID As Nullable(Of Integer)) As Integer
        Dim criInvoiceIDParameter As ObjectParameter = If(criInvoiceID.HasValue, New ObjectParameter("criInvoiceID", criInvoiceID), New ObjectParameter("criInvoiceID", GetType(Integer)))
        Dim criInvoiceDateParameter As ObjectParameter = If(criInvoiceDate.HasValue, New ObjectParameter("criInvoiceDate", criInvoiceDate), New ObjectParameter("criInvoiceDate", GetType(Date)))
        Dim criTransactionTypeIDParameter As ObjectParameter = If(criTransactionTypeID.HasValue, New ObjectParameter("criTransactionTypeID", criTransactionTypeID), New ObjectParameter("criTransactionTypeID", GetType(Integer)))
        ' criVoid is Boolean in this method but Byte in ProviderPaymentHistorySummaryTotal. Each
        ' wrapper passes the flag as the type its own import declares, and the two are not
        ' interchangeable.
        Dim criVoidParameter As ObjectParameter = If(criVoid.HasValue, New ObjectParameter("criVoid", criVoid), New ObjectParameter("criVoid", GetType(Boolean)))
        Dim criDataSourceParameter As ObjectParameter = If(criDataSource.HasValue, New ObjectParameter("criDataSource", criDataSource), New ObjectParameter("criDataSource", GetType(Byte)))
        Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))

        ' None of these ObjectParameters is read back after the call, so the returned count is the
        ' only thing that reaches the caller.
        Return MyBase.ExecuteFunction("FamilyFeeHistory_Void", criInvoiceIDParameter, criInvoiceDateParameter, criTransactionTypeIDParameter, criVoidParameter, criDataSourceParameter, criUserIDParameter)
    End Function

    ''' <summary>
    ''' Runs spmCertificate_Delete with a certificate ID and a user ID. Like FamilyFeeHistory_Void,
    ''' it returns the affected-row count from the non-generic ExecuteFunction. A null
    ''' criCertificateID is still sent as a typed null rather than being rejected in this method.
    ''' </summary>
    Public Function spmCertificate_Delete(criCertificateID As Nullable(Of Integer), criUserID As Nullable(Of Integer)) As Integer
        Dim criCertificateIDParameter As ObjectParameter = If(criCertificateID.HasValue, New ObjectParameter("criCertificateID", criCertificateID), New ObjectParameter("criCertificateID", GetType(Integer)))
        Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))

        Return MyBase.ExecuteFunction("spmCertificate_Delete", criCertificateIDParameter, criUserIDParameter)
    End Function

    ''' <summary>
    ''' Sends an absence's ID, child, start and stop dates and absence type to
    ''' ChildAbsence_ValidateUnexcused, and returns nullable Integer scalars. A caller wanting a
    ''' single value typically reads the first element, for example with FirstOrDefault. That yields
    ''' Nothing both when the result is empty and when the scalar itself is null.
    ''' </summary>
    Public Function ChildAbsence_ValidateUnexcused(criChildAbsenceID As Nullable(Of Integer), criChildID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date), criAbsenceTypeID As Nullable(Of Integer)) As ObjectResult(Of Nullable(Of Integer))
        Dim criChildAbsenceIDParameter As ObjectParameter = If(criChildAbsenceID.HasValue, New ObjectParameter("criChildAbsenceID", criChildAbsenceID), New ObjectParameter("criChildAbsenceID", GetType(Integer)))
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))
        Dim criAbsenceTypeIDParameter As ObjectParameter = If(criAbsenceTypeID.HasValue, New ObjectParameter("criAbsenceTypeID", criAbsenceTypeID), New ObjectParameter("criAbsenceTypeID", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("ChildAbsence_ValidateUnexcused", criChildAbsenceIDParameter, criChildIDParameter, criStartDateParameter, criStopDateParameter, criAbsenceTypeIDParameter)
    End Function

    ''' <summary>
    ''' Takes the same five arguments, in the same order, as ChildAbsence_ValidateUnexcused and
    ''' differs only in the import name, so both can be called with one argument set. A parameter
    ''' added to one import is not picked up by the other wrapper.
    ''' </summary>
    Public Function ChildAbsence_ValidateBestInterest(criChildAbsenceID As Nullable(Of Integer), criChildID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date), criAbsenceTypeID As Nullable(Of Integer)) As ObjectResult(Of Nullable(Of Integer))
        Dim criChildAbsenceIDParameter As ObjectParameter = If(criChildAbsenceID.HasValue, New ObjectParameter("criChildAbsenceID", criChildAbsenceID), New ObjectParameter("criChildAbsenceID", GetType(Integer)))
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))
        Dim criAbsenceTypeIDParameter As ObjectParameter = If(criAbsenceTypeID.HasValue, New ObjectParameter("criAbsenceTypeID", criAbsenceTypeID), New ObjectParameter("criAbsenceTypeID", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("ChildAbsence_ValidateBestInterest", criChildAbsenceIDParameter, criChildIDParameter, criStartDateParameter, criStopDateParameter, criAbsenceTypeIDParameter)
    End Function

    ''' <summary>
    ''' Passes one time sheet ID to TimeSheetEntry_ValidateTimeSheetID and maps each returned row
    ''' onto TimeSheetEntry_ValidateTimeSheetID_Result. That type's properties must line up with the
    ''' columns the import returns.
    ''' </summary>
    Public Function TimeSheetEntry_ValidateTimeSheetID(criTimeSheetID As Nullable(Of Integer)) As ObjectResult(Of TimeSheetEntry_ValidateTimeSheetID_Result)
        Dim criTimeSheetIDParameter As ObjectParameter = If(criTimeSheetID.HasValue, New ObjectParameter("criTimeSheetID", criTimeSheetID), New ObjectParameter("criTimeSheetID", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of TimeSheetEntry_ValidateTimeSheetID_Result)("TimeSheetEntry_ValidateTimeSheetID", criTimeSheetIDParameter)
    End Function

    ''' <summary>
    ''' Takes no arguments, so ExecuteFunction receives only the import name. The count comes back
    ''' as a single-use ObjectResult of nullable Integer, not as a plain Integer, and the caller has
    ''' to read an element out of it.
    ''' </summary>
    Public Function CountCurrentUsers() As ObjectResult(Of Nullable(Of Integer))

        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("CountCurrentUsers")
    End Function

    ''' <summary>
    ''' Sends division, date range, child, provider and program to the
    ''' PPEntry_ValidateCalculationDates import. Its rows are mapped onto
    ''' sfrmTimeSheetEntry_ValidateCalculationDates_Result, the element type this import is bound
    ''' to. The import name and the result type name do not follow each other here, so search by the
    ''' result type when tracing callers.
    ''' </summary>
    Public Function PPEntry_ValidateCalculationDates(criDivisionID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date), criChildID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criProgramID As Nullable(Of Integer)) As ObjectResult(Of sfrmTimeSheetEntry_ValidateCalculationDates_Result)
        Dim criDivisionIDParameter As ObjectParameter = If(criDivisionID.HasValue, New ObjectParameter("criDivisionID", criDivisionID), New ObjectParameter("criDivisionID", GetType(Integer)))
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))
        Dim criProgramIDParameter As ObjectParameter = If(criProgramID.HasValue, New ObjectParameter("criProgramID", criProgramID), New ObjectParameter("criProgramID", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of sfrmTimeSheetEntry_ValidateCalculationDates_Result)("PPEntry_ValidateCalculationDates", criDivisionIDParameter, criStartDateParameter, criStopDateParameter, criChildIDParameter, criProviderIDParameter, criProgramIDParameter)
    End Function

    ''' <summary>
    ''' Returns nullable Byte scalars, unlike the nullable Integer results of the other validation
    ''' wrappers. Callers must read each element as a nullable Byte.
    ''' </summary>
    Public Function Schedule_ValidatePayment(criScheduleID As Nullable(Of Integer), criStopDate As Nullable(Of Date)) As ObjectResult(Of Nullable(Of Byte))
        Dim criScheduleIDParameter As ObjectParameter = If(criScheduleID.HasValue, New ObjectParameter("criScheduleID", criScheduleID), New ObjectParameter("criScheduleID", GetType(Integer)))
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))

        Return MyBase.ExecuteFunction(Of Nullable(Of Byte))("Schedule_ValidatePayment", criScheduleIDParameter, criStopDateParameter)
    End Function

    ''' <summary>
    ''' Checks a single absence date rather than a start/stop range. It also adds criView, which
    ''' AttendanceEntry_ValidateUnexcused below does not take. Nothing for criView is sent as a
    ''' typed Integer null.
    ''' </summary>
    Public Function AttendanceEntry_ValidateBestInterest(criChildID As Nullable(Of Integer), criAbsenceDate As Nullable(Of Date), criAbsenceTypeID As Nullable(Of Integer), criView As Nullable(Of Integer)) As ObjectResult(Of Nullable(Of Integer))
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criAbsenceDateParameter As ObjectParameter = If(criAbsenceDate.HasValue, New ObjectParameter("criAbsenceDate", criAbsenceDate), New ObjectParameter("criAbsenceDate", GetType(Date)))
        Dim criAbsenceTypeIDParameter As ObjectParameter = If(criAbsenceTypeID.HasValue, New ObjectParameter("criAbsenceTypeID", criAbsenceTypeID), New ObjectParameter("criAbsenceTypeID", GetType(Integer)))
        ' criView follows the same value-or-typed-null rule as every other argument. For example,
        ' 2 is sent as 2, and Nothing is sent as a null Integer.
        Dim criViewParameter As ObjectParameter = If(criView.HasValue, New ObjectParameter("criView", criView), New ObjectParameter("criView", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("AttendanceEntry_ValidateBestInterest", criChildIDParameter, criAbsenceDateParameter, criAbsenceTypeIDParameter, criViewParameter)
    End Function

    ''' <summary>
    ''' Has the same shape as AttendanceEntry_ValidateBestInterest minus criView: three parameters
    ''' go out and nullable Integer scalars come back.
    ''' </summary>
    Public Function AttendanceEntry_ValidateUnexcused(criChildID As Nullable(Of Integer), criAbsenceDate As Nullable(Of Date), criAbsenceTypeID As Nullable(Of Integer)) As ObjectResult(Of Nullable(Of Integer))
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criAbsenceDateParameter As ObjectParameter = If(criAbsenceDate.HasValue, New ObjectParameter("criAbsenceDate", criAbsenceDate), New ObjectParameter("criAbsenceDate", GetType(Date)))
        Dim criAbsenceTypeIDParameter As ObjectParameter = If(criAbsenceTypeID.HasValue, New ObjectParameter("criAbsenceTypeID", criAbsenceTypeID), New ObjectParameter("criAbsenceTypeID", GetType(Integer)))

        ' As with every generic wrapper here, the stored procedure runs when ExecuteFunction is
        ' called, not when the result is first enumerated. A caller that discards the ObjectResult
        ' unread has still run the procedure.
        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("AttendanceEntry_ValidateUnexcused", criChildIDParameter, criAbsenceDateParameter, criAbsenceTypeIDParameter)
    End Function

End Class

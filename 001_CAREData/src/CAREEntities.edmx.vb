' Extends the Entity Framework object context with typed wrappers that run five function imports:
' SearchProvider, CashReceiptEntry_InvoiceDetail, ProviderPaymentHistorySummary,
' ProviderPaymentHistory_BatchIDList and ProviderPaymentHistory_VoucherIDList. Every wrapper
' follows one pattern. Each Visual Basic argument becomes a named ObjectParameter, holding the
' argument's value when one is supplied or a typed null when the argument is Nothing, and all of
' them go to ObjectContext.ExecuteFunction together with the import's name. No method filters,
' validates, trims or reorders its input, so every criterion, range and paging value reaches the
' store function exactly as the caller gave it. The methods share no state beyond the context
' itself and can be called in any order, but each returned ObjectResult is a single-pass reader
' tied to this context.
Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits System.Data.Entity.Core.Objects.ObjectContext

    ''' <summary>
    ''' Builds one ObjectParameter for each of the 32 arguments and runs the SearchProvider function
    ''' import, materialising each returned row as a SearchProviderResult. Value criteria (IDs,
    ''' names, contact and address fields, criDenied, criSearchString) and the Nullable Boolean
    ''' criSearchBy switches are converted one by one in signature order, and each is independent:
    ''' any subset may be Nothing. Nothing in this method decides which criteria apply or how they
    ''' combine, because every argument is forwarded unchanged.
    ''' </summary>
    Public Overloads Function SearchProvider(ByVal criProviderID As Nullable(Of Int32), ByVal criProviderName As String, ByVal criPayeeName As String, ByVal criProviderAPID As String, ByVal criTaxID As String, ByVal criLicenseNumber As String, ByVal criPhoneNumber As String, ByVal criCellPhoneNumber As String, ByVal criEmail As String, ByVal criAddress1 As String, ByVal criCity As String, ByVal criState As String, ByVal criZipCode As String, ByVal criDenied As Nullable(Of Byte), ByVal criSearchString As String, ByVal criSearchByProviderID As Nullable(Of Boolean), ByVal criSearchByProviderName As Nullable(Of Boolean), ByVal criSearchByPayeeName As Nullable(Of Boolean), ByVal criSearchByProviderAPID As Nullable(Of Boolean), ByVal criSearchByTaxID As Nullable(Of Boolean), ByVal criSearchByAltID As Nullable(Of Boolean), ByVal criSearchBySecondaryID As Nullable(Of Boolean), ByVal criSearchByLicenseNumber As Nullable(Of Boolean), ByVal criSearchByPhoneNumber As Nullable(Of Boolean), ByVal criSearchByAddress As Nullable(Of Boolean), ByVal criSearchByCity As Nullable(Of Boolean), ByVal criSearchByState As Nullable(Of Boolean), ByVal criSearchByZipCode As Nullable(Of Boolean), ByVal criSearchByEmail As Nullable(Of Boolean), ByVal criSearchByCellPhone As Nullable(Of Boolean), ByVal criLimitByUser As Nullable(Of Boolean), ByVal criUserID As Nullable(Of Integer)) As ObjectResult(Of SearchProviderResult)
        Dim criProviderIDParameter As ObjectParameter
        ' HasValue separates a supplied ID from an absent one. For example, criProviderID = 42 is
        ' boxed as an Int32 holding 42, while Nothing takes the typed-null branch below.
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            ' The ObjectParameter(name, value) constructor infers the parameter type from the
            ' value and cannot accept Nothing. The (name, Type) constructor is therefore used to
            ' declare an Int32 parameter with no value, which reaches the store as a null. Both
            ' branches produce the same name and type, so the import sees a consistent parameter
            ' either way.
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Int32))
        End If
        Dim criProviderNameParameter As ObjectParameter
        ' Strings are tested only for Nothing, not for emptiness. An empty string "" takes this
        ' branch and is sent as an empty value, not as null. Only a true Nothing produces the
        ' typed-null String parameter below.
        If criProviderName IsNot Nothing Then
            criProviderNameParameter = New ObjectParameter("criProviderName", criProviderName)
        Else
            criProviderNameParameter = New ObjectParameter("criProviderName", GetType(String))
        End If
        Dim criPayeeNameParameter As ObjectParameter
        If criPayeeName IsNot Nothing Then
            criPayeeNameParameter = New ObjectParameter("criPayeeName", criPayeeName)
        Else
            criPayeeNameParameter = New ObjectParameter("criPayeeName", GetType(String))
        End If
        Dim criProviderAPIDParameter As ObjectParameter
        ' The same Nothing-only test applies to every string criterion in this method. Whitespace
        ' such as " " is forwarded as written, so callers that want "no filter" must pass Nothing
        ' rather than blank text.
        If criProviderAPID IsNot Nothing Then
            criProviderAPIDParameter = New ObjectParameter("criProviderAPID", criProviderAPID)
        Else
            criProviderAPIDParameter = New ObjectParameter("criProviderAPID", GetType(String))
        End If
        Dim criTaxIDParameter As ObjectParameter
        If criTaxID IsNot Nothing Then
            criTaxIDParameter = New ObjectParameter("criTaxID", criTaxID)
        Else
            criTaxIDParameter = New ObjectParameter("criTaxID", GetType(String))
        End If
        Dim criLicenseNumberParameter As ObjectParameter
        If criLicenseNumber IsNot Nothing Then
            criLicenseNumberParameter = New ObjectParameter("criLicenseNumber", criLicenseNumber)
        Else
            criLicenseNumberParameter = New ObjectParameter("criLicenseNumber", GetType(String))
        End If
        Dim criPhoneNumberParameter As ObjectParameter
        If criPhoneNumber IsNot Nothing Then
            criPhoneNumberParameter = New ObjectParameter("criPhoneNumber", criPhoneNumber)
        Else
            criPhoneNumberParameter = New ObjectParameter("criPhoneNumber", GetType(String))
        End If
        Dim criCellPhoneNumberParameter As ObjectParameter
        If criCellPhoneNumber IsNot Nothing Then
            criCellPhoneNumberParameter = New ObjectParameter("criCellPhoneNumber", criCellPhoneNumber)
        Else
            criCellPhoneNumberParameter = New ObjectParameter("criCellPhoneNumber", GetType(String))
        End If
        Dim criEmailParameter As ObjectParameter
        If criEmail IsNot Nothing Then
            criEmailParameter = New ObjectParameter("criEmail", criEmail)
        Else
            criEmailParameter = New ObjectParameter("criEmail", GetType(String))
        End If
        Dim criAddress1Parameter As ObjectParameter
        If criAddress1 IsNot Nothing Then
            criAddress1Parameter = New ObjectParameter("criAddress1", criAddress1)
        Else
            criAddress1Parameter = New ObjectParameter("criAddress1", GetType(String))
        End If
        Dim criCityParameter As ObjectParameter
        If criCity IsNot Nothing Then
            criCityParameter = New ObjectParameter("criCity", criCity)
        Else
            criCityParameter = New ObjectParameter("criCity", GetType(String))
        End If
        Dim criStateParameter As ObjectParameter
        If criState IsNot Nothing Then
            criStateParameter = New ObjectParameter("criState", criState)
        Else
            criStateParameter = New ObjectParameter("criState", GetType(String))
        End If
        Dim criZipCodeParameter As ObjectParameter
        If criZipCode IsNot Nothing Then
            criZipCodeParameter = New ObjectParameter("criZipCode", criZipCode)
        Else
            criZipCodeParameter = New ObjectParameter("criZipCode", GetType(String))
        End If
        Dim criDeniedParameter As ObjectParameter
        ' criDenied is a Nullable(Of Byte), so a supplied value is boxed as its underlying Byte
        ' and the inferred parameter type is Byte. A value such as 1 or 2 is sent unchanged,
        ' because no range is enforced here. The null branch declares Byte too, so both branches
        ' keep the same type.
        If criDenied.HasValue Then
            criDeniedParameter = New ObjectParameter("criDenied", criDenied)
        Else
            criDeniedParameter = New ObjectParameter("criDenied", GetType(Byte))
        End If
        Dim criSearchStringParameter As ObjectParameter
        ' The free-text search string follows the string rule. Nothing becomes a typed null, and
        ' any other text, including "", is passed verbatim with no trimming, escaping or wildcard
        ' handling done in this code.
        If criSearchString IsNot Nothing Then
            criSearchStringParameter = New ObjectParameter("criSearchString", criSearchString)
        Else
            criSearchStringParameter = New ObjectParameter("criSearchString", GetType(String))
        End If
        Dim criSearchByProviderIDParameter As ObjectParameter
        ' Each criSearchBy flag is a three-state Nullable(Of Boolean). True, False and Nothing
        ' each reach the store distinctly, because Nothing becomes a typed Boolean null here and
        ' is not coerced to False.
        If criSearchByProviderID.HasValue Then
            criSearchByProviderIDParameter = New ObjectParameter("criSearchByProviderID", criSearchByProviderID)
        Else
            criSearchByProviderIDParameter = New ObjectParameter("criSearchByProviderID", GetType(Boolean))
        End If
        Dim criSearchByProviderNameParameter As ObjectParameter
        If criSearchByProviderName.HasValue Then
            criSearchByProviderNameParameter = New ObjectParameter("criSearchByProviderName", criSearchByProviderName)
        Else
            criSearchByProviderNameParameter = New ObjectParameter("criSearchByProviderName", GetType(Boolean))
        End If
        Dim criSearchByPayeeNameParameter As ObjectParameter
        If criSearchByPayeeName.HasValue Then
            criSearchByPayeeNameParameter = New ObjectParameter("criSearchByPayeeName", criSearchByPayeeName)
        Else
            criSearchByPayeeNameParameter = New ObjectParameter("criSearchByPayeeName", GetType(Boolean))
        End If
        Dim criSearchByProviderAPIDParameter As ObjectParameter
        If criSearchByProviderAPID.HasValue Then
            criSearchByProviderAPIDParameter = New ObjectParameter("criSearchByProviderAPID", criSearchByProviderAPID)
        Else
            criSearchByProviderAPIDParameter = New ObjectParameter("criSearchByProviderAPID", GetType(Boolean))
        End If
        Dim criSearchByTaxIDParameter As ObjectParameter
        If criSearchByTaxID.HasValue Then
            criSearchByTaxIDParameter = New ObjectParameter("criSearchByTaxID", criSearchByTaxID)
        Else
            criSearchByTaxIDParameter = New ObjectParameter("criSearchByTaxID", GetType(Boolean))
        End If
        Dim criSearchByAltIDParameter As ObjectParameter
        ' The alternate-ID and secondary-ID switches follow the same three-state Boolean handling
        ' as the other criSearchBy flags.
        If criSearchByAltID.HasValue Then
            criSearchByAltIDParameter = New ObjectParameter("criSearchByAltID", criSearchByAltID)
        Else
            criSearchByAltIDParameter = New ObjectParameter("criSearchByAltID", GetType(Boolean))
        End If
        Dim criSearchBySecondaryIDParameter As ObjectParameter
        If criSearchBySecondaryID.HasValue Then
            criSearchBySecondaryIDParameter = New ObjectParameter("criSearchBySecondaryID", criSearchBySecondaryID)
        Else
            criSearchBySecondaryIDParameter = New ObjectParameter("criSearchBySecondaryID", GetType(Boolean))
        End If
        Dim criSearchByLicenseNumberParameter As ObjectParameter
        If criSearchByLicenseNumber.HasValue Then
            criSearchByLicenseNumberParameter = New ObjectParameter("criSearchByLicenseNumber", criSearchByLicenseNumber)
        Else
            criSearchByLicenseNumberParameter = New ObjectParameter("criSearchByLicenseNumber", GetType(Boolean))
        End If
        Dim criSearchByPhoneNumberParameter As ObjectParameter
        If criSearchByPhoneNumber.HasValue Then
            criSearchByPhoneNumberParameter = New ObjectParameter("criSearchByPhoneNumber", criSearchByPhoneNumber)
        Else
            criSearchByPhoneNumberParameter = New ObjectParameter("criSearchByPhoneNumber", GetType(Boolean))
        End If
        Dim criSearchByAddressParameter As ObjectParameter
        If criSearchByAddress.HasValue Then
            criSearchByAddressParameter = New ObjectParameter("criSearchByAddress", criSearchByAddress)
        Else
            criSearchByAddressParameter = New ObjectParameter("criSearchByAddress", GetType(Boolean))
        End If
        Dim criSearchByCityParameter As ObjectParameter
        If criSearchByCity.HasValue Then
            criSearchByCityParameter = New ObjectParameter("criSearchByCity", criSearchByCity)
        Else
            criSearchByCityParameter = New ObjectParameter("criSearchByCity", GetType(Boolean))
        End If
        Dim criSearchByStateParameter As ObjectParameter
        If criSearchByState.HasValue Then
            criSearchByStateParameter = New ObjectParameter("criSearchByState", criSearchByState)
        Else
            criSearchByStateParameter = New ObjectParameter("criSearchByState", GetType(Boolean))
        End If
        Dim criSearchByZipCodeParameter As ObjectParameter
        If criSearchByZipCode.HasValue Then
            criSearchByZipCodeParameter = New ObjectParameter("criSearchByZipCode", criSearchByZipCode)
        Else
            criSearchByZipCodeParameter = New ObjectParameter("criSearchByZipCode", GetType(Boolean))
        End If
        Dim criSearchByEmailParameter As ObjectParameter
        If criSearchByEmail.HasValue Then
            criSearchByEmailParameter = New ObjectParameter("criSearchByEmail", criSearchByEmail)
        Else
            criSearchByEmailParameter = New ObjectParameter("criSearchByEmail", GetType(Boolean))
        End If
        Dim criSearchByCellPhoneParameter As ObjectParameter
        If criSearchByCellPhone.HasValue Then
            criSearchByCellPhoneParameter = New ObjectParameter("criSearchByCellPhone", criSearchByCellPhone)
        Else
            criSearchByCellPhoneParameter = New ObjectParameter("criSearchByCellPhone", GetType(Boolean))
        End If
        Dim criLimitByUserParameter As ObjectParameter
        ' criLimitByUser and criUserID are converted independently. Nothing here requires a user
        ' ID when the flag is True, or the reverse, so that pairing is left to the store function.
        If criLimitByUser.HasValue Then
            criLimitByUserParameter = New ObjectParameter("criLimitByUser", criLimitByUser)
        Else
            criLimitByUserParameter = New ObjectParameter("criLimitByUser", GetType(Boolean))
        End If
        Dim criUserIDParameter As ObjectParameter
        ' criUserID is declared as Integer, which is the same type as Int32 in Visual Basic. The
        ' typed-null branch therefore declares Int32 to match the value branch.
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Int32))
        End If
        ' Runs the import named "SearchProvider" in this context's default container with all 32
        ' parameters. ExecuteFunction executes the command at this call, and the returned
        ' ObjectResult streams rows that can be enumerated only once. Callers that need the rows
        ' twice must copy them first, for example with ToList. If the name string does not match a
        ' function import in the model, the call fails.
        Return MyBase.ExecuteFunction(Of SearchProviderResult)("SearchProvider", criProviderIDParameter, criProviderNameParameter, criPayeeNameParameter, criProviderAPIDParameter, criTaxIDParameter, criLicenseNumberParameter, criPhoneNumberParameter, criCellPhoneNumberParameter, criEmailParameter, criAddress1Parameter, criCityParameter, criStateParameter, criZipCodeParameter, criDeniedParameter, criSearchStringParameter, criSearchByProviderIDParameter, criSearchByProviderNameParameter, criSearchByPayeeNameParameter, criSearchByProviderAPIDParameter, criSearchByTaxIDParameter, criSearchByAltIDParameter, criSearchBySecondaryIDParameter, criSearchByLicenseNumberParameter, criSearchByPhoneNumberParameter, criSearchByAddressParameter, criSearchByCityParameter, criSearchByStateParameter, criSearchByZipCodeParameter, criSearchByEmailParameter, criSearchByCellPhoneParameter, criLimitByUserParameter, criUserIDParameter)
    End Function

    ''' <summary>
    ''' Wraps the CashReceiptEntry_InvoiceDetail import with four optional criteria, the invoice ID,
    ''' reference number, program ID and provider ID. The result element type has the same name as
    ''' this method. Any combination of the four may be Nothing, and each then becomes a typed null
    ''' instead of being left out.
    ''' </summary>
    Public Overloads Function CashReceiptEntry_InvoiceDetail(ByVal criInvoiceID As Nullable(Of Int32), ByVal criReferenceNumber As String, ByVal criProgramID As Nullable(Of Int32), ByVal criProviderID As Nullable(Of Int32)) As ObjectResult(Of CashReceiptEntry_InvoiceDetail)
        Dim criInvoiceIDParameter As ObjectParameter
        ' The nullable Int32 handling is the same as in SearchProvider. A supplied invoice ID such
        ' as 1007 is sent as Int32 1007, and Nothing becomes an Int32 null.
        If criInvoiceID.HasValue Then
            criInvoiceIDParameter = New ObjectParameter("criInvoiceID", criInvoiceID)
        Else
            criInvoiceIDParameter = New ObjectParameter("criInvoiceID", GetType(Int32))
        End If
        Dim criReferenceNumberParameter As ObjectParameter
        ' The reference number is a string, so only Nothing yields a null parameter. An empty
        ' reference "" is sent as an empty value.
        If criReferenceNumber IsNot Nothing Then
            criReferenceNumberParameter = New ObjectParameter("criReferenceNumber", criReferenceNumber)
        Else
            criReferenceNumberParameter = New ObjectParameter("criReferenceNumber", GetType(String))
        End If
        Dim criProgramIDParameter As ObjectParameter
        If criProgramID.HasValue Then
            criProgramIDParameter = New ObjectParameter("criProgramID", criProgramID)
        Else
            criProgramIDParameter = New ObjectParameter("criProgramID", GetType(Int32))
        End If
        Dim criProviderIDParameter As ObjectParameter
        ' criProviderID uses the same parameter name as in SearchProvider. Each wrapper builds its
        ' own ObjectParameter instances, so parameters are never shared between calls.
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Int32))
        End If
        ' Executes the import immediately with exactly these four parameters and returns a
        ' single-pass ObjectResult of CashReceiptEntry_InvoiceDetail rows.
        Return MyBase.ExecuteFunction(Of CashReceiptEntry_InvoiceDetail)("CashReceiptEntry_InvoiceDetail", criInvoiceIDParameter, criReferenceNumberParameter, criProgramIDParameter, criProviderIDParameter)
    End Function

    ''' <summary>
    ''' Converts 35 optional criteria into ObjectParameters and runs the
    ''' ProviderPaymentHistorySummary import, producing ProviderPaymentHistorySummaryItem rows. The
    ''' arguments include From/To pairs for batch IDs, control numbers, voucher IDs, service dates,
    ''' voucher dates and check numbers, together with single-value IDs, Byte flags, a sort selector
    ''' and paging values. Every pair and flag is forwarded as given, so bound order, the meaning of
    ''' the flag values and the paging arithmetic are all left to the store function.
    ''' </summary>
    Public Overloads Function ProviderPaymentHistorySummary(ByVal criDivisionID As Nullable(Of Int32), ByVal criBatchIDFrom As Nullable(Of Int32), ByVal criBatchIDTo As Nullable(Of Int32), ByVal criControlNumberFrom As String, ByVal criControlNumberTo As String, ByVal criVoucherIDFrom As Nullable(Of Int32), ByVal criVoucherIDTo As Nullable(Of Int32), ByVal criFamilyID As Nullable(Of Int32), ByVal criChildID As Nullable(Of Int32), ByVal criProgramID As Nullable(Of Int32), ByVal criScheduleID As Nullable(Of Int32), ByVal criProviderID As Nullable(Of Int32), ByVal criProviderAPID As String, ByVal criProviderCategory As Nullable(Of Int32), ByVal criMethodOfPayment As Nullable(Of Byte), ByVal criSpecialistID As Nullable(Of Int32), ByVal criServiceDateFrom As Nullable(Of DateTime), ByVal criServiceDateTo As Nullable(Of DateTime), ByVal crivoucherDateFrom As Nullable(Of DateTime), ByVal crivoucherDateTo As Nullable(Of DateTime), ByVal criVoid As Nullable(Of Byte), ByVal criExport As Nullable(Of Byte), ByVal criDirectDepositExport As Nullable(Of Byte), ByVal criUserID As Nullable(Of Int32), ByVal criPayFamily As Nullable(Of Byte), ByVal criFixedPayments As Nullable(Of Byte), ByVal criBankAccountID As Nullable(Of Int32), ByVal criCheckNumberFrom As Nullable(Of Int32), ByVal criCheckNumberTo As Nullable(Of Int32), ByVal criPrintedCheck As Nullable(Of Byte), ByVal criWarrantNumber As String, ByVal criDataSource As Nullable(Of Byte), ByVal criSortBy As Nullable(Of Int32), ByVal criPageNumber As Nullable(Of Int32), ByVal criRecordsPerPage As Nullable(Of Int32)) As ObjectResult(Of ProviderPaymentHistorySummaryItem)
        Dim criDivisionIDParameter As ObjectParameter
        If criDivisionID.HasValue Then
            criDivisionIDParameter = New ObjectParameter("criDivisionID", criDivisionID)
        Else
            criDivisionIDParameter = New ObjectParameter("criDivisionID", GetType(Int32))
        End If
        Dim criBatchIDFromParameter As ObjectParameter
        ' Each bound of a range is converted on its own. Either bound may be Nothing, and no check
        ' ensures From is at most To. A call with criBatchIDFrom = 10 and criBatchIDTo = 5 reaches
        ' the store as those two values.
        If criBatchIDFrom.HasValue Then
            criBatchIDFromParameter = New ObjectParameter("criBatchIDFrom", criBatchIDFrom)
        Else
            criBatchIDFromParameter = New ObjectParameter("criBatchIDFrom", GetType(Int32))
        End If
        Dim criBatchIDToParameter As ObjectParameter
        If criBatchIDTo.HasValue Then
            criBatchIDToParameter = New ObjectParameter("criBatchIDTo", criBatchIDTo)
        Else
            criBatchIDToParameter = New ObjectParameter("criBatchIDTo", GetType(Int32))
        End If
        Dim criControlNumberFromParameter As ObjectParameter
        ' The control-number bounds are strings, not numbers. They follow the Nothing-only rule,
        ' and "" is sent as an empty value rather than as an open bound.
        If criControlNumberFrom IsNot Nothing Then
            criControlNumberFromParameter = New ObjectParameter("criControlNumberFrom", criControlNumberFrom)
        Else
            criControlNumberFromParameter = New ObjectParameter("criControlNumberFrom", GetType(String))
        End If
        Dim criControlNumberToParameter As ObjectParameter
        If criControlNumberTo IsNot Nothing Then
            criControlNumberToParameter = New ObjectParameter("criControlNumberTo", criControlNumberTo)
        Else
            criControlNumberToParameter = New ObjectParameter("criControlNumberTo", GetType(String))
        End If
        Dim criVoucherIDFromParameter As ObjectParameter
        If criVoucherIDFrom.HasValue Then
            criVoucherIDFromParameter = New ObjectParameter("criVoucherIDFrom", criVoucherIDFrom)
        Else
            criVoucherIDFromParameter = New ObjectParameter("criVoucherIDFrom", GetType(Int32))
        End If
        Dim criVoucherIDToParameter As ObjectParameter
        If criVoucherIDTo.HasValue Then
            criVoucherIDToParameter = New ObjectParameter("criVoucherIDTo", criVoucherIDTo)
        Else
            criVoucherIDToParameter = New ObjectParameter("criVoucherIDTo", GetType(Int32))
        End If
        Dim criFamilyIDParameter As ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New ObjectParameter("criFamilyID", GetType(Int32))
        End If
        Dim criChildIDParameter As ObjectParameter
        If criChildID.HasValue Then
            criChildIDParameter = New ObjectParameter("criChildID", criChildID)
        Else
            criChildIDParameter = New ObjectParameter("criChildID", GetType(Int32))
        End If
        Dim criProgramIDParameter As ObjectParameter
        If criProgramID.HasValue Then
            criProgramIDParameter = New ObjectParameter("criProgramID", criProgramID)
        Else
            criProgramIDParameter = New ObjectParameter("criProgramID", GetType(Int32))
        End If
        Dim criScheduleIDParameter As ObjectParameter
        If criScheduleID.HasValue Then
            criScheduleIDParameter = New ObjectParameter("criScheduleID", criScheduleID)
        Else
            criScheduleIDParameter = New ObjectParameter("criScheduleID", GetType(Int32))
        End If
        Dim criProviderIDParameter As ObjectParameter
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Int32))
        End If
        Dim criProviderAPIDParameter As ObjectParameter
        ' criProviderAPID is a string criterion here, while criProviderID is a separate Int32.
        ' Both can be supplied, both can be Nothing, or either can be Nothing independently.
        If criProviderAPID IsNot Nothing Then
            criProviderAPIDParameter = New ObjectParameter("criProviderAPID", criProviderAPID)
        Else
            criProviderAPIDParameter = New ObjectParameter("criProviderAPID", GetType(String))
        End If
        Dim criProviderCategoryParameter As ObjectParameter
        If criProviderCategory.HasValue Then
            criProviderCategoryParameter = New ObjectParameter("criProviderCategory", criProviderCategory)
        Else
            criProviderCategoryParameter = New ObjectParameter("criProviderCategory", GetType(Int32))
        End If
        Dim criMethodOfPaymentParameter As ObjectParameter
        ' Method of payment is a Byte code, forwarded unchanged. A typed Byte null stands for "not
        ' given".
        If criMethodOfPayment.HasValue Then
            criMethodOfPaymentParameter = New ObjectParameter("criMethodOfPayment", criMethodOfPayment)
        Else
            criMethodOfPaymentParameter = New ObjectParameter("criMethodOfPayment", GetType(Byte))
        End If
        Dim criSpecialistIDParameter As ObjectParameter
        If criSpecialistID.HasValue Then
            criSpecialistIDParameter = New ObjectParameter("criSpecialistID", criSpecialistID)
        Else
            criSpecialistIDParameter = New ObjectParameter("criSpecialistID", GetType(Int32))
        End If
        Dim criServiceDateFromParameter As ObjectParameter
        ' DateTime bounds are sent with their time-of-day part intact, because nothing here
        ' truncates them to a date. Any time component on criServiceDateTo therefore reaches the
        ' store as supplied.
        If criServiceDateFrom.HasValue Then
            criServiceDateFromParameter = New ObjectParameter("criServiceDateFrom", criServiceDateFrom)
        Else
            criServiceDateFromParameter = New ObjectParameter("criServiceDateFrom", GetType(DateTime))
        End If
        Dim criServiceDateToParameter As ObjectParameter
        If criServiceDateTo.HasValue Then
            criServiceDateToParameter = New ObjectParameter("criServiceDateTo", criServiceDateTo)
        Else
            criServiceDateToParameter = New ObjectParameter("criServiceDateTo", GetType(DateTime))
        End If
        Dim crivoucherDateFromParameter As ObjectParameter
        ' The parameter name string is written exactly as the argument name, with a lowercase "v",
        ' and this string is what identifies the parameter to the function import. Changing its
        ' spelling here without changing the model's parameter name breaks the call.
        If crivoucherDateFrom.HasValue Then
            crivoucherDateFromParameter = New ObjectParameter("crivoucherDateFrom", crivoucherDateFrom)
        Else
            crivoucherDateFromParameter = New ObjectParameter("crivoucherDateFrom", GetType(DateTime))
        End If
        Dim crivoucherDateToParameter As ObjectParameter
        If crivoucherDateTo.HasValue Then
            crivoucherDateToParameter = New ObjectParameter("crivoucherDateTo", crivoucherDateTo)
        Else
            crivoucherDateToParameter = New ObjectParameter("crivoucherDateTo", GetType(DateTime))
        End If
        Dim criVoidParameter As ObjectParameter
        ' criVoid, criExport, criDirectDepositExport, criPayFamily, criFixedPayments and
        ' criPrintedCheck are Byte values, not Booleans. Any Byte, such as 0, 1 or 2, passes
        ' through unchanged, and Nothing becomes a typed Byte null.
        If criVoid.HasValue Then
            criVoidParameter = New ObjectParameter("criVoid", criVoid)
        Else
            criVoidParameter = New ObjectParameter("criVoid", GetType(Byte))
        End If
        Dim criExportParameter As ObjectParameter
        If criExport.HasValue Then
            criExportParameter = New ObjectParameter("criExport", criExport)
        Else
            criExportParameter = New ObjectParameter("criExport", GetType(Byte))
        End If
        Dim criDirectDepositExportParameter As ObjectParameter
        If criDirectDepositExport.HasValue Then
            criDirectDepositExportParameter = New ObjectParameter("criDirectDepositExport", criDirectDepositExport)
        Else
            criDirectDepositExportParameter = New ObjectParameter("criDirectDepositExport", GetType(Byte))
        End If
        Dim criUserIDParameter As ObjectParameter
        ' As in SearchProvider, the user ID is forwarded as an ordinary Int32 criterion. No other
        ' argument in this method depends on it here.
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Int32))
        End If
        Dim criPayFamilyParameter As ObjectParameter
        If criPayFamily.HasValue Then
            criPayFamilyParameter = New ObjectParameter("criPayFamily", criPayFamily)
        Else
            criPayFamilyParameter = New ObjectParameter("criPayFamily", GetType(Byte))
        End If
        Dim criFixedPaymentsParameter As ObjectParameter
        If criFixedPayments.HasValue Then
            criFixedPaymentsParameter = New ObjectParameter("criFixedPayments", criFixedPayments)
        Else
            criFixedPaymentsParameter = New ObjectParameter("criFixedPayments", GetType(Byte))
        End If
        Dim criBankAccountIDParameter As ObjectParameter
        If criBankAccountID.HasValue Then
            criBankAccountIDParameter = New ObjectParameter("criBankAccountID", criBankAccountID)
        Else
            criBankAccountIDParameter = New ObjectParameter("criBankAccountID", GetType(Int32))
        End If
        Dim criCheckNumberFromParameter As ObjectParameter
        ' The check-number bounds follow the same unchecked From/To handling as the batch and
        ' voucher ranges.
        If criCheckNumberFrom.HasValue Then
            criCheckNumberFromParameter = New ObjectParameter("criCheckNumberFrom", criCheckNumberFrom)
        Else
            criCheckNumberFromParameter = New ObjectParameter("criCheckNumberFrom", GetType(Int32))
        End If
        Dim criCheckNumberToParameter As ObjectParameter
        If criCheckNumberTo.HasValue Then
            criCheckNumberToParameter = New ObjectParameter("criCheckNumberTo", criCheckNumberTo)
        Else
            criCheckNumberToParameter = New ObjectParameter("criCheckNumberTo", GetType(Int32))
        End If
        Dim criPrintedCheckParameter As ObjectParameter
        If criPrintedCheck.HasValue Then
            criPrintedCheckParameter = New ObjectParameter("criPrintedCheck", criPrintedCheck)
        Else
            criPrintedCheckParameter = New ObjectParameter("criPrintedCheck", GetType(Byte))
        End If
        Dim criWarrantNumberParameter As ObjectParameter
        ' The warrant number is a single string criterion, not a range. Only Nothing becomes null.
        If criWarrantNumber IsNot Nothing Then
            criWarrantNumberParameter = New ObjectParameter("criWarrantNumber", criWarrantNumber)
        Else
            criWarrantNumberParameter = New ObjectParameter("criWarrantNumber", GetType(String))
        End If
        Dim criDataSourceParameter As ObjectParameter
        ' criDataSource is a Byte that this method shares, by the same name and type, with both
        ' list methods below. Callers can therefore pass one value to all three.
        If criDataSource.HasValue Then
            criDataSourceParameter = New ObjectParameter("criDataSource", criDataSource)
        Else
            criDataSourceParameter = New ObjectParameter("criDataSource", GetType(Byte))
        End If
        Dim criSortByParameter As ObjectParameter
        ' The sort selector is an Int32 code forwarded unchanged. Its meaning, and what happens
        ' for an unknown value, is decided by the store function.
        If criSortBy.HasValue Then
            criSortByParameter = New ObjectParameter("criSortBy", criSortBy)
        Else
            criSortByParameter = New ObjectParameter("criSortBy", GetType(Int32))
        End If
        Dim criPageNumberParameter As ObjectParameter
        ' The page number and page size are not range-checked. A call with criPageNumber = 0 and
        ' criRecordsPerPage = 0, or with negative values, reaches the store function as given.
        ' Leaving either as Nothing sends an Int32 null.
        If criPageNumber.HasValue Then
            criPageNumberParameter = New ObjectParameter("criPageNumber", criPageNumber)
        Else
            criPageNumberParameter = New ObjectParameter("criPageNumber", GetType(Int32))
        End If
        Dim criRecordsPerPageParameter As ObjectParameter
        If criRecordsPerPage.HasValue Then
            criRecordsPerPageParameter = New ObjectParameter("criRecordsPerPage", criRecordsPerPage)
        Else
            criRecordsPerPageParameter = New ObjectParameter("criRecordsPerPage", GetType(Int32))
        End If
        ' Runs the import with all 35 parameters at once and returns a single-pass ObjectResult of
        ' summary items. The command executes here, not when the result is first enumerated.
        Return MyBase.ExecuteFunction(Of ProviderPaymentHistorySummaryItem)("ProviderPaymentHistorySummary", criDivisionIDParameter, criBatchIDFromParameter, criBatchIDToParameter, criControlNumberFromParameter, criControlNumberToParameter, criVoucherIDFromParameter, criVoucherIDToParameter, criFamilyIDParameter, criChildIDParameter, criProgramIDParameter, criScheduleIDParameter, criProviderIDParameter, criProviderAPIDParameter, criProviderCategoryParameter, criMethodOfPaymentParameter, criSpecialistIDParameter, criServiceDateFromParameter, criServiceDateToParameter, crivoucherDateFromParameter, crivoucherDateToParameter, criVoidParameter, criExportParameter, criDirectDepositExportParameter, criUserIDParameter, criPayFamilyParameter, criFixedPaymentsParameter, criBankAccountIDParameter, criCheckNumberFromParameter, criCheckNumberToParameter, criPrintedCheckParameter, criWarrantNumberParameter, criDataSourceParameter, criSortByParameter, criPageNumberParameter, criRecordsPerPageParameter)
    End Function

    ''' <summary>
    ''' Runs the ProviderPaymentHistory_BatchIDList import with criDataSource as its only criterion
    ''' and returns ProviderPaymentHistory_BatchID rows. When the argument is Nothing, a typed Byte
    ''' null is still passed instead of the parameter being left out.
    ''' </summary>
    Public Overloads Function ProviderPaymentHistory_BatchIDList(ByVal criDataSource As Nullable(Of Byte)) As ObjectResult(Of ProviderPaymentHistory_BatchID)
        Dim criDataSourceParameter As ObjectParameter
        If criDataSource.HasValue Then
            criDataSourceParameter = New ObjectParameter("criDataSource", criDataSource)
        Else
            criDataSourceParameter = New ObjectParameter("criDataSource", GetType(Byte))
        End If
        ' The result is a single-pass reader bound to this context, so it must be enumerated while
        ' the context is still alive.
        Return MyBase.ExecuteFunction(Of ProviderPaymentHistory_BatchID)("ProviderPaymentHistory_BatchIDList", criDataSourceParameter)
    End Function

    ''' <summary>
    ''' Runs the ProviderPaymentHistory_VoucherIDList import with a batch ID range and a data
    ''' source, using the same parameter names and types as the matching arguments of
    ''' ProviderPaymentHistorySummary. Each bound may be Nothing independently, and their order is
    ''' not checked.
    ''' </summary>
    Public Overloads Function ProviderPaymentHistory_VoucherIDList(ByVal criBatchIDFrom As Nullable(Of Int32), ByVal criBatchIDTo As Nullable(Of Int32), ByVal criDataSource As Nullable(Of Byte)) As ObjectResult(Of ProviderPaymentHistory_VoucherID)
        Dim criBatchIDFromParameter As ObjectParameter
        If criBatchIDFrom.HasValue Then
            criBatchIDFromParameter = New ObjectParameter("criBatchIDFrom", criBatchIDFrom)
        Else
            criBatchIDFromParameter = New ObjectParameter("criBatchIDFrom", GetType(Int32))
        End If
        Dim criBatchIDToParameter As ObjectParameter
        If criBatchIDTo.HasValue Then
            criBatchIDToParameter = New ObjectParameter("criBatchIDTo", criBatchIDTo)
        Else
            criBatchIDToParameter = New ObjectParameter("criBatchIDTo", GetType(Int32))
        End If
        Dim criDataSourceParameter As ObjectParameter
        If criDataSource.HasValue Then
            criDataSourceParameter = New ObjectParameter("criDataSource", criDataSource)
        Else
            criDataSourceParameter = New ObjectParameter("criDataSource", GetType(Byte))
        End If
        ' Executes the voucher ID list import immediately with these three parameters. The
        ' ObjectResult it returns can be enumerated only once.
        Return MyBase.ExecuteFunction(Of ProviderPaymentHistory_VoucherID)("ProviderPaymentHistory_VoucherIDList", criBatchIDFromParameter, criBatchIDToParameter, criDataSourceParameter)
    End Function

End Class

Partial Public Class CAREEntities
    Inherits Global.System.Data.Entity.Core.Objects.ObjectContext

    Public Function CheckDuplicate(ByVal criDivisionID As Nullable(Of Integer), ByVal criBatchIDFrom As Nullable(Of Integer), ByVal criBatchIDTo As Nullable(Of Integer), ByVal criControlNumberFrom As String, ByVal criControlNumberTo As String, ByVal criVoucherIDFrom As Nullable(Of Integer), ByVal criVoucherIDTo As Nullable(Of Integer), ByVal criFamilyID As Nullable(Of Integer), ByVal criChildID As Nullable(Of Integer), ByVal criProgramID As Nullable(Of Integer), ByVal criScheduleID As Nullable(Of Integer), ByVal criProviderID As Nullable(Of Integer), ByVal criProviderAPID As String, ByVal criProviderCategory As Nullable(Of Integer), ByVal criMethodOfPayment As Nullable(Of Byte), ByVal criSpecialistID As Nullable(Of Integer), ByVal criServiceDateFrom As Nullable(Of Date), ByVal criServiceDateTo As Nullable(Of Date), ByVal crivoucherDateFrom As Nullable(Of Date), ByVal crivoucherDateTo As Nullable(Of Date), ByVal criVoid As Nullable(Of Byte), ByVal criExport As Nullable(Of Byte), ByVal criDirectDepositExport As Nullable(Of Byte), ByVal criUserID As Nullable(Of Integer), ByVal criPayFamily As Nullable(Of Byte), ByVal criFixedPayments As Nullable(Of Byte), ByVal criBankAccountID As Nullable(Of Integer), ByVal criCheckNumberFrom As Nullable(Of Integer), ByVal criCheckNumberTo As Nullable(Of Integer), ByVal criPrintedCheck As Nullable(Of Byte), ByVal criWarrantNumber As String, ByVal criDataSource As Nullable(Of Byte), ByVal criRptBankAccountID As Nullable(Of Integer), ByVal criRptCheckNumberStart As Nullable(Of Integer), ByVal criRptCheckDate As Nullable(Of Date), ByVal criRptPreviouslyPrinted As Nullable(Of Boolean), ByVal criProviderAddress As Nullable(Of Byte), ByVal criDuplicateRun As Nullable(Of Boolean)) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of Global.System.Nullable(Of Integer))
        Dim criDivisionIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criDivisionID.HasValue Then
            criDivisionIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criDivisionID", criDivisionID)
        Else
            criDivisionIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criDivisionID", GetType(Integer))
        End If
        Dim criBatchIDFromParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criBatchIDFrom.HasValue Then
            criBatchIDFromParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criBatchIDFrom", criBatchIDFrom)
        Else
            criBatchIDFromParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criBatchIDFrom", GetType(Integer))
        End If
        Dim criBatchIDToParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criBatchIDTo.HasValue Then
            criBatchIDToParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criBatchIDTo", criBatchIDTo)
        Else
            criBatchIDToParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criBatchIDTo", GetType(Integer))
        End If
        Dim criControlNumberFromParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criControlNumberFrom IsNot Nothing Then
            criControlNumberFromParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criControlNumberFrom", criControlNumberFrom)
        Else
            criControlNumberFromParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criControlNumberFrom", GetType(String))
        End If
        Dim criControlNumberToParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criControlNumberTo IsNot Nothing Then
            criControlNumberToParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criControlNumberTo", criControlNumberTo)
        Else
            criControlNumberToParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criControlNumberTo", GetType(String))
        End If
        Dim criVoucherIDFromParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criVoucherIDFrom.HasValue Then
            criVoucherIDFromParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criVoucherIDFrom", criVoucherIDFrom)
        Else
            criVoucherIDFromParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criVoucherIDFrom", GetType(Integer))
        End If
        Dim criVoucherIDToParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criVoucherIDTo.HasValue Then
            criVoucherIDToParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criVoucherIDTo", criVoucherIDTo)
        Else
            criVoucherIDToParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criVoucherIDTo", GetType(Integer))
        End If
        Dim criFamilyIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyID", GetType(Integer))
        End If
        Dim criChildIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criChildID.HasValue Then
            criChildIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criChildID", criChildID)
        Else
            criChildIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criChildID", GetType(Integer))
        End If
        Dim criProgramIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criProgramID.HasValue Then
            criProgramIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProgramID", criProgramID)
        Else
            criProgramIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProgramID", GetType(Integer))
        End If
        Dim criScheduleIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criScheduleID.HasValue Then
            criScheduleIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criScheduleID", criScheduleID)
        Else
            criScheduleIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criScheduleID", GetType(Integer))
        End If
        Dim criProviderIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criProviderID.HasValue Then
            criProviderIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProviderID", criProviderID)
        Else
            criProviderIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProviderID", GetType(Integer))
        End If
        Dim criProviderAPIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criProviderAPID IsNot Nothing Then
            criProviderAPIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProviderAPID", criProviderAPID)
        Else
            criProviderAPIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProviderAPID", GetType(String))
        End If
        Dim criProviderCategoryParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criProviderCategory.HasValue Then
            criProviderCategoryParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProviderCategory", criProviderCategory)
        Else
            criProviderCategoryParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProviderCategory", GetType(Integer))
        End If
        Dim criMethodOfPaymentParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criMethodOfPayment.HasValue Then
            criMethodOfPaymentParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criMethodOfPayment", criMethodOfPayment)
        Else
            criMethodOfPaymentParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criMethodOfPayment", GetType(Byte))
        End If
        Dim criSpecialistIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criSpecialistID.HasValue Then
            criSpecialistIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSpecialistID", criSpecialistID)
        Else
            criSpecialistIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSpecialistID", GetType(Integer))
        End If
        Dim criServiceDateFromParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criServiceDateFrom.HasValue Then
            criServiceDateFromParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criServiceDateFrom", criServiceDateFrom)
        Else
            criServiceDateFromParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criServiceDateFrom", GetType(Date))
        End If
        Dim criServiceDateToParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criServiceDateTo.HasValue Then
            criServiceDateToParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criServiceDateTo", criServiceDateTo)
        Else
            criServiceDateToParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criServiceDateTo", GetType(Date))
        End If
        Dim crivoucherDateFromParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If crivoucherDateFrom.HasValue Then
            crivoucherDateFromParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("crivoucherDateFrom", crivoucherDateFrom)
        Else
            crivoucherDateFromParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("crivoucherDateFrom", GetType(Date))
        End If
        Dim crivoucherDateToParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If crivoucherDateTo.HasValue Then
            crivoucherDateToParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("crivoucherDateTo", crivoucherDateTo)
        Else
            crivoucherDateToParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("crivoucherDateTo", GetType(Date))
        End If
        Dim criVoidParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criVoid.HasValue Then
            criVoidParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criVoid", criVoid)
        Else
            criVoidParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criVoid", GetType(Byte))
        End If
        Dim criExportParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criExport.HasValue Then
            criExportParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criExport", criExport)
        Else
            criExportParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criExport", GetType(Byte))
        End If
        Dim criDirectDepositExportParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criDirectDepositExport.HasValue Then
            criDirectDepositExportParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criDirectDepositExport", criDirectDepositExport)
        Else
            criDirectDepositExportParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criDirectDepositExport", GetType(Byte))
        End If
        Dim criUserIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", GetType(Integer))
        End If
        Dim criPayFamilyParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criPayFamily.HasValue Then
            criPayFamilyParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criPayFamily", criPayFamily)
        Else
            criPayFamilyParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criPayFamily", GetType(Byte))
        End If
        Dim criFixedPaymentsParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criFixedPayments.HasValue Then
            criFixedPaymentsParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFixedPayments", criFixedPayments)
        Else
            criFixedPaymentsParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFixedPayments", GetType(Byte))
        End If
        Dim criBankAccountIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criBankAccountID.HasValue Then
            criBankAccountIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criBankAccountID", criBankAccountID)
        Else
            criBankAccountIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criBankAccountID", GetType(Integer))
        End If
        Dim criCheckNumberFromParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criCheckNumberFrom.HasValue Then
            criCheckNumberFromParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criCheckNumberFrom", criCheckNumberFrom)
        Else
            criCheckNumberFromParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criCheckNumberFrom", GetType(Integer))
        End If
        Dim criCheckNumberToParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criCheckNumberTo.HasValue Then
            criCheckNumberToParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criCheckNumberTo", criCheckNumberTo)
        Else
            criCheckNumberToParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criCheckNumberTo", GetType(Integer))
        End If
        Dim criPrintedCheckParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criPrintedCheck.HasValue Then
            criPrintedCheckParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criPrintedCheck", criPrintedCheck)
        Else
            criPrintedCheckParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criPrintedCheck", GetType(Byte))
        End If
        Dim criWarrantNumberParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criWarrantNumber IsNot Nothing Then
            criWarrantNumberParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criWarrantNumber", criWarrantNumber)
        Else
            criWarrantNumberParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criWarrantNumber", GetType(String))
        End If
        Dim criDataSourceParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criDataSource.HasValue Then
            criDataSourceParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criDataSource", criDataSource)
        Else
            criDataSourceParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criDataSource", GetType(Byte))
        End If
        Dim criRptBankAccountIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criRptBankAccountID.HasValue Then
            criRptBankAccountIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criRptBankAccountID", criRptBankAccountID)
        Else
            criRptBankAccountIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criRptBankAccountID", GetType(Integer))
        End If
        Dim criRptCheckNumberStartParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criRptCheckNumberStart.HasValue Then
            criRptCheckNumberStartParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criRptCheckNumberStart", criRptCheckNumberStart)
        Else
            criRptCheckNumberStartParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criRptCheckNumberStart", GetType(Integer))
        End If
        Dim criRptCheckDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criRptCheckDate.HasValue Then
            criRptCheckDateParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criRptCheckDate", criRptCheckDate)
        Else
            criRptCheckDateParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criRptCheckDate", GetType(Date))
        End If
        Dim criRptPreviouslyPrintedParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criRptPreviouslyPrinted.HasValue Then
            criRptPreviouslyPrintedParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criRptPreviouslyPrinted", criRptPreviouslyPrinted)
        Else
            criRptPreviouslyPrintedParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criRptPreviouslyPrinted", GetType(Boolean))
        End If
        Dim criProviderAddressParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criProviderAddress.HasValue Then
            criProviderAddressParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProviderAddress", criProviderAddress)
        Else
            criProviderAddressParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProviderAddress", GetType(Byte))
        End If
        Dim criDuplicateRunParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criDuplicateRun.HasValue Then
            criDuplicateRunParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criDuplicateRun", criDuplicateRun)
        Else
            criDuplicateRunParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criDuplicateRun", GetType(Boolean))
        End If

        Return MyBase.ExecuteFunction(Of Global.System.Nullable(Of Integer))("CheckDuplicate", criDivisionIDParameter, criBatchIDFromParameter, criBatchIDToParameter, criControlNumberFromParameter, criControlNumberToParameter, criVoucherIDFromParameter, criVoucherIDToParameter, criFamilyIDParameter, criChildIDParameter, criProgramIDParameter, criScheduleIDParameter, criProviderIDParameter, criProviderAPIDParameter, criProviderCategoryParameter, criMethodOfPaymentParameter, criSpecialistIDParameter, criServiceDateFromParameter, criServiceDateToParameter, crivoucherDateFromParameter, crivoucherDateToParameter, criVoidParameter, criExportParameter, criDirectDepositExportParameter, criUserIDParameter, criPayFamilyParameter, criFixedPaymentsParameter, criBankAccountIDParameter, criCheckNumberFromParameter, criCheckNumberToParameter, criPrintedCheckParameter, criWarrantNumberParameter, criDataSourceParameter, criRptBankAccountIDParameter, criRptCheckNumberStartParameter, criRptCheckDateParameter, criRptPreviouslyPrintedParameter, criProviderAddressParameter, criDuplicateRunParameter)
    End Function

    Public Function FamilyIncomeFeeHistory_Detail(ByVal criFamilyID As Nullable(Of Integer), ByVal criEffectiveDate As Nullable(Of Date), ByVal criIncomeFeeID As Nullable(Of Integer)) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of FamilyIncomeFeeHistoryItem)
        Dim criFamilyIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyID", GetType(Integer))
        End If
        Dim criEffectiveDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criEffectiveDate.HasValue Then
            criEffectiveDateParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criEffectiveDate", criEffectiveDate)
        Else
            criEffectiveDateParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criEffectiveDate", GetType(Date))
        End If
        Dim criIncomeFeeIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criIncomeFeeID.HasValue Then
            criIncomeFeeIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criIncomeFeeID", criIncomeFeeID)
        Else
            criIncomeFeeIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criIncomeFeeID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of FamilyIncomeFeeHistoryItem)("FamilyIncomeFeeHistory_Detail", criFamilyIDParameter, criEffectiveDateParameter, criIncomeFeeIDParameter)
    End Function

    Public Function CashReceiptProgram(ByVal criFamilyID As Nullable(Of Integer), ByVal criProgramFilter As String, ByVal criDisplayIDs As Nullable(Of Boolean)) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of CashReceiptProgramItem)
        Dim criFamilyIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyID", GetType(Integer))
        End If
        Dim criProgramFilterParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criProgramFilter IsNot Nothing Then
            criProgramFilterParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProgramFilter", criProgramFilter)
        Else
            criProgramFilterParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProgramFilter", GetType(String))
        End If
        Dim criDisplayIDsParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criDisplayIDs.HasValue Then
            criDisplayIDsParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criDisplayIDs", criDisplayIDs)
        Else
            criDisplayIDsParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criDisplayIDs", GetType(Boolean))
        End If

        Return MyBase.ExecuteFunction(Of CashReceiptProgramItem)("CashReceiptProgram", criFamilyIDParameter, criProgramFilterParameter, criDisplayIDsParameter)
    End Function

    Public Function CashReceiptEntry_InvoiceList(ByVal criFamilyID As Nullable(Of Integer), ByVal criReferenceNumber As String, ByVal criZeroBalance As Nullable(Of Boolean), ByVal criDebug As Nullable(Of Boolean)) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of CashReceiptEntry_InvoiceList)
        Dim criFamilyIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyID", GetType(Integer))
        End If
        Dim criReferenceNumberParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criReferenceNumber IsNot Nothing Then
            criReferenceNumberParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criReferenceNumber", criReferenceNumber)
        Else
            criReferenceNumberParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criReferenceNumber", GetType(String))
        End If
        Dim criZeroBalanceParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criZeroBalance.HasValue Then
            criZeroBalanceParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criZeroBalance", criZeroBalance)
        Else
            criZeroBalanceParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criZeroBalance", GetType(Boolean))
        End If
        Dim criDebugParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criDebug.HasValue Then
            criDebugParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criDebug", criDebug)
        Else
            criDebugParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criDebug", GetType(Boolean))
        End If

        Return MyBase.ExecuteFunction(Of CashReceiptEntry_InvoiceList)("CashReceiptEntry_InvoiceList", criFamilyIDParameter, criReferenceNumberParameter, criZeroBalanceParameter, criDebugParameter)
    End Function

    Public Function TransferComplianceSpecialist(ByVal criFamilyID As Nullable(Of Integer), ByVal criOldPrimarySpecialistID As Nullable(Of Integer), ByVal criNewPrimarySpecialistID As Nullable(Of Integer)) As Integer
        Dim criFamilyIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyID", GetType(Integer))
        End If
        Dim criOldPrimarySpecialistIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criOldPrimarySpecialistID.HasValue Then
            criOldPrimarySpecialistIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criOldPrimarySpecialistID", criOldPrimarySpecialistID)
        Else
            criOldPrimarySpecialistIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criOldPrimarySpecialistID", GetType(Integer))
        End If
        Dim criNewPrimarySpecialistIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criNewPrimarySpecialistID.HasValue Then
            criNewPrimarySpecialistIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criNewPrimarySpecialistID", criNewPrimarySpecialistID)
        Else
            criNewPrimarySpecialistIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criNewPrimarySpecialistID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction("TransferComplianceSpecialist", criFamilyIDParameter, criOldPrimarySpecialistIDParameter, criNewPrimarySpecialistIDParameter)
    End Function

    Public Function DashboardReminders(ByVal criUserID As Nullable(Of Integer)) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of DashboardReminderNotification)
        Dim criUserIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of DashboardReminderNotification)("DashboardReminders", criUserIDParameter)
    End Function

    Public Function CountyCELinsChild(ByVal criFamilyID As Nullable(Of Integer), ByVal criChildID As Nullable(Of Integer), ByVal criFirstName As String, ByVal criLastName As String, ByVal criBirthDate As Nullable(Of Date), ByVal criSpecialNeeds As Nullable(Of Boolean), ByVal criSpecialNeedCode As String, ByVal criFosterChild As Nullable(Of Boolean), ByVal criPreviouslyServed11Or12YearOld As Nullable(Of Boolean), ByVal criLimitedEnglishProficient As Nullable(Of Boolean), ByVal criExceptionalNeeds As Nullable(Of Boolean), ByVal criEthnicityCode As String, ByVal criGenderCode As String, ByVal criGradeLevelID As Nullable(Of Integer), ByVal criUserID As Nullable(Of Integer)) As Integer
        Dim criFamilyIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyID", GetType(Integer))
        End If
        Dim criChildIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criChildID.HasValue Then
            criChildIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criChildID", criChildID)
        Else
            criChildIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criChildID", GetType(Integer))
        End If
        Dim criFirstNameParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criFirstName IsNot Nothing Then
            criFirstNameParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFirstName", criFirstName)
        Else
            criFirstNameParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFirstName", GetType(String))
        End If
        Dim criLastNameParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criLastName IsNot Nothing Then
            criLastNameParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criLastName", criLastName)
        Else
            criLastNameParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criLastName", GetType(String))
        End If
        Dim criBirthDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criBirthDate.HasValue Then
            criBirthDateParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criBirthDate", criBirthDate)
        Else
            criBirthDateParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criBirthDate", GetType(Date))
        End If
        Dim criSpecialNeedsParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criSpecialNeeds.HasValue Then
            criSpecialNeedsParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSpecialNeeds", criSpecialNeeds)
        Else
            criSpecialNeedsParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSpecialNeeds", GetType(Boolean))
        End If
        Dim criSpecialNeedCodeParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criSpecialNeedCode IsNot Nothing Then
            criSpecialNeedCodeParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSpecialNeedCode", criSpecialNeedCode)
        Else
            criSpecialNeedCodeParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSpecialNeedCode", GetType(String))
        End If
        Dim criFosterChildParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criFosterChild.HasValue Then
            criFosterChildParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFosterChild", criFosterChild)
        Else
            criFosterChildParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFosterChild", GetType(Boolean))
        End If
        Dim criPreviouslyServed11Or12YearOldParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criPreviouslyServed11Or12YearOld.HasValue Then
            criPreviouslyServed11Or12YearOldParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criPreviouslyServed11Or12YearOld", criPreviouslyServed11Or12YearOld)
        Else
            criPreviouslyServed11Or12YearOldParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criPreviouslyServed11Or12YearOld", GetType(Boolean))
        End If
        Dim criLimitedEnglishProficientParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criLimitedEnglishProficient.HasValue Then
            criLimitedEnglishProficientParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criLimitedEnglishProficient", criLimitedEnglishProficient)
        Else
            criLimitedEnglishProficientParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criLimitedEnglishProficient", GetType(Boolean))
        End If
        Dim criExceptionalNeedsParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criExceptionalNeeds.HasValue Then
            criExceptionalNeedsParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criExceptionalNeeds", criExceptionalNeeds)
        Else
            criExceptionalNeedsParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criExceptionalNeeds", GetType(Boolean))
        End If
        Dim criEthnicityCodeParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criEthnicityCode IsNot Nothing Then
            criEthnicityCodeParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criEthnicityCode", criEthnicityCode)
        Else
            criEthnicityCodeParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criEthnicityCode", GetType(String))
        End If
        Dim criGenderCodeParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criGenderCode IsNot Nothing Then
            criGenderCodeParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criGenderCode", criGenderCode)
        Else
            criGenderCodeParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criGenderCode", GetType(String))
        End If
        Dim criGradeLevelIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criGradeLevelID.HasValue Then
            criGradeLevelIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criGradeLevelID", criGradeLevelID)
        Else
            criGradeLevelIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criGradeLevelID", GetType(Integer))
        End If
        Dim criUserIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction("CountyCELinsChild", criFamilyIDParameter, criChildIDParameter, criFirstNameParameter, criLastNameParameter, criBirthDateParameter, criSpecialNeedsParameter, criSpecialNeedCodeParameter, criFosterChildParameter, criPreviouslyServed11Or12YearOldParameter, criLimitedEnglishProficientParameter, criExceptionalNeedsParameter, criEthnicityCodeParameter, criGenderCodeParameter, criGradeLevelIDParameter, criUserIDParameter)
    End Function

    Public Function CountyCELinsFamilyEligibility(ByVal paramFamilyID As Nullable(Of Integer), ByVal paramEligibilityCode As String) As Integer
        Dim paramFamilyIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If paramFamilyID.HasValue Then
            paramFamilyIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("paramFamilyID", paramFamilyID)
        Else
            paramFamilyIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("paramFamilyID", GetType(Integer))
        End If
        Dim paramEligibilityCodeParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If paramEligibilityCode IsNot Nothing Then
            paramEligibilityCodeParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("paramEligibilityCode", paramEligibilityCode)
        Else
            paramEligibilityCodeParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("paramEligibilityCode", GetType(String))
        End If

        Return MyBase.ExecuteFunction("CountyCELinsFamilyEligibility", paramFamilyIDParameter, paramEligibilityCodeParameter)
    End Function

    Public Function CountyCELinsFamilyIncome(ByVal paramIncomeFeeID As Nullable(Of Integer), ByVal paramIncomeSourceCode As String, ByVal paramIncomeAmount As Nullable(Of Decimal)) As Integer
        Dim paramIncomeFeeIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If paramIncomeFeeID.HasValue Then
            paramIncomeFeeIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("paramIncomeFeeID", paramIncomeFeeID)
        Else
            paramIncomeFeeIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("paramIncomeFeeID", GetType(Integer))
        End If
        Dim paramIncomeSourceCodeParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If paramIncomeSourceCode IsNot Nothing Then
            paramIncomeSourceCodeParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("paramIncomeSourceCode", paramIncomeSourceCode)
        Else
            paramIncomeSourceCodeParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("paramIncomeSourceCode", GetType(String))
        End If
        Dim paramIncomeAmountParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If paramIncomeAmount.HasValue Then
            paramIncomeAmountParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("paramIncomeAmount", paramIncomeAmount)
        Else
            paramIncomeAmountParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("paramIncomeAmount", GetType(Decimal))
        End If

        Return MyBase.ExecuteFunction("CountyCELinsFamilyIncome", paramIncomeFeeIDParameter, paramIncomeSourceCodeParameter, paramIncomeAmountParameter)
    End Function

End Class

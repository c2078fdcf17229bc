Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits System.Data.Entity.Core.Objects.ObjectContext

    Public Function FamilyFeeHistoryDetail(ByVal criInvoiceID As System.Nullable(Of Integer), ByVal criInvoiceDate As System.Nullable(Of Date), ByVal criTransactionTypeID As System.Nullable(Of Integer), ByVal criVoid As System.Nullable(Of Boolean), ByVal criDataSource As System.Nullable(Of Byte)) As ObjectResult(Of FamilyFeeHistoryDetailItem)
        Dim criInvoiceIDParameter As ObjectParameter
        If criInvoiceID.HasValue Then
            criInvoiceIDParameter = New ObjectParameter("criInvoiceID", criInvoiceID)
        Else
            criInvoiceIDParameter = New ObjectParameter("criInvoiceID", GetType(Integer))
        End If

        Dim criInvoiceDateParameter As ObjectParameter
        If criInvoiceDate.HasValue Then
            criInvoiceDateParameter = New ObjectParameter("criInvoiceDate", criInvoiceDate)
        Else
            criInvoiceDateParameter = New ObjectParameter("criInvoiceDate", GetType(Date))
        End If

        Dim criTransactionTypeIDParameter As ObjectParameter
        If criTransactionTypeID.HasValue Then
            criTransactionTypeIDParameter = New ObjectParameter("criTransactionTypeID", criTransactionTypeID)
        Else
            criTransactionTypeIDParameter = New ObjectParameter("criTransactionTypeID", GetType(Integer))
        End If

        Dim criVoidParameter As ObjectParameter
        If criVoid.HasValue Then
            criVoidParameter = New ObjectParameter("criVoid", criVoid)
        Else
            criVoidParameter = New ObjectParameter("criVoid", GetType(Boolean))
        End If

        Dim criDataSourceParameter As ObjectParameter
        If criDataSource.HasValue Then
            criDataSourceParameter = New ObjectParameter("criDataSource", criDataSource)
        Else
            criDataSourceParameter = New ObjectParameter("criDataSource", GetType(Byte))
        End If

        Return MyBase.ExecuteFunction(Of FamilyFeeHistoryDetailItem)("FamilyFeeHistoryDetail", criInvoiceIDParameter, criInvoiceDateParameter, criTransactionTypeIDParameter, criVoidParameter, criDataSourceParameter)
    End Function

    Public Function FamilyFeeHistory_InvoiceIDList(ByVal criDataSource As System.Nullable(Of Byte)) As ObjectResult(Of FamilyFeeHistory_InvoiceID)
        Dim criDataSourceParameter As ObjectParameter
        If criDataSource.HasValue Then
            criDataSourceParameter = New ObjectParameter("criDataSource", criDataSource)
        Else
            criDataSourceParameter = New ObjectParameter("criDataSource", GetType(Byte))
        End If

        Return MyBase.ExecuteFunction(Of FamilyFeeHistory_InvoiceID)("FamilyFeeHistory_InvoiceIDList", criDataSourceParameter)
    End Function

    Public Function ProviderPaymentQueueSortList() As ObjectResult(Of ProviderPaymentQueueSortItem)
        Return MyBase.ExecuteFunction(Of ProviderPaymentQueueSortItem)("ProviderPaymentQueueSortList")
    End Function

    Public Function ProviderPaymentHistory_FundingSourceTransferPaymentList(ByVal criDivisionID As System.Nullable(Of Integer), ByVal criBatchIDFrom As System.Nullable(Of Integer), ByVal criBatchIDTo As System.Nullable(Of Integer), ByVal criControlNumberFrom As String, ByVal criControlNumberTo As String, ByVal criVoucherIDFrom As System.Nullable(Of Integer), ByVal criVoucherIDTo As System.Nullable(Of Integer), ByVal criFamilyID As System.Nullable(Of Integer), ByVal criChildID As System.Nullable(Of Integer), ByVal criProgramID As System.Nullable(Of Integer), ByVal criScheduleID As System.Nullable(Of Integer), ByVal criProviderID As System.Nullable(Of Integer), ByVal criProviderAPID As String, ByVal criProviderCategory As System.Nullable(Of Integer), ByVal criMethodOfPayment As System.Nullable(Of Byte), ByVal criSpecialistID As System.Nullable(Of Integer), ByVal criServiceDateFrom As System.Nullable(Of Date), ByVal criServiceDateTo As System.Nullable(Of Date), ByVal criVoid As System.Nullable(Of Byte), ByVal criExport As System.Nullable(Of Byte), ByVal criDirectDepositExport As System.Nullable(Of Byte), ByVal criUserID As System.Nullable(Of Integer), ByVal criPayFamily As System.Nullable(Of Byte), ByVal criFixedPayments As System.Nullable(Of Byte), ByVal criBankAccountID As System.Nullable(Of Integer), ByVal criCheckNumberFrom As System.Nullable(Of Integer), ByVal criCheckNumberTo As System.Nullable(Of Integer), ByVal criPrintedCheck As System.Nullable(Of Byte), ByVal criWarrantNumber As String, ByVal criDataSource As System.Nullable(Of Byte), ByVal criVoucherDateFrom As System.Nullable(Of Date), ByVal criVoucherDateTo As System.Nullable(Of Date), ByVal criExportStartDate As System.Nullable(Of Date), ByVal criExportStopDate As System.Nullable(Of Date), ByVal criTransferProgramID As System.Nullable(Of Integer)) As ObjectResult(Of ProviderPaymentHistory_FundingSourceTransferPaymentItem)
        Dim criDivisionIDParameter As ObjectParameter
        If criDivisionID.HasValue Then
            criDivisionIDParameter = New ObjectParameter("criDivisionID", criDivisionID)
        Else
            criDivisionIDParameter = New ObjectParameter("criDivisionID", GetType(Integer))
        End If

        Dim criBatchIDFromParameter As ObjectParameter
        If criBatchIDFrom.HasValue Then
            criBatchIDFromParameter = New ObjectParameter("criBatchIDFrom", criBatchIDFrom)
        Else
            criBatchIDFromParameter = New ObjectParameter("criBatchIDFrom", GetType(Integer))
        End If

        Dim criBatchIDToParameter As ObjectParameter
        If criBatchIDTo.HasValue Then
            criBatchIDToParameter = New ObjectParameter("criBatchIDTo", criBatchIDTo)
        Else
            criBatchIDToParameter = New ObjectParameter("criBatchIDTo", GetType(Integer))
        End If

        Dim criControlNumberFromParameter As ObjectParameter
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
            criVoucherIDFromParameter = New ObjectParameter("criVoucherIDFrom", GetType(Integer))
        End If

        Dim criVoucherIDToParameter As ObjectParameter
        If criVoucherIDTo.HasValue Then
            criVoucherIDToParameter = New ObjectParameter("criVoucherIDTo", criVoucherIDTo)
        Else
            criVoucherIDToParameter = New ObjectParameter("criVoucherIDTo", GetType(Integer))
        End If

        Dim criFamilyIDParameter As ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New ObjectParameter("criFamilyID", GetType(Integer))
        End If

        Dim criChildIDParameter As ObjectParameter
        If criChildID.HasValue Then
            criChildIDParameter = New ObjectParameter("criChildID", criChildID)
        Else
            criChildIDParameter = New ObjectParameter("criChildID", GetType(Integer))
        End If

        Dim criProgramIDParameter As ObjectParameter
        If criProgramID.HasValue Then
            criProgramIDParameter = New ObjectParameter("criProgramID", criProgramID)
        Else
            criProgramIDParameter = New ObjectParameter("criProgramID", GetType(Integer))
        End If

        Dim criScheduleIDParameter As ObjectParameter
        If criScheduleID.HasValue Then
            criScheduleIDParameter = New ObjectParameter("criScheduleID", criScheduleID)
        Else
            criScheduleIDParameter = New ObjectParameter("criScheduleID", GetType(Integer))
        End If

        Dim criProviderIDParameter As ObjectParameter
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Integer))
        End If

        Dim criProviderAPIDParameter As ObjectParameter
        If criProviderAPID IsNot Nothing Then
            criProviderAPIDParameter = New ObjectParameter("criProviderAPID", criProviderAPID)
        Else
            criProviderAPIDParameter = New ObjectParameter("criProviderAPID", GetType(String))
        End If

        Dim criProviderCategoryParameter As ObjectParameter
        If criProviderCategory.HasValue Then
            criProviderCategoryParameter = New ObjectParameter("criProviderCategory", criProviderCategory)
        Else
            criProviderCategoryParameter = New ObjectParameter("criProviderCategory", GetType(Integer))
        End If

        Dim criMethodOfPaymentParameter As ObjectParameter
        If criMethodOfPayment.HasValue Then
            criMethodOfPaymentParameter = New ObjectParameter("criMethodOfPayment", criMethodOfPayment)
        Else
            criMethodOfPaymentParameter = New ObjectParameter("criMethodOfPayment", GetType(Byte))
        End If

        Dim criSpecialistIDParameter As ObjectParameter
        If criSpecialistID.HasValue Then
            criSpecialistIDParameter = New ObjectParameter("criSpecialistID", criSpecialistID)
        Else
            criSpecialistIDParameter = New ObjectParameter("criSpecialistID", GetType(Integer))
        End If

        Dim criServiceDateFromParameter As ObjectParameter
        If criServiceDateFrom.HasValue Then
            criServiceDateFromParameter = New ObjectParameter("criServiceDateFrom", criServiceDateFrom)
        Else
            criServiceDateFromParameter = New ObjectParameter("criServiceDateFrom", GetType(Date))
        End If

        Dim criServiceDateToParameter As ObjectParameter
        If criServiceDateTo.HasValue Then
            criServiceDateToParameter = New ObjectParameter("criServiceDateTo", criServiceDateTo)
        Else
            criServiceDateToParameter = New ObjectParameter("criServiceDateTo", GetType(Date))
        End If

        Dim criVoidParameter As ObjectParameter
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
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Integer))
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
            criBankAccountIDParameter = New ObjectParameter("criBankAccountID", GetType(Integer))
        End If

        Dim criCheckNumberFromParameter As ObjectParameter
        If criCheckNumberFrom.HasValue Then
            criCheckNumberFromParameter = New ObjectParameter("criCheckNumberFrom", criCheckNumberFrom)
        Else
            criCheckNumberFromParameter = New ObjectParameter("criCheckNumberFrom", GetType(Integer))
        End If

        Dim criCheckNumberToParameter As ObjectParameter
        If criCheckNumberTo.HasValue Then
            criCheckNumberToParameter = New ObjectParameter("criCheckNumberTo", criCheckNumberTo)
        Else
            criCheckNumberToParameter = New ObjectParameter("criCheckNumberTo", GetType(Integer))
        End If

        Dim criPrintedCheckParameter As ObjectParameter
        If criPrintedCheck.HasValue Then
            criPrintedCheckParameter = New ObjectParameter("criPrintedCheck", criPrintedCheck)
        Else
            criPrintedCheckParameter = New ObjectParameter("criPrintedCheck", GetType(Byte))
        End If

        Dim criWarrantNumberParameter As ObjectParameter
        If criWarrantNumber IsNot Nothing Then
            criWarrantNumberParameter = New ObjectParameter("criWarrantNumber", criWarrantNumber)
        Else
            criWarrantNumberParameter = New ObjectParameter("criWarrantNumber", GetType(String))
        End If

        Dim criDataSourceParameter As ObjectParameter
        If criDataSource.HasValue Then
            criDataSourceParameter = New ObjectParameter("criDataSource", criDataSource)
        Else
            criDataSourceParameter = New ObjectParameter("criDataSource", GetType(Byte))
        End If

        Dim criVoucherDateFromParameter As ObjectParameter
        If criVoucherDateFrom.HasValue Then
            criVoucherDateFromParameter = New ObjectParameter("criVoucherDateFrom", criVoucherDateFrom)
        Else
            criVoucherDateFromParameter = New ObjectParameter("criVoucherDateFrom", GetType(Date))
        End If

        Dim criVoucherDateToParameter As ObjectParameter
        If criVoucherDateTo.HasValue Then
            criVoucherDateToParameter = New ObjectParameter("criVoucherDateTo", criVoucherDateTo)
        Else
            criVoucherDateToParameter = New ObjectParameter("criVoucherDateTo", GetType(Date))
        End If

        Dim criExportStartDateParameter As ObjectParameter
        If criExportStartDate.HasValue Then
            criExportStartDateParameter = New ObjectParameter("criExportStartDate", criExportStartDate)
        Else
            criExportStartDateParameter = New ObjectParameter("criExportStartDate", GetType(Date))
        End If

        Dim criExportStopDateParameter As ObjectParameter
        If criExportStopDate.HasValue Then
            criExportStopDateParameter = New ObjectParameter("criExportStopDate", criExportStopDate)
        Else
            criExportStopDateParameter = New ObjectParameter("criExportStopDate", GetType(Date))
        End If

        Dim criTransferProgramIDParameter As ObjectParameter
        If criTransferProgramID.HasValue Then
            criTransferProgramIDParameter = New ObjectParameter("criTransferProgramID", criTransferProgramID)
        Else
            criTransferProgramIDParameter = New ObjectParameter("criTransferProgramID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of ProviderPaymentHistory_FundingSourceTransferPaymentItem)("ProviderPaymentHistory_FundingSourceTransferPaymentList", criDivisionIDParameter, criBatchIDFromParameter, criBatchIDToParameter, criControlNumberFromParameter, criControlNumberToParameter, criVoucherIDFromParameter, criVoucherIDToParameter, criFamilyIDParameter, criChildIDParameter, criProgramIDParameter, criScheduleIDParameter, criProviderIDParameter, criProviderAPIDParameter, criProviderCategoryParameter, criMethodOfPaymentParameter, criSpecialistIDParameter, criServiceDateFromParameter, criServiceDateToParameter, criVoidParameter, criExportParameter, criDirectDepositExportParameter, criUserIDParameter, criPayFamilyParameter, criFixedPaymentsParameter, criBankAccountIDParameter, criCheckNumberFromParameter, criCheckNumberToParameter, criPrintedCheckParameter, criWarrantNumberParameter, criDataSourceParameter, criVoucherDateFromParameter, criVoucherDateToParameter, criExportStartDateParameter, criExportStopDateParameter, criTransferProgramIDParameter)
    End Function

    Public Function FamilyFeeAdjustmentDetailList(ByVal criDivisionID As System.Nullable(Of Integer), ByVal criFamilyID As System.Nullable(Of Integer), ByVal criStartDate As System.Nullable(Of Date), ByVal criStopDate As System.Nullable(Of Date), ByVal criChildID As System.Nullable(Of Integer), ByVal criProgramID As System.Nullable(Of Integer), ByVal criProgramGroupID As System.Nullable(Of Integer), ByVal criProviderID As System.Nullable(Of Integer), ByVal criSpecialistID As System.Nullable(Of Integer), ByVal criVariable As System.Nullable(Of Byte), ByVal criUserID As System.Nullable(Of Integer)) As ObjectResult(Of FamilyFeeAdjustmentDetailItem)
        Dim criDivisionIDParameter As ObjectParameter
        If criDivisionID.HasValue Then
            criDivisionIDParameter = New ObjectParameter("criDivisionID", criDivisionID)
        Else
            criDivisionIDParameter = New ObjectParameter("criDivisionID", GetType(Integer))
        End If

        Dim criFamilyIDParameter As ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New ObjectParameter("criFamilyID", GetType(Integer))
        End If

        Dim criStartDateParameter As ObjectParameter
        If criStartDate.HasValue Then
            criStartDateParameter = New ObjectParameter("criStartDate", criStartDate)
        Else
            criStartDateParameter = New ObjectParameter("criStartDate", GetType(Date))
        End If

        Dim criStopDateParameter As ObjectParameter
        If criStopDate.HasValue Then
            criStopDateParameter = New ObjectParameter("criStopDate", criStopDate)
        Else
            criStopDateParameter = New ObjectParameter("criStopDate", GetType(Date))
        End If

        Dim criChildIDParameter As ObjectParameter
        If criChildID.HasValue Then
            criChildIDParameter = New ObjectParameter("criChildID", criChildID)
        Else
            criChildIDParameter = New ObjectParameter("criChildID", GetType(Integer))
        End If

        Dim criProgramIDParameter As ObjectParameter
        If criProgramID.HasValue Then
            criProgramIDParameter = New ObjectParameter("criProgramID", criProgramID)
        Else
            criProgramIDParameter = New ObjectParameter("criProgramID", GetType(Integer))
        End If

        Dim criProgramGroupIDParameter As ObjectParameter
        If criProgramGroupID.HasValue Then
            criProgramGroupIDParameter = New ObjectParameter("criProgramGroupID", criProgramGroupID)
        Else
            criProgramGroupIDParameter = New ObjectParameter("criProgramGroupID", GetType(Integer))
        End If

        Dim criProviderIDParameter As ObjectParameter
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Integer))
        End If

        Dim criSpecialistIDParameter As ObjectParameter
        If criSpecialistID.HasValue Then
            criSpecialistIDParameter = New ObjectParameter("criSpecialistID", criSpecialistID)
        Else
            criSpecialistIDParameter = New ObjectParameter("criSpecialistID", GetType(Integer))
        End If

        Dim criVariableParameter As ObjectParameter
        If criVariable.HasValue Then
            criVariableParameter = New ObjectParameter("criVariable", criVariable)
        Else
            criVariableParameter = New ObjectParameter("criVariable", GetType(Byte))
        End If

        Dim criUserIDParameter As ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of FamilyFeeAdjustmentDetailItem)("FamilyFeeAdjustmentDetailList", criDivisionIDParameter, criFamilyIDParameter, criStartDateParameter, criStopDateParameter, criChildIDParameter, criProgramIDParameter, criProgramGroupIDParameter, criProviderIDParameter, criSpecialistIDParameter, criVariableParameter, criUserIDParameter)
    End Function

    Public Function CheckRegisterList(ByVal criCheckNumberFrom As System.Nullable(Of Integer), ByVal criCheckNumberTo As System.Nullable(Of Integer), ByVal criBankAccountID As System.Nullable(Of Integer), ByVal criCheckDateStart As System.Nullable(Of Date), ByVal criCheckDateStop As System.Nullable(Of Date), ByVal criPrintedDateStart As System.Nullable(Of Date), ByVal criPrintedDateStop As System.Nullable(Of Date), ByVal criProviderID As System.Nullable(Of Integer), ByVal criVoid As System.Nullable(Of Byte), ByVal criReconciled As System.Nullable(Of Byte), ByVal criDataSource As System.Nullable(Of Byte)) As ObjectResult(Of CheckRegisterItem)
        Dim criCheckNumberFromParameter As ObjectParameter
        If criCheckNumberFrom.HasValue Then
            criCheckNumberFromParameter = New ObjectParameter("criCheckNumberFrom", criCheckNumberFrom)
        Else
            criCheckNumberFromParameter = New ObjectParameter("criCheckNumberFrom", GetType(Integer))
        End If

        Dim criCheckNumberToParameter As ObjectParameter
        If criCheckNumberTo.HasValue Then
            criCheckNumberToParameter = New ObjectParameter("criCheckNumberTo", criCheckNumberTo)
        Else
            criCheckNumberToParameter = New ObjectParameter("criCheckNumberTo", GetType(Integer))
        End If

        Dim criBankAccountIDParameter As ObjectParameter
        If criBankAccountID.HasValue Then
            criBankAccountIDParameter = New ObjectParameter("criBankAccountID", criBankAccountID)
        Else
            criBankAccountIDParameter = New ObjectParameter("criBankAccountID", GetType(Integer))
        End If

        Dim criCheckDateStartParameter As ObjectParameter
        If criCheckDateStart.HasValue Then
            criCheckDateStartParameter = New ObjectParameter("criCheckDateStart", criCheckDateStart)
        Else
            criCheckDateStartParameter = New ObjectParameter("criCheckDateStart", GetType(Date))
        End If

        Dim criCheckDateStopParameter As ObjectParameter
        If criCheckDateStop.HasValue Then
            criCheckDateStopParameter = New ObjectParameter("criCheckDateStop", criCheckDateStop)
        Else
            criCheckDateStopParameter = New ObjectParameter("criCheckDateStop", GetType(Date))
        End If

        Dim criPrintedDateStartParameter As ObjectParameter
        If criPrintedDateStart.HasValue Then
            criPrintedDateStartParameter = New ObjectParameter("criPrintedDateStart", criPrintedDateStart)
        Else
            criPrintedDateStartParameter = New ObjectParameter("criPrintedDateStart", GetType(Date))
        End If

        Dim criPrintedDateStopParameter As ObjectParameter
        If criPrintedDateStop.HasValue Then
            criPrintedDateStopParameter = New ObjectParameter("criPrintedDateStop", criPrintedDateStop)
        Else
            criPrintedDateStopParameter = New ObjectParameter("criPrintedDateStop", GetType(Date))
        End If

        Dim criProviderIDParameter As ObjectParameter
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Integer))
        End If

        Dim criVoidParameter As ObjectParameter
        If criVoid.HasValue Then
            criVoidParameter = New ObjectParameter("criVoid", criVoid)
        Else
            criVoidParameter = New ObjectParameter("criVoid", GetType(Byte))
        End If

        Dim criReconciledParameter As ObjectParameter
        If criReconciled.HasValue Then
            criReconciledParameter = New ObjectParameter("criReconciled", criReconciled)
        Else
            criReconciledParameter = New ObjectParameter("criReconciled", GetType(Byte))
        End If

        Dim criDataSourceParameter As ObjectParameter
        If criDataSource.HasValue Then
            criDataSourceParameter = New ObjectParameter("criDataSource", criDataSource)
        Else
            criDataSourceParameter = New ObjectParameter("criDataSource", GetType(Byte))
        End If

        Return MyBase.ExecuteFunction(Of CheckRegisterItem)("CheckRegisterList", criCheckNumberFromParameter, criCheckNumberToParameter, criBankAccountIDParameter, criCheckDateStartParameter, criCheckDateStopParameter, criPrintedDateStartParameter, criPrintedDateStopParameter, criProviderIDParameter, criVoidParameter, criReconciledParameter, criDataSourceParameter)
    End Function

    Public Function ChildPayments(ByVal criChildID As System.Nullable(Of Integer), ByVal criEffectiveDate As System.Nullable(Of Date)) As ObjectResult(Of ChildPayment)
        Dim criChildIDParameter As ObjectParameter
        If criChildID.HasValue Then
            criChildIDParameter = New ObjectParameter("criChildID", criChildID)
        Else
            criChildIDParameter = New ObjectParameter("criChildID", GetType(Integer))
        End If

        Dim criEffectiveDateParameter As ObjectParameter
        If criEffectiveDate.HasValue Then
            criEffectiveDateParameter = New ObjectParameter("criEffectiveDate", criEffectiveDate)
        Else
            criEffectiveDateParameter = New ObjectParameter("criEffectiveDate", GetType(Date))
        End If

        Return MyBase.ExecuteFunction(Of ChildPayment)("ChildPayments", criChildIDParameter, criEffectiveDateParameter)
    End Function

    Public Function ChildProgramSchedules(ByVal criChildID As System.Nullable(Of Integer), ByVal criEffectiveDate As System.Nullable(Of Date)) As ObjectResult(Of ChildProgramSchedule)
        Dim criChildIDParameter As ObjectParameter
        If criChildID.HasValue Then
            criChildIDParameter = New ObjectParameter("criChildID", criChildID)
        Else
            criChildIDParameter = New ObjectParameter("criChildID", GetType(Integer))
        End If

        Dim criEffectiveDateParameter As ObjectParameter
        If criEffectiveDate.HasValue Then
            criEffectiveDateParameter = New ObjectParameter("criEffectiveDate", criEffectiveDate)
        Else
            criEffectiveDateParameter = New ObjectParameter("criEffectiveDate", GetType(Date))
        End If

        Return MyBase.ExecuteFunction(Of ChildProgramSchedule)("ChildProgramSchedules", criChildIDParameter, criEffectiveDateParameter)
    End Function

    Public Function ProviderGarnishmentItems(ByVal criProviderID As System.Nullable(Of Integer)) As ObjectResult(Of ProviderGarnishmentItem)
        Dim criProviderIDParameter As ObjectParameter
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of ProviderGarnishmentItem)("ProviderGarnishmentItems", criProviderIDParameter)
    End Function

    Public Function UnassignedProviderPrograms(ByVal providerID As System.Nullable(Of Integer)) As ObjectResult(Of ProviderProgramListItem)
        Dim providerIDParameter As ObjectParameter
        If providerID.HasValue Then
            providerIDParameter = New ObjectParameter("ProviderID", providerID)
        Else
            providerIDParameter = New ObjectParameter("ProviderID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of ProviderProgramListItem)("UnassignedProviderPrograms", providerIDParameter)
    End Function

    Public Function AssignedProviderPrograms(ByVal providerID As System.Nullable(Of Integer)) As ObjectResult(Of ProviderProgramListItem)
        Dim providerIDParameter As ObjectParameter
        If providerID.HasValue Then
            providerIDParameter = New ObjectParameter("ProviderID", providerID)
        Else
            providerIDParameter = New ObjectParameter("ProviderID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of ProviderProgramListItem)("AssignedProviderPrograms", providerIDParameter)
    End Function
End Class

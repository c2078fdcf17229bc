Option Strict Off
Option Explicit On

Imports System.Data.Entity
Imports System.Data.Entity.Infrastructure
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses

Partial Public Class CAREEntities
    Inherits Global.System.Data.Entity.Core.Objects.ObjectContext

    Public Function SchoolTrackTemplate_Link(ByVal criTemplateSchoolTrackID As Global.System.Nullable(Of Integer), ByVal criLink As Global.System.Nullable(Of Boolean), ByVal criIDList As String) As Integer
        Dim criTemplateSchoolTrackIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criTemplateSchoolTrackID.HasValue Then
            criTemplateSchoolTrackIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTemplateSchoolTrackID", criTemplateSchoolTrackID)
        Else
            criTemplateSchoolTrackIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTemplateSchoolTrackID", GetType(Integer))
        End If

        Dim criLinkParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criLink.HasValue Then
            criLinkParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criLink", criLink)
        Else
            criLinkParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criLink", GetType(Boolean))
        End If

        Dim criIDListParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criIDList IsNot Nothing Then
            criIDListParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criIDList", criIDList)
        Else
            criIDListParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criIDList", GetType(String))
        End If

        Return MyBase.ExecuteFunction("SchoolTrackTemplate_Link", criTemplateSchoolTrackIDParameter, criLinkParameter, criIDListParameter)
    End Function

    Public Function SchoolTrackTemplate_lstLinked(ByVal criTemplateSchoolTrackID As Global.System.Nullable(Of Integer)) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of SchoolTrackTemplate_lstLinked_Item)
        Dim criTemplateSchoolTrackIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criTemplateSchoolTrackID.HasValue Then
            criTemplateSchoolTrackIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTemplateSchoolTrackID", criTemplateSchoolTrackID)
        Else
            criTemplateSchoolTrackIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTemplateSchoolTrackID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of SchoolTrackTemplate_lstLinked_Item)("SchoolTrackTemplate_lstLinked", criTemplateSchoolTrackIDParameter)
    End Function

    Public Function SchoolTrackTemplate_lstNonLinked(ByVal criTemplateSchoolTrackID As Global.System.Nullable(Of Integer)) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of SchoolTrackTemplate_lstLinked_Item)
        Dim criTemplateSchoolTrackIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criTemplateSchoolTrackID.HasValue Then
            criTemplateSchoolTrackIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTemplateSchoolTrackID", criTemplateSchoolTrackID)
        Else
            criTemplateSchoolTrackIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTemplateSchoolTrackID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of SchoolTrackTemplate_lstLinked_Item)("SchoolTrackTemplate_lstNonLinked", criTemplateSchoolTrackIDParameter)
    End Function

    Public Function GetFamilyFeeSchedule(ByVal criFamilyID As Global.System.Nullable(Of Integer), ByVal criEffectiveDate As Global.System.Nullable(Of Date)) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of Global.System.Nullable(Of Integer))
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

        Return MyBase.ExecuteFunction(Of Global.System.Nullable(Of Integer))("GetFamilyFeeSchedule", criFamilyIDParameter, criEffectiveDateParameter)
    End Function

    Public Function spGetNextID(ByVal fieldName As String, ByVal iD As Global.System.Data.Entity.Core.Objects.ObjectParameter) As Integer
        Dim fieldNameParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If fieldName IsNot Nothing Then
            fieldNameParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("FieldName", fieldName)
        Else
            fieldNameParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("FieldName", GetType(String))
        End If

        Return MyBase.ExecuteFunction("spGetNextID", fieldNameParameter, iD)
    End Function

    Public Function UserSecurity_LockedProcesses(ByVal criUserID As Global.System.Nullable(Of Integer)) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of UserSecurity_LockedProcessesItem)
        Dim criUserIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of UserSecurity_LockedProcessesItem)("UserSecurity_LockedProcesses", criUserIDParameter)
    End Function

    Public Function UserSecurity_DeleteLock(ByVal criItem As String) As Integer
        Dim criItemParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criItem IsNot Nothing Then
            criItemParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criItem", criItem)
        Else
            criItemParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criItem", GetType(String))
        End If

        Return MyBase.ExecuteFunction("UserSecurity_DeleteLock", criItemParameter)
    End Function

    Public Function ProgramTransfer_Transfer(ByVal criUserID As Global.System.Nullable(Of Integer), ByVal criEffectiveDate As Global.System.Nullable(Of Date), ByVal criIncludeFuture As Global.System.Nullable(Of Boolean)) As Integer
        Dim criUserIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", GetType(Integer))
        End If

        Dim criEffectiveDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criEffectiveDate.HasValue Then
            criEffectiveDateParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criEffectiveDate", criEffectiveDate)
        Else
            criEffectiveDateParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criEffectiveDate", GetType(Date))
        End If

        Dim criIncludeFutureParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criIncludeFuture.HasValue Then
            criIncludeFutureParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criIncludeFuture", criIncludeFuture)
        Else
            criIncludeFutureParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criIncludeFuture", GetType(Boolean))
        End If

        Return MyBase.ExecuteFunction("ProgramTransfer_Transfer", criUserIDParameter, criEffectiveDateParameter, criIncludeFutureParameter)
    End Function

    Public Function ChildTransfer(ByVal criChildID As Global.System.Nullable(Of Integer), ByVal criFamilyIDTo As Global.System.Nullable(Of Integer), ByVal criUserID As Global.System.Nullable(Of Integer)) As Integer
        Dim criChildIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criChildID.HasValue Then
            criChildIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criChildID", criChildID)
        Else
            criChildIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criChildID", GetType(Integer))
        End If

        Dim criFamilyIDToParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criFamilyIDTo.HasValue Then
            criFamilyIDToParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyIDTo", criFamilyIDTo)
        Else
            criFamilyIDToParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyIDTo", GetType(Integer))
        End If

        Dim criUserIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction("ChildTransfer", criChildIDParameter, criFamilyIDToParameter, criUserIDParameter)
    End Function

    Public Function Dashboard_Reminders_Provider(ByVal criUserID As Global.System.Nullable(Of Integer)) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of DashboardProviderReminderNotification)
        Dim criUserIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of DashboardProviderReminderNotification)("Dashboard_Reminders_Provider", criUserIDParameter)
    End Function

    Public Function ViewActivity(ByVal criTable As String, ByVal criField As String, ByVal criID As Global.System.Nullable(Of Integer)) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of ViewActivityItem)
        Dim criTableParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criTable IsNot Nothing Then
            criTableParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTable", criTable)
        Else
            criTableParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTable", GetType(String))
        End If

        Dim criFieldParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criField IsNot Nothing Then
            criFieldParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criField", criField)
        Else
            criFieldParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criField", GetType(String))
        End If

        Dim criIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criID.HasValue Then
            criIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criID", criID)
        Else
            criIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of ViewActivityItem)("ViewActivity", criTableParameter, criFieldParameter, criIDParameter)
    End Function

    Public Function SearchProgram(ByVal criProgramID As Global.System.Nullable(Of Integer), ByVal criProgramName As String) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of SearchProgramResult)
        Dim criProgramIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criProgramID.HasValue Then
            criProgramIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProgramID", criProgramID)
        Else
            criProgramIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProgramID", GetType(Integer))
        End If

        Dim criProgramNameParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criProgramName IsNot Nothing Then
            criProgramNameParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProgramName", criProgramName)
        Else
            criProgramNameParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProgramName", GetType(String))
        End If

        Return MyBase.ExecuteFunction(Of SearchProgramResult)("SearchProgram", criProgramIDParameter, criProgramNameParameter)
    End Function

    Public Function CashReceiptEntry_IncompleteTransactions(ByVal criUserID As Global.System.Nullable(Of Integer)) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of Global.System.Nullable(Of Integer))
        Dim criUserIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of Global.System.Nullable(Of Integer))("CashReceiptEntry_IncompleteTransactions", criUserIDParameter)
    End Function

    Public Function CashReceiptProvider(ByVal criFamilyID As Global.System.Nullable(Of Integer), ByVal criInvoiceID As Global.System.Nullable(Of Integer), ByVal criDisplayIDs As Global.System.Nullable(Of Boolean)) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of CashReceiptProviderItem)
        Dim criFamilyIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyID", GetType(Integer))
        End If

        Dim criInvoiceIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criInvoiceID.HasValue Then
            criInvoiceIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criInvoiceID", criInvoiceID)
        Else
            criInvoiceIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criInvoiceID", GetType(Integer))
        End If

        Dim criDisplayIDsParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criDisplayIDs.HasValue Then
            criDisplayIDsParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criDisplayIDs", criDisplayIDs)
        Else
            criDisplayIDsParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criDisplayIDs", GetType(Boolean))
        End If

        Return MyBase.ExecuteFunction(Of CashReceiptProviderItem)("CashReceiptProvider", criFamilyIDParameter, criInvoiceIDParameter, criDisplayIDsParameter)
    End Function

    Public Function ProviderPaymentHistory_FundingSourceTransferPayment(ByVal criDivisionID As Global.System.Nullable(Of Integer), ByVal criBatchIDFrom As Global.System.Nullable(Of Integer), ByVal criBatchIDTo As Global.System.Nullable(Of Integer), ByVal criControlNumberFrom As String, ByVal criControlNumberTo As String, ByVal criVoucherIDFrom As Global.System.Nullable(Of Integer), ByVal criVoucherIDTo As Global.System.Nullable(Of Integer), ByVal criFamilyID As Global.System.Nullable(Of Integer), ByVal criChildID As Global.System.Nullable(Of Integer), ByVal criProgramID As Global.System.Nullable(Of Integer), ByVal criScheduleID As Global.System.Nullable(Of Integer), ByVal criProviderID As Global.System.Nullable(Of Integer), ByVal criProviderAPID As String, ByVal criProviderCategory As Global.System.Nullable(Of Integer), ByVal criMethodOfPayment As Global.System.Nullable(Of Byte), ByVal criSpecialistID As Global.System.Nullable(Of Integer), ByVal criServiceDateFrom As Global.System.Nullable(Of Date), ByVal criServiceDateTo As Global.System.Nullable(Of Date), ByVal criVoid As Global.System.Nullable(Of Byte), ByVal criExport As Global.System.Nullable(Of Byte), ByVal criDirectDepositExport As Global.System.Nullable(Of Byte), ByVal criUserID As Global.System.Nullable(Of Integer), ByVal criPayFamily As Global.System.Nullable(Of Byte), ByVal criFixedPayments As Global.System.Nullable(Of Byte), ByVal criBankAccountID As Global.System.Nullable(Of Integer), ByVal criCheckNumberFrom As Global.System.Nullable(Of Integer), ByVal criCheckNumberTo As Global.System.Nullable(Of Integer), ByVal criPrintedCheck As Global.System.Nullable(Of Byte), ByVal criWarrantNumber As String, ByVal criDataSource As Global.System.Nullable(Of Byte), ByVal criLedgerStartDate As Global.System.Nullable(Of Date), ByVal criLedgerStopDate As Global.System.Nullable(Of Date), ByVal criExportStartDate As Global.System.Nullable(Of Date), ByVal criExportStopDate As Global.System.Nullable(Of Date), ByVal criTransferProgramID As Global.System.Nullable(Of Integer), ByVal criTransferProgramIDTo As Global.System.Nullable(Of Integer)) As Integer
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

        Dim criLedgerStartDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criLedgerStartDate.HasValue Then
            criLedgerStartDateParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criLedgerStartDate", criLedgerStartDate)
        Else
            criLedgerStartDateParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criLedgerStartDate", GetType(Date))
        End If

        Dim criLedgerStopDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criLedgerStopDate.HasValue Then
            criLedgerStopDateParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criLedgerStopDate", criLedgerStopDate)
        Else
            criLedgerStopDateParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criLedgerStopDate", GetType(Date))
        End If

        Dim criExportStartDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criExportStartDate.HasValue Then
            criExportStartDateParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criExportStartDate", criExportStartDate)
        Else
            criExportStartDateParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criExportStartDate", GetType(Date))
        End If

        Dim criExportStopDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criExportStopDate.HasValue Then
            criExportStopDateParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criExportStopDate", criExportStopDate)
        Else
            criExportStopDateParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criExportStopDate", GetType(Date))
        End If

        Dim criTransferProgramIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criTransferProgramID.HasValue Then
            criTransferProgramIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTransferProgramID", criTransferProgramID)
        Else
            criTransferProgramIDParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTransferProgramID", GetType(Integer))
        End If

        Dim criTransferProgramIDToParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter
        If criTransferProgramIDTo.HasValue Then
            criTransferProgramIDToParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTransferProgramIDTo", criTransferProgramIDTo)
        Else
            criTransferProgramIDToParameter = New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTransferProgramIDTo", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction("ProviderPaymentHistory_FundingSourceTransferPayment", criDivisionIDParameter, criBatchIDFromParameter, criBatchIDToParameter, criControlNumberFromParameter, criControlNumberToParameter, criVoucherIDFromParameter, criVoucherIDToParameter, criFamilyIDParameter, criChildIDParameter, criProgramIDParameter, criScheduleIDParameter, criProviderIDParameter, criProviderAPIDParameter, criProviderCategoryParameter, criMethodOfPaymentParameter, criSpecialistIDParameter, criServiceDateFromParameter, criServiceDateToParameter, criVoidParameter, criExportParameter, criDirectDepositExportParameter, criUserIDParameter, criPayFamilyParameter, criFixedPaymentsParameter, criBankAccountIDParameter, criCheckNumberFromParameter, criCheckNumberToParameter, criPrintedCheckParameter, criWarrantNumberParameter, criDataSourceParameter, criLedgerStartDateParameter, criLedgerStopDateParameter, criExportStartDateParameter, criExportStopDateParameter, criTransferProgramIDParameter, criTransferProgramIDToParameter)
    End Function

End Class

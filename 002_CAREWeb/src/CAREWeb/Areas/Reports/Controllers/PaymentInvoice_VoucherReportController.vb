' Serves a family of payment invoice and voucher reports. Index checks report rights and fills the
' title and provider-type lists for the criteria form. DisplayReport turns the posted form into
' stored-procedure parameters and picks one of six report definitions by ReportFormat.
' OnActionExecuting runs before either action and registers the field validations whose
' client-side copy the view reads. DisplayReport does not run the report itself: it fills the
' inherited Report, StoredProcedureName, FileName, Parameters and AdditionalParameters properties,
' then returns the result of the inherited Preview.
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.Reports.ReportDefinitions
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
Public Class PaymentInvoice_VoucherReportController
        Inherits ReportController

        ''' <summary>
        ''' Base setup runs first. ObjectName is assigned before SetSecurityInformation is called,
        ''' so anything that call reads from ObjectName sees this report's name.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ObjectName = "PaymentInvoice_VoucherReport"

            SetSecurityInformation()

        'Declare what validations that we want in place for this report
        Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))

        ' Service and voucher dates are each checked only as single dates; only the
        ' StartDate/StopDate pair below also gets a range check.
        Validator.Validations.Add(New ValidateDate("ServiceDateFrom", "A valid start date is required."))
        Validator.Validations.Add(New ValidateDate("ServiceDateTo", "A valid stop date is required."))

        Validator.Validations.Add(New ValidateDate("VoucherStartDate", "A valid start date is required."))
        Validator.Validations.Add(New ValidateDate("VoucherStopDate", "A valid stop date is required."))

        Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
        Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
        Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The stop date cannot occur earlier than the start date."))

        ' Published after every rule above is registered, so the view's client-side checks cover
        ' the whole set.
        ViewData("ClientSideValidations") = Me.Validator.ClientSideValidations
        End Sub

        Function Index() As ActionResult
            Try
                ' The rights check comes before any lookup data is loaded. A
                ' ModelValidationException from it or from the lookups below shows the Error view
                ' instead of the form.
                CAREDataRepository.CheckSecurityRightsReport()

            ' Keys 1 and 2 come back as the posted ReportTitle. DisplayReport maps 2 to
            ' "Liability" and anything else to "Pay Voucher", so changing a key here changes the
            ' printed title.
            Dim menuDataItems As New Dictionary(Of Int16, String)
            menuDataItems.Add(1, "Pay Voucher")
            menuDataItems.Add(2, "Liability")
            ViewData("ReportTitle") = menuDataItems
            ViewData("ProviderTypes") = CAREDataRepository.ProviderTypes_MultiSelect(False)

            Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)

                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        ''' <summary>
        ''' Converts each posted value with FixDataType, with a fallback through DefaultIfEmpty. It
        ''' then selects a report definition by ReportFormat, stores everything on the controller
        ''' and returns what the chosen Preview call produces.
        ''' </summary>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult

            'Build out the parameters for the SQL Stored Procedure

            '         @criStartDate DATETIME = NULL,
            '@criStopDate DATETIME = NULL,
            '@criServiceStartDate DATETIME = NULL,
            '@criServiceStopDate DATETIME = NULL,
            '@criSpecialistID INT = NULL,
            '@criMethodOfPayment INT = NULL,
            '@criDivisionID INT = NULL,
            '@criProviderTypeID int = Null,
            '@criProviderID int = Null,
            '@criProgramGroupID int = Null,
            '@criProgramID int = Null,
            '@criUserID int = Null
            Dim reportParameters As New List(Of SqlParameter)

            ' Formats 0 and 1 send only the voucher dates and specialist; every other format also
            ' sends the service date range. For example, format 1 renders the child care invoice
            ' chosen in the Else branch below, but without service dates, while format 2 gets both
            ' ranges.
            If form("ReportFormat") = 0 Or form("ReportFormat") = 1 Then
            reportParameters.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("VoucherStartDate"), System.Data.SqlDbType.Date), DBNull.Value)))
            reportParameters.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("VoucherStopDate"), System.Data.SqlDbType.Date), DBNull.Value)))
            reportParameters.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), System.Data.SqlDbType.Int), DBNull.Value)))
            Else
            reportParameters.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("VoucherStartDate"), System.Data.SqlDbType.Date), DBNull.Value)))
            reportParameters.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("VoucherStopDate"), System.Data.SqlDbType.Date), DBNull.Value)))
            reportParameters.Add(New SqlParameter("@criServiceStartDate", DefaultIfEmpty(FixDataType(form("ServiceDateFrom"), System.Data.SqlDbType.Date), DBNull.Value)))
                reportParameters.Add(New SqlParameter("@criServiceStopDate", DefaultIfEmpty(FixDataType(form("ServiceDateTo"), System.Data.SqlDbType.Date), DBNull.Value)))
                reportParameters.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), System.Data.SqlDbType.Int), DBNull.Value)))
            End If
        ' Integer criteria fall back to 0 while dates fall back to DBNull.Value, so a blank
        ' selection reaches the procedure as 0 rather than NULL.
        reportParameters.Add(New SqlParameter("@criMethodOfPayment", DefaultIfEmpty(FixDataType(form("MethodOfPayment"), System.Data.SqlDbType.Int), 0)))
            reportParameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), System.Data.SqlDbType.Int), 0)))
            ' Converted as NVarChar rather than Int because the multi-select can post several IDs,
            ' which FormCollection joins with commas, e.g. "3,7". A blank value falls back to
            ' DBNull.Value.
            reportParameters.Add(New SqlParameter("@criProviderTypeID", DefaultIfEmpty(FixDataType(form("ProviderTypeIDs"), System.Data.SqlDbType.NVarChar), DBNull.Value)))
            reportParameters.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), System.Data.SqlDbType.Int), 0)))
            reportParameters.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), System.Data.SqlDbType.Int), 0)))
            reportParameters.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), System.Data.SqlDbType.Int), 0)))
            reportParameters.Add(New SqlParameter("@criUserID", DefaultIfEmpty(FixDataType(form("UserID"), System.Data.SqlDbType.Int), 0)))

            Dim reportAdditionalParameters As New List(Of SqlParameter)
            Dim reportTitle As String = ""
            ' Only 2 gives "Liability"; 1, a missing field or any other value gives "Pay Voucher".
            If form("ReportTitle") = 2 Then
                reportTitle = "Liability"
            Else
                reportTitle = "Pay Voucher"
            End If

        ' The title goes in AdditionalParameters, apart from the stored-procedure list, and its
        ' name carries no @ prefix.
        reportAdditionalParameters.Add(New SqlParameter("_ReportTitle", reportTitle))
            ' Each branch sets the report definition, procedure name and file name together so
            ' they describe the same report. A value of 1, or any value not listed, falls to the
            ' child care invoice in the Else branch.
            If form("ReportFormat") = 0 Then
                Me.Report = New PaymentInvoice_Voucher_PayVoucherReport
                Me.StoredProcedureName = "srptPaymentInvoice_Voucher_PayVoucher"
                Me.FileName = "PaymentInvoice_Voucher_PayVoucherReport"
            ElseIf form("ReportFormat") = 2 Then
                Me.Report = New PaymentInvoice_Voucher_ChildCarePaymentListReport
                Me.StoredProcedureName = "srptPaymentInvoice_Voucher_ChildCarePaymentList"
                Me.FileName = "PaymentInvoice_Voucher_ChildCarePaymentListReport"
            ElseIf form("ReportFormat") = 3 Then
                Me.Report = New PaymentInvoice_Voucher_ChildCarePaymentStatementReport
                Me.StoredProcedureName = "srptPaymentInvoice_Voucher_ChildCarePaymentStatement"
                Me.FileName = "PaymentInvoice_Voucher_ChildCarePaymentStatementReport"
            ElseIf form("ReportFormat") = 4 Then
                Me.Report = New PaymentInvoice_Voucher_MonthlyAmountPaidReport
                Me.StoredProcedureName = "srptPaymentInvoice_Voucher_MonthlyAmountPaid"
                Me.FileName = "PaymentInvoice_Voucher_MonthlyAmountPaidReport"
            ElseIf form("ReportFormat") = 5 Then
                Me.Report = New PaymentInvoice_Voucher_MonthlyProgramSummaryReport
                Me.StoredProcedureName = "srptPaymentInvoice_Voucher_MonthlyProgramSummary"
                Me.FileName = "PaymentInvoice_Voucher_MonthlyProgramSummaryReport"
            Else
                Me.Report = New PaymentInvoice_Voucher_ChildCareInvoiceReport
                Me.StoredProcedureName = "srptPaymentInvoice_Voucher_ChildCareInvoice"
                Me.FileName = "PaymentInvoice_Voucher_ChildCareInvoiceReport"
            End If
        Me.CriteriaData = form
        Me.Parameters = reportParameters.ToArray
            Me.AdditionalParameters = reportAdditionalParameters.ToArray
            Me.RunOnReportServer = True

            If (form("isExcelExport")) IsNot Nothing Then
                ' Only the first comma-separated entry is examined, since FormCollection joins
                ' repeated fields with commas, e.g. "1,false". That string is compared
                ' numerically: 1 calls Preview with an extra True argument, and 2 calls it without
                ' one.
                Dim isExcelExport As String() = form("isExcelExport").ToString().Split(",")
                If (isExcelExport(0) = 1) Then
                    Return Preview(True, isExcelExport(0), True)
                ElseIf (isExcelExport(0) = 2) Then
                    Return Preview(True, isExcelExport(0))
                End If
            Else
                Return Preview()
            End If
        End Function

    End Class
End Namespace

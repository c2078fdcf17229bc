' Serves the payment validation report. Index checks report rights and supplies the title list to
' the criteria form. DisplayReport maps the posted form onto a single stored procedure and report
' definition, then returns the inherited Preview result. OnActionExecuting registers validations
' before each action, pairing the batch range and both date ranges with range checks. Every
' parameter is sent on every request; there is no per-format branching.
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.Reports.ReportDefinitions
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
Public Class PaymentValidationReportController
        Inherits ReportController

        ''' <summary>
        ''' ObjectName is assigned before SetSecurityInformation is called, so that call sees this
        ''' report's name if it reads it.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ObjectName = "PaymentValidationReport"

            SetSecurityInformation()

        'Declare what validations that we want in place for this report
        Validator.Validations.Add(New ValidateInteger("BatchNumberFrom", "A valid beginning batch number is required."))
        Validator.Validations.Add(New ValidateInteger("BatchNumberTo", "A valid ending batch number is required."))
        ' Each bound is first checked as an integer on its own. The range rule then requires To to
        ' be at least From, e.g. 10 to 10 passes and 10 to 9 fails.
        Validator.Validations.Add(New ValidateNumericRange("BatchNumberFrom", "BatchNumberTo", "The ending batch number must be greater than or equal to the beginning batch number."))

        Validator.Validations.Add(New ValidateDate("ServiceStartDate", "A valid start date is required."))
        Validator.Validations.Add(New ValidateDate("ServiceStopDate", "A valid stop date is required."))
        ' Service and voucher windows are validated independently; neither constrains the other.
        Validator.Validations.Add(New ValidateDateRange("ServiceStartDate", "ServiceStopDate", "The stop date must be on or after the start date."))

        Validator.Validations.Add(New ValidateDate("VoucherStartDate", "A valid voucher start date is required."))
        Validator.Validations.Add(New ValidateDate("VoucherStopDate", "A valid voucher stop date is required."))
        Validator.Validations.Add(New ValidateDateRange("VoucherStartDate", "VoucherStopDate", "The voucher stop date must be on or after the voucher start date."))

        ' Set after every rule is added so the view receives the complete client-side set.
        ViewData("ClientSideValidations") = Me.Validator.ClientSideValidations
        End Sub

        Function Index() As ActionResult
            Try
                ' A ModelValidationException from the rights check shows the Error view instead of
                ' the criteria form.
                CAREDataRepository.CheckSecurityRightsReport()

            Dim menuDataItems As New Dictionary(Of Int16, String)
            menuDataItems.Add(1, "Pay Voucher")
            menuDataItems.Add(2, "Liability")
            ViewData("ReportTitle") = menuDataItems

                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)

                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        ''' <summary>
        ''' Builds the full parameter list from the form, fixes the procedure and report definition,
        ''' stores them on the controller and chooses a Preview overload from the export flag.
        ''' </summary>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult

            'Build out the parameters for the SQL Stored Procedure

        '@criDivisionID INT = NULL,
        '@criBatchIDStart INT = NULL,
        '@criBatchIDStop INT = NULL,
        '@criStartDate DATETIME = NULL,
        '@criStopDate DATETIME = NULL,
        '@criVoucherStartDate SMALLDATETIME = NULL,
        '@criVoucherStopDate SMALLDATETIME = NULL,
        '@criProgramGroupID INT = NULL,
        '@criProgramID INT = NULL,
        '@criUserID INT = NULL,
        '@criExcessPercentage DECIMAL(5,2) = NULL

        Dim reportParameters As New List(Of SqlParameter)
        ' Form field names differ from the parameter names: BatchNumberFrom/BatchNumberTo feed
        ' @criBatchIDStart/@criBatchIDStop, and ServiceStartDate/ServiceStopDate feed
        ' @criStartDate/@criStopDate. Blank integers fall back to 0, blank dates to DBNull.Value.
        reportParameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), System.Data.SqlDbType.Int), 0)))
        reportParameters.Add(New SqlParameter("@criBatchIDStart", DefaultIfEmpty(FixDataType(form("BatchNumberFrom"), System.Data.SqlDbType.Int), 0)))
        reportParameters.Add(New SqlParameter("@criBatchIDStop", DefaultIfEmpty(FixDataType(form("BatchNumberTo"), System.Data.SqlDbType.Int), 0)))
        reportParameters.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("ServiceStartDate"), System.Data.SqlDbType.Date), DBNull.Value)))
        reportParameters.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("ServiceStopDate"), System.Data.SqlDbType.Date), DBNull.Value)))
        reportParameters.Add(New SqlParameter("@criVoucherStartDate", DefaultIfEmpty(FixDataType(form("VoucherStartDate"), System.Data.SqlDbType.Date), DBNull.Value)))
        reportParameters.Add(New SqlParameter("@criVoucherStopDate", DefaultIfEmpty(FixDataType(form("VoucherStopDate"), System.Data.SqlDbType.Date), DBNull.Value)))
        reportParameters.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), System.Data.SqlDbType.Int), 0)))
        reportParameters.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), System.Data.SqlDbType.Int), 0)))
        reportParameters.Add(New SqlParameter("@criUserID", DefaultIfEmpty(FixDataType(form("UserID"), System.Data.SqlDbType.Int), 0)))
        ' Converted as Decimal, and like the integer fields it falls back to 0 rather than
        ' DBNull.Value.
        reportParameters.Add(New SqlParameter("@criExcessPercentage", DefaultIfEmpty(FixDataType(form("ExcessPercentage"), System.Data.SqlDbType.Decimal), 0)))

            ' Stays empty but is still assigned below, so AdditionalParameters gets a zero-length
            ' array rather than Nothing.
            Dim reportAdditionalParameters As New List(Of SqlParameter)

        Me.StoredProcedureName = "srptPaymentCalculation"
        Me.Report = New PaymentValidationReport
        Me.CriteriaData = form
        Me.Parameters = reportParameters.ToArray
        Me.AdditionalParameters = reportAdditionalParameters.ToArray

        ' The first comma-separated value of 1 adds a third True argument to Preview; 2 omits it.
        ' With no isExcelExport field, the parameterless Preview is used.
        If (form("isExcelExport")) IsNot Nothing Then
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

' Serves the fiscal transfer by voucher export month summary report. Before each action it
' registers the form's validation rules and security information. Index checks report rights and
' shows the criteria page. DisplayReport turns the posted criteria into stored procedure
' parameters. It fills the inherited Report, CriteriaData, StoredProcedureName, Parameters,
' AdditionalParameters and FileName properties before handing off to the inherited Preview.
Imports System.Web.Mvc
Imports CAREWeb.CAREWeb.Areas.Reports.Models
Imports CAREWeb.Utilities
Imports CAREData.ModelValidation
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class FiscalTransferByVoucherExportMonthSummaryReportController
        Inherits ReportController

        ''' <summary>
        ''' Runs ahead of every action in this controller, so Index and DisplayReport get the same
        ''' rules and security setup; the base call comes first.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            'sets the ObjectName for a report
            ObjectName = "FiscalTransferByVoucherExportMonthSummaryReport"
            Me.SetSecurityInformation()

            ' Division must be chosen. Voucher bounds must be integers with From not above To, so
            ' 100 to 90 is rejected and 90 to 100 passes. Both transfer dates must be present,
            ' valid and in order.
            Validator.Validations.Add(New Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New Validations.ValidateInteger("VoucherIDFrom", "A valid beginning voucher number is required."))
            Validator.Validations.Add(New Validations.ValidateInteger("VoucherIDTo", "A valid ending voucher number is required."))
            Validator.Validations.Add(New Validations.ValidateNumericRange("VoucherIDFrom", "VoucherIDTo", "The ending voucher number must be greater than or equal to the beginning voucher number."))
            Validator.Validations.Add(New Validations.ValidateDate("TransferDateFrom", "A valid beginning transfer date is required."))
            Validator.Validations.Add(New Validations.ValidateDate("TransferDateTo", "A valid ending transfer date is required."))
            Validator.Validations.Add(New Validations.ValidateDateRange("TransferDateFrom", "TransferDateTo", "The ending transfer date must be on or after the beginning transfer date."))
            Validator.Validations.Add(New Validations.ValidateNotEmpty("TransferDateFrom", "You must enter a beginning transfer date."))
            Validator.Validations.Add(New Validations.ValidateNotEmpty("TransferDateTo", "You must enter an ending transfer date."))
            ' Runs after every rule above has been added, so the client-side form handed to the
            ' view covers all of them.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        ''' <summary>
        ''' Default view loading the index view of the FiscalTransferByVoucherExportMonthSummaryReport folder
        ''' </summary>
        Function Index() As ActionResult
            ' A failed rights check arrives as a ModelValidationException. The catch records the
            ' errors, shows the message as a notice and renders the Error view instead of the
            ' criteria page.
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                ' Gives the view both the internal report name and the title it displays.
                ViewData("ReportName") = "FiscalTransferByVoucherExportMonthSummaryReport"
                ViewData("ReportDisplayName") = "Fiscal Transfer by Voucher Export Month Summary"

                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        ''' <summary>Displays the report in the report viewer.</summary>
        ''' <param name="form"> The contents needed for the report being processed.</param>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            ' A blank or missing field falls back to the second argument of DefaultIfEmpty: 0 for
            ' division, voucher and program bounds, 1 for data source, and DBNull for the two
            ' dates. The program range has no validation rule, so whatever is posted, or 0, goes
            ' straight to the procedure.
            Dim _parameters As List(Of SqlParameter) = New List(Of SqlParameter)
            _parameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            _parameters.Add(New SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), SqlDbType.Int), 1)))
            _parameters.Add(New SqlParameter("@criVoucherIDFrom", DefaultIfEmpty(FixDataType(form("VoucherIDFrom"), SqlDbType.Int), 0)))
            _parameters.Add(New SqlParameter("@criVoucherIDTo", DefaultIfEmpty(FixDataType(form("VoucherIDTo"), SqlDbType.Int), 0)))
            _parameters.Add(New SqlParameter("@criTransferDateFrom", DefaultIfEmpty(FixDataType(form("TransferDateFrom"), SqlDbType.Date), DBNull.Value)))
            _parameters.Add(New SqlParameter("@criTransferDateTo", DefaultIfEmpty(FixDataType(form("TransferDateTo"), SqlDbType.Date), DBNull.Value)))
            _parameters.Add(New SqlParameter("@criProgramIDFrom", DefaultIfEmpty(FixDataType(form("ProgramIDFrom"), SqlDbType.Int), 0)))
            _parameters.Add(New SqlParameter("@criProgramIDTo", DefaultIfEmpty(FixDataType(form("ProgramIDTo"), SqlDbType.Int), 0)))

            ' This report takes no extra parameters; the empty list becomes a zero-length array.
            Dim _additionalParameters As List(Of SqlParameter) = New List(Of SqlParameter)
            Report = New FiscalTransferByVoucherExportMonthSummaryReport()
            CriteriaData = form
            StoredProcedureName = "srptFiscalTransferByExportMonthSummary"
            Parameters = _parameters.ToArray()
            AdditionalParameters = _additionalParameters.ToArray()
            FileName = "FiscalTransferByExportMonthSummaryReport"

            'set excel related option if this is a excel export
            'isExcelExport's value format: ExcelVersion X, ShowSummary Y, AmountBlack Z
            'ex: '2,1,0'
            If form("isExcelExport") IsNot Nothing Then
                ' For '2,1,0' the split gives "2", "1" and "0". Only the first element is used, as
                ' Preview's second argument. The third argument is True whatever that value is.
                Dim isExcelExport = form("isExcelExport").ToString().Split(",")

                Return Preview(True, isExcelExport(0), True)
            Else
                ' With no export field posted, the report is shown using Preview's defaults.
                Return Preview()
            End If
        End Function

    End Class
End Namespace

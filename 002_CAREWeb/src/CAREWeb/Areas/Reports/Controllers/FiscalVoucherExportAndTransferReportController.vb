' Serves the fiscal voucher export and transfer report with the same flow as the month summary
' controller. Per-action setup adds validation rules and security, and Index checks rights before
' showing the criteria form. DisplayReport converts the posted form into parameters for
' srptFiscalVoucherExportAndTransfer. It sets the inherited report, criteria, parameter and file
' name properties before calling Preview.
Imports System.Web.Mvc
Imports CAREWeb.CAREWeb.Areas.Reports.Models
Imports CAREWeb.Utilities
Imports CAREData.ModelValidation
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class FiscalVoucherExportAndTransferReportController
        Inherits ReportController

        ''' <summary>
        ''' Runs before each action, so the rules below apply to both Index and DisplayReport; the
        ''' base setup runs first.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            'sets the ObjectName for a report
            ObjectName = "FiscalVoucherExportAndTransferReport"
            Me.SetSecurityInformation()

            ' Division must be chosen, and start and stop dates must be present, valid and
            ' ordered, so a stop date one day before the start date fails. Voucher bounds must be
            ' integers with From not above To.
            Validator.Validations.Add(New Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New Validations.ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New Validations.ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New Validations.ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New Validations.ValidateNotEmpty("StopDate", "You must enter a stop date."))
            Validator.Validations.Add(New Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            Validator.Validations.Add(New Validations.ValidateInteger("VoucherIDFrom", "A valid beginning voucher number is required."))
            Validator.Validations.Add(New Validations.ValidateInteger("VoucherIDTo", "A valid ending voucher number is required."))
            Validator.Validations.Add(New Validations.ValidateNumericRange("VoucherIDFrom", "VoucherIDTo", "The ending voucher number must be greater than or equal to the beginning voucher number."))
            ' Called only after all rules are added, so the client-side script given to the view
            ' includes each of them.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        ''' <summary>Default view loading the index view of the FiscalVoucherExportAndTransferReport folder</summary>
        Function Index() As ActionResult
            Try
                ' If this rights check fails, it throws a ModelValidationException, which the
                ' catch turns into a notice and the Error view.
                CAREDataRepository.CheckSecurityRightsReport()

                ' The view uses these entries for the internal name and the displayed title.
                ViewData("ReportName") = "FiscalVoucherExportAndTransferReport"
                ViewData("ReportDisplayName") = "Fiscal Voucher Export Transfer"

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
            ' Blank fields fall back to 0 for division, voucher bounds and program, 1 for data
            ' source, and DBNull for the dates. Program is a single ProgramID here, not a From/To
            ' pair as in the month summary report.
            Dim _parameters As List(Of SqlParameter) = New List(Of SqlParameter)
            _parameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            _parameters.Add(New SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), SqlDbType.Int), 1)))
            _parameters.Add(New SqlParameter("@criVoucherIDFrom", DefaultIfEmpty(FixDataType(form("VoucherIDFrom"), SqlDbType.Int), 0)))
            _parameters.Add(New SqlParameter("@criVoucherIDTo", DefaultIfEmpty(FixDataType(form("VoucherIDTo"), SqlDbType.Int), 0)))
            _parameters.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
            _parameters.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            _parameters.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))

            ' No extra parameters for this report, so AdditionalParameters is set to a zero-length
            ' array.
            Dim _additionalParameters As List(Of SqlParameter) = New List(Of SqlParameter)
            Report = New FiscalVoucherExportTransferReport()
            CriteriaData = form
            StoredProcedureName = "srptFiscalVoucherExportAndTransfer"
            Parameters = _parameters.ToArray()
            AdditionalParameters = _additionalParameters.ToArray()
            FileName = "FiscalVoucherExportTransferReport"

            'set excel related option if this is a excel export
            'isExcelExport's value format: ExcelVersion X, ShowSummary Y, AmountBlack Z
            'ex: '2,1,0'
            If form("isExcelExport") IsNot Nothing Then
                ' Only the first comma-separated value is read; for '2,1,0' that is "2".
                Dim isExcelExport = form("isExcelExport").ToString().Split(",")
                'Microsoft Word
                If isExcelExport(0) = 1 Then
                    ' A first value of 1 previews with the export value passed through and True as
                    ' the third argument.
                    Return Preview(True, isExcelExport(0), True)
                    'Microsoft Excel
                ElseIf isExcelExport(0) = 2 Then
                    ' A first value of 2 passes False as the third argument, the only difference
                    ' from the value-1 branch.
                    Return Preview(True, isExcelExport(0), False)
                End If
            Else
                ' When no export field is posted, the report is previewed with Preview's defaults.
                Return Preview()
            End If
        End Function
    End Class
End Namespace

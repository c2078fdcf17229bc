' Sets up and runs the Voucher Export File Summary report, and picks one of two layouts from a
' system option. Before each action, the controller registers division and date validations and
' puts their client-side form in ViewData. Index checks report rights and shows the filter page.
' DisplayReport always sends the start and stop dates, and reads VoucherExportFormat through the
' repository to choose the Norrodex or the standard report and procedure. It adds the division
' only for the standard one, stores everything in inherited members and calls Preview according to
' isExcelExport.
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREData.SecureRepository

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class VoucherExportFileSummaryReportController
        Inherits ReportController


        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            MyBase.OnActionExecuting(filterContext)
            ObjectName = "VoucherExportFileSummaryReport"
            SetSecurityInformation()


            ' These checks apply whichever export format is configured. Unlike the Voided Payment
            ' report, no DataSource check is registered.
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        End Sub
        ' GET: Reports/VoucherExportFileSummaryReport/

        Function Index() As ActionResult
            ' Only ModelValidationException is turned into a notice and the Error view.
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                ViewData("ReportName") = ObjectName
                ViewData("ReportDisplayName") = "Voucher Export File Summary"
                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try

        End Function
        ' that allows us to preview the report with the filters specified.
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            Dim Parameters As New List(Of SqlParameter)
            ' Both dates are added before the format is checked, so both branches send them, with
            ' DBNull.Value as the fallback.
            Parameters.Add(New SqlParameter("@criStartDate", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            Parameters.Add(New SqlParameter("@criStopDate", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
            ' No branch adds to AdditionalParameters, so it is stored empty.
            Dim AdditionalParameters As New List(Of SqlParameter)

            'Check the voucher export format to determine which report to run.
            If CAREDataRepository.GetSystemOption("VoucherExportFormat") = Enumerations.VoucherExportFormat.Norrodex Then
                ' For the Norrodex format the division is never passed, even though the form
                ' requires one. Only the two dates reach this procedure.
                Report = New VoucherExportFileSummaryReport_Norrodex
                StoredProcedureName = "srptVoucherExportFileSummary_Norrodex"
            Else
                ' In the standard branch the division is added after the two dates, with 0 as its
                ' fallback, so srptVoucherExportFileSummary receives three parameters.
                Parameters.Add(New SqlParameter("@criDivisionID", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
                Report = New VoucherExportFileSummaryReport
                StoredProcedureName = "srptVoucherExportFileSummary"
            End If

            ' The report, procedure and parameters chosen above are stored here, before Preview is
            ' called.
            CriteriaData = form
            Me.Parameters = Parameters.ToArray
            Me.AdditionalParameters = AdditionalParameters.ToArray
            FileName = ObjectName

            ' Only the first comma-separated value of isExcelExport selects the Preview call. For
            ' example, "2,2" leads to Preview(True, "2", False).
            If Not form("isExcelExport") Is Nothing Then
                Dim parts() = form("isExcelExport").ToString().Split(",")

                If parts(0) = 1 Then
                    Return Preview(True, parts(0), True)
                ElseIf parts(0) = 2 Then
                    Return Preview(True, parts(0), False)
                End If
            Else
                Return Preview(False, 0, False)
            End If

        End Function


    End Class
End Namespace

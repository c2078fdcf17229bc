' A controller for the payment summary report that collects criteria and hands them to the shared
' report preview. Before each action it checks that a division is selected, that both dates are
' valid and in order, and, unlike the export log report, that neither date is empty. Index checks
' report rights and shows the criteria view or the Error view. DisplayReport maps the dates to the
' ledger date parameters of srptPaymentSummary and adds division, data source and program. It then
' sets the inherited report properties and picks the Preview mode from isExcelExport.
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.Reports.Models

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class PaymentSummaryReportController
        Inherits ReportController
        ''' <summary>
        ''' ObjectName is set before SetSecurityInformation is called, and all six validations are
        ''' added before their client-side form is copied into ViewData.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "PaymentSummaryReport"
            SetSecurityInformation()

            ' Validations
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The stop date cannot occur earlier than the start date."))
            ' These non-empty checks make blank dates fail, which the date and range checks above
            ' do not require on their own.
            Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter a stop date."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations
        End Sub

        Function Index() As ActionResult
            Try
                ' A ModelValidationException from the rights check is registered, shown as a
                ' notice, and answered with the Error view.
                CAREDataRepository.CheckSecurityRightsReport()
                Return View()
            Catch vex As ModelValidationException
                'register the error and redirect
                ProcessValidationErrors(vex, CAREDataRepository)
                DisplayNotice(vex.Message)
                Return View("Error")
            End Try
        End Function

        Function DisplayReport(form As FormCollection) As ActionResult
            Dim parms As New List(Of SqlParameter)
            ' The StartDate and StopDate form fields feed @criLedgerStartDate and
            ' @criLedgerStopDate. DBNull.Value is the DefaultIfEmpty fallback.
            parms.Add(New SqlParameter("@criLedgerStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), 31), DBNull.Value)))
            parms.Add(New SqlParameter("@criLedgerStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), 31), DBNull.Value)))
            parms.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), 8), 0)))
            ' DataSource falls back to 1. ProgramID falls back to 0 and has no validation of its
            ' own.
            parms.Add(New SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), 8), 1)))
            parms.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), 8), 0)))

            Report = New PaymentSummaryReport()
            CriteriaData = form
            StoredProcedureName = "srptPaymentSummary"
            Parameters = parms.ToArray
            FileName = "PaymentSummaryReport"

            If form("isExcelExport") IsNot Nothing Then
                ' The form value is split on commas, so when the field is posted twice only its
                ' first value picks the export call. 1 and 2 select the two export calls, and a
                ' missing field gives Preview(False, 0, False).
                Dim isExcelExport() = form("isExcelExport").ToString().Split(",")
                If isExcelExport(0) = 1 Then
                    Return Preview(True, CInt(isExcelExport(0)), True)
                ElseIf isExcelExport(0) = 2 Then
                    Return Preview(True, CInt(isExcelExport(0)), False)
                End If
            Else
                Return Preview(False, 0, False)
            End If
        End Function
    End Class
End Namespace

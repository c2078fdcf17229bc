' A controller for the payment export log report with the same flow as its sibling report
' controllers. Before each action it adds checks that a division is selected, that both dates are
' valid and that the stop date is not before the start date. Index checks report rights and shows
' either the criteria view or the Error view. DisplayReport passes the form's start and stop
' dates, division and data source to srptPaymentExportLog, sets the inherited report properties,
' and picks the Preview mode from isExcelExport.
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.Reports.Models

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class PaymentExportLogReportController
        Inherits ReportController
        ''' <summary>
        ''' ObjectName must be set before SetSecurityInformation is called. The four validations
        ''' must be added before ClientSideValidations is copied into ViewData.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "PaymentExportLogReport"
            SetSecurityInformation()

            ' Validations
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            ' This cross-field check compares StartDate with StopDate. Neither date is checked
            ' here for being non-empty.
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The stop date cannot occur earlier than the start date."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations
        End Sub

        Function Index() As ActionResult
            Try
                ' A ModelValidationException from the rights check is registered and shown as a
                ' notice, and then the Error view is returned.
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
            ' The raw form dates go through FixDataType with code 31, with DBNull.Value as the
            ' fallback for an empty value.
            parms.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), 31), DBNull.Value)))
            parms.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), 31), DBNull.Value)))
            parms.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), 8), 0)))
            ' DataSource falls back to 1 rather than 0, unlike the division ID.
            parms.Add(New SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), 8), 1)))

            Report = New PaymentExportLogReport()
            CriteriaData = form
            StoredProcedureName = "srptPaymentExportLog"
            Parameters = parms.ToArray
            FileName = "PaymentExportLogReport"

            If form("isExcelExport") IsNot Nothing Then
                ' Only the first comma-separated value of isExcelExport is used: 1 and 2 pick the
                ' two export calls, and an absent field picks the plain preview.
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

' Shows the bank account setup listing as a report. Index checks report rights before it shows the
' criteria page. DisplayReport fills the inherited report state (report object, stored procedure,
' empty parameter list, file name) and then hands off to Preview. OnActionExecuting runs first on
' each request, so the security object is already set when either action checks rights.
Namespace CAREWeb.Areas.Reports.Controllers
    Public Class BankAccountReportController
        Inherits ReportController


        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ' The setup listing is seen with the rights on its setup screen.
            SetSecurityInformation("SetupBankAccountForm")
        End Sub

        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                Return View()
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            Dim parameter As New List(Of SqlClient.SqlParameter)
            Report = New SetupBankAccountReport
            CriteriaData = form
            StoredProcedureName = "srptBankAccount_CARENet"
            Parameters = parameter.ToArray
            FileName = "BankReport"
            ' A repeated isExcelExport field arrives comma-joined, e.g. "1,1", so only the first
            ' value is converted; non-numeric text makes CInt throw.
            If form("isExcelExport") IsNot Nothing Then
                Dim isExcel As String() = form("isExcelExport").ToString().Split(","c)
                Return Preview(True, CInt(isExcel(0)), True)
            Else
                Return Preview()
            End If
        End Function

    End Class
End Namespace

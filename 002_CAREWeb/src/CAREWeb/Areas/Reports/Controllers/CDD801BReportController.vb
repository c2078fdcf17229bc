' Serves a monthly family report. Before every action it registers form validations, and Index
' shows the criteria page after a security check. DisplayReport fills the base controller's report
' settings and then calls Preview. Those settings are shared state that Preview reads, so each one
' is assigned before any Preview call.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class CDD801BReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ObjectName = "CDD801BReport"
            SetSecurityInformation()

            Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("Month", "You must select a month."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("Year", "You must select a year."))
            ' Taken after all three rules are added, so the view receives every rule.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()

                Return View()
            Catch excpError As ModelValidationException
                ' A rights failure shows the Error view instead of the criteria page.
                ProcessValidationErrors(excpError, CAREDataRepository)
                DisplayNotice(excpError.Message)
                Return View("Error")
            End Try
        End Function

        Function DisplayReport(form As FormCollection) As ActionResult
            Dim AdditionalParameters As New List(Of System.Data.SqlClient.SqlParameter)

            ' These go alongside the criteria parameters rather than in SetCriteria.
            AdditionalParameters.Add(New System.Data.SqlClient.SqlParameter("_PopulateProviderPaymentData", Utilities.GetCheckboxValue(form("PopulateProviderPaymentData"))))
            AdditionalParameters.Add(New System.Data.SqlClient.SqlParameter("_UserID", CAREDataRepository.UserID))

            Report = New CDD801BReport
            CriteriaData = form
            StoredProcedureName = "srptCDD801B"
            Parameters = SetCriteria(form)
            Me.AdditionalParameters = AdditionalParameters.ToArray
            FileName = "CDD801BReport"
            Timeout = 3600

            If form("isExcelExport") IsNot Nothing Then
                ' The posted value may hold several comma-separated entries, but only the first
                ' one picks the export mode.
                Dim arryOptions As String() = form("isExcelExport").ToString.Split(",")

                ' The string is compared to an integer through VB conversion, so "1" matches. Only
                ' "1" and "2" reach an export Preview, and they differ only in the third argument.
                If arryOptions(0) = 1 Then
                    Return Preview(True, arryOptions(0), True)
                ElseIf arryOptions(0) = 2 Then
                    Return Preview(True, arryOptions(0), False)
                End If
            Else
                Return Preview()
            End If
        End Function

        Function SetCriteria(form As FormCollection) As System.Data.SqlClient.SqlParameter()
            ' Both dates come from the same first-of-month value. Month 4 starts on the 1st of
            ' April of the chosen year and stops at that month's last day. An empty family ID
            ' falls back to 0.
            Return {
                New System.Data.SqlClient.SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), 0)),
                New System.Data.SqlClient.SqlParameter("@criStartDate", DateSerial(form("Year"), form("Month"), 1)),
                New System.Data.SqlClient.SqlParameter("@criStopDate", LastDayOfMonth(DateSerial(form("Year"), form("Month"), 1))),
                New System.Data.SqlClient.SqlParameter("@criUseHeader", FixDataType(form("UseCDD801AHeader"), SqlDbType.Bit))
            }
        End Function

    End Class
End Namespace

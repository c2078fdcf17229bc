' Produces the Child Care Facility Roster. OnActionExecuting sets ObjectName, which names both the
' security object and later the export file. It also registers the division, date range, provider
' and agency-owned-center rules along with their client-side form. Index proposes next week's
' Monday to Friday as the default dates. DisplayReport turns the posted criteria into stored
' procedure parameters and chooses between the plain preview and two Excel variants.
Namespace CAREWeb.Areas.Reports.Controllers
    Public Class LIC9040ReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ' FileName in DisplayReport reads this value too, so renaming it changes both the
            ' rights lookup and the download name.
            ObjectName = "LIC9040Report"
            SetSecurityInformation()

            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StopDate", "You must enter a stop date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmptyListItem("AgencyOwnedCenter", "You must select an agency owned center filter."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                ' DayOfWeek counts Sunday as 0, so subtracting it lands on this week's Sunday;
                ' +1+7 gives next Monday and +5+7 gives next Friday. On a Wednesday (3) that is
                ' today+5 and today+9; on a Sunday (0) it is today+8 and today+12, not tomorrow.
                ViewData("StartDate") = DateAdd(DateInterval.Day, 0 - Date.Today.DayOfWeek + 1 + 7, Date.Today)
                ViewData("StopDate") = DateAdd(DateInterval.Day, 0 - Date.Today.DayOfWeek + 5 + 7, Date.Today)
                ViewData("ReportName") = "LIC9040Report"
                ViewData("ReportDisplayName") = "Child Care Facility Roster"
                Return View()
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        Function DisplayReport(form As FormCollection) As ActionResult
            Dim parameter As New List(Of SqlClient.SqlParameter)
            parameter.Add(New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            parameter.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            ' Unlike the ID filters, the agency-owned-center choice gets 1 as its empty default
            ' instead of 0.
            parameter.Add(New SqlClient.SqlParameter("@criAgencyOwnedCenter", DefaultIfEmpty(FixDataType(form("AgencyOwnedCenter"), SqlDbType.TinyInt), 1)))
            parameter.Add(New SqlClient.SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            parameter.Add(New SqlClient.SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))

            Report = New LIC9040Report
            CriteriaData = form
            StoredProcedureName = "srptLIC9040Report"
            Parameters = parameter.ToArray
            ' Only this report among the controllers here sets Timeout.
            Timeout = 2400
            FileName = ObjectName

            ' The first comma-separated isExcelExport value picks the call: 1 and 2 both export
            ' but pass True and False as the third argument, and any other number reaches Return
            ' Nothing.
            If form("isExcelExport") IsNot Nothing Then
                Dim isExcel As String() = form("isExcelExport").ToString().Split(","c)
                If CDbl(isExcel(0)) = 1 Then
                    Return Preview(True, CInt(isExcel(0)), True)
                ElseIf CDbl(isExcel(0)) = 2 Then
                    Return Preview(True, CInt(isExcel(0)), False)
                End If
            Else
                Return Preview()
            End If
            Return Nothing
        End Function
    End Class
End Namespace

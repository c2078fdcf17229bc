' Runs the daily meal count report. OnActionExecuting runs before each action: it names the
' secured object as "MealCountReport" and registers the start and stop date checks, whose
' client-side form goes to the view. Index offers next week's Monday to Friday as the default
' range. DisplayReport turns the posted criteria into parameters for srptMealCount and stores them
' with a DailyMealCountReport on the base controller. It then hands off to Preview for on-screen
' or Excel output. MealCountReportController uses the same object name, procedure and file name;
' only the report class differs.
Imports System.Web.Mvc
Imports CAREWeb.Utilities
Imports CAREWeb.CAREWeb.Areas.Reports.ReportModels
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class DailyMealCountReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "MealCountReport"
            SetSecurityInformation()

            ' Both dates must be present and valid, and StopDate must not come before StartDate;
            ' the same rule set feeds ViewData for the client-side checks.
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StopDate", "You must enter a stop date."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations
        End Sub

        Function Index() As ActionResult
            Try
                ' DayOfWeek counts Sunday as 0, so -DayOfWeek + 8 always lands on the Monday of
                ' the following week: a Wednesday (3) moves +5 days, a Sunday (0) +8, a Saturday
                ' (6) +2.
                ViewData("StartDate") = DateAdd(DateInterval.Day, -System.DateTime.Today.DayOfWeek + 1 + 7, System.DateTime.Today)
                ' The offset is 4 more than the start's, which gives the Friday of that same week.
                ViewData("StopDate") = DateAdd(DateInterval.Day, -System.DateTime.Today.DayOfWeek + 5 + 7, System.DateTime.Today)

                ' Only a ModelValidationException is caught here; any other exception propagates
                ' out of the action.
                CAREDataRepository.CheckSecurityRightsReport()
                Return View()


            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                Dim strMessage As String = ex.Message
                DisplayNotice(strMessage)
                Return View("Error")
            End Try
        End Function
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            Dim sqlParametersList As New List(Of SqlClient.SqlParameter)
            ' FixDataType converts each criterion to its SQL type, and the second DefaultIfEmpty
            ' argument is the fallback: 0 for the ID filters, 1 for AgencyOwnedCenter and
            ' DBNull.Value for the dates.
            sqlParametersList.Add(New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            sqlParametersList.Add(New SqlClient.SqlParameter("@criAgencyOwnedCenter", DefaultIfEmpty(FixDataType(form("AgencyOwnedCenter"), SqlDbType.Int), 1)))
            sqlParametersList.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            sqlParametersList.Add(New SqlClient.SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
            sqlParametersList.Add(New SqlClient.SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            sqlParametersList.Add(New SqlClient.SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))

            ' All five base-controller members are assigned before Preview is called.
            Report = New DailyMealCountReport
            CriteriaData = form
            StoredProcedureName = "srptMealCount"
            Parameters = sqlParametersList.ToArray
            FileName = "MealCountReport"

            If form("isExcelExport") IsNot Nothing Then
                ' A key posted more than once arrives comma-joined, so only the first value picks
                ' the mode: 1 gives Preview(True, value, True) and 2 gives Preview(True, value,
                ' False).
                Dim isExcelExport As String() = form("isExcelExport").ToString().Split(",")
                If isExcelExport(0) = 1 Then
                    Return Preview(True, isExcelExport(0), True)
                ElseIf isExcelExport(0) = 2 Then
                    Return Preview(True, isExcelExport(0), False)
                End If
            Else
                ' With no isExcelExport field, the report is previewed with export off.
                Return Preview(False, 0, False)
            End If

        End Function
    End Class
End Namespace

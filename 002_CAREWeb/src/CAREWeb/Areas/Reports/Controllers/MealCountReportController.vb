' Runs the meal count report. It matches DailyMealCountReportController in validations, default
' dates, procedure and file name, but renders through MealCountReport. OnActionExecuting names the
' secured object and registers the date rules, whose client-side form goes to the view. Index
' proposes next week's Monday to Friday after the rights check. DisplayReport builds the
' srptMealCount parameters, sets the base-controller report fields and hands off to Preview.
Imports System.Web.Mvc
Imports CAREWeb.Utilities
Imports CAREWeb.CAREWeb.Areas.Reports.ReportModels
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class MealCountReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "MealCountReport"
            SetSecurityInformation()

            ' Both dates must be present and valid, and StopDate must be on or after StartDate;
            ' the rule set is also published for client-side checking.
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StopDate", "You must enter a stop date."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations
        End Sub

        Function Index() As ActionResult
            Try
                ' With Sunday as 0, -DayOfWeek + 8 lands on the next week's Monday: a Tuesday (2)
                ' moves +6 days, a Sunday (0) +8.
                ViewData("StartDate") = DateAdd(DateInterval.Day, -System.DateTime.Today.DayOfWeek + 1 + 7, System.DateTime.Today)
                ' Adding 4 more days than the start gives that week's Friday.
                ViewData("StopDate") = DateAdd(DateInterval.Day, -System.DateTime.Today.DayOfWeek + 5 + 7, System.DateTime.Today)

                ' A ModelValidationException goes through ProcessValidationErrors and its message
                ' is shown with the Error view; other exceptions are not caught.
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
            ' FixDataType converts each value, and DefaultIfEmpty supplies the fallback: 0 for
            ' IDs, 1 for AgencyOwnedCenter and DBNull.Value for the dates.
            sqlParametersList.Add(New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            sqlParametersList.Add(New SqlClient.SqlParameter("@criAgencyOwnedCenter", DefaultIfEmpty(FixDataType(form("AgencyOwnedCenter"), SqlDbType.Int), 1)))
            sqlParametersList.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            sqlParametersList.Add(New SqlClient.SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
            sqlParametersList.Add(New SqlClient.SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            sqlParametersList.Add(New SqlClient.SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))

            ' Report, criteria, procedure, parameters and file name are all assigned before
            ' Preview reads the request.
            Report = New MealCountReport
            CriteriaData = form
            StoredProcedureName = "srptMealCount"
            Parameters = sqlParametersList.ToArray
            FileName = "MealCountReport"

            If form("isExcelExport") IsNot Nothing Then
                ' Repeated keys arrive comma-joined, so the first value decides: 1 gives
                ' Preview(True, value, True) and 2 gives Preview(True, value, False).
                Dim isExcelExport As String() = form("isExcelExport").ToString().Split(",")
                If isExcelExport(0) = 1 Then
                    Return Preview(True, isExcelExport(0), True)
                ElseIf isExcelExport(0) = 2 Then
                    Return Preview(True, isExcelExport(0), False)
                End If
            Else
                ' A missing export field means a plain preview.
                Return Preview(False, 0, False)
            End If

        End Function
    End Class
End Namespace

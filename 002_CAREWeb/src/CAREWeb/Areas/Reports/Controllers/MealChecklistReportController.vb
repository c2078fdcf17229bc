' Builds the meal checklist report for one selected month and meal type. Validation rules are
' registered before each action and exposed to the view for client-side checks. Index checks
' report rights and shows the criteria form. DisplayReport maps the posted filters to stored
' procedure arguments, keeps the meal type and eligibility checkbox as separate report settings,
' then calls Preview for on-screen display or export.
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.SqlClient
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class MealChecklistReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "MealChecklistReport"
            SetSecurityInformation()

            ' implement the validations for the form submission
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("Month", "You must select a month."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("Year", "You must select a year."))
            ' Meal type is required here because DisplayReport passes it on as a report setting.
            Validator.Validations.Add(New ValidateNotEmptyListItem("MealType", "You must select an meal type."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                Return View()
            Catch ex As ModelValidationException
                ' Rights failures arrive as a ModelValidationException and end on the Error view
                ' with the message shown as a notice.
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        Function DisplayReport(form As FormCollection) As ActionResult
            Dim MyParams As New List(Of SqlParameter)
            ' Year 2024 and Month 11 start the window on 1 November 2024; the stop date comes from
            ' the same first day, so both bounds stay in one month.
            MyParams.Add(New SqlParameter("@criStartDate", DateSerial(CInt(form("Year")), CInt(form("Month")), 1)))
            MyParams.Add(New SqlParameter("@criStopDate", LastDayOfMonth(DateSerial(CInt(form("Year")), CInt(form("Month")), 1))))
            ' Blank division, provider, classroom or specialist filters are sent as 0.
            MyParams.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), 8), 0)))
            MyParams.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), 8), 0)))
            MyParams.Add(New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), 8), 0)))
            MyParams.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), 8), 0)))

            Dim AdditionalParams As New List(Of SqlParameter)
            ' Meal type is converted as VarChar and falls back to Nothing rather than 0, unlike
            ' the numeric ID filters.
            AdditionalParams.Add(New SqlParameter("_MealType", DefaultIfEmpty(FixDataType(form("MealType"), SqlDbType.VarChar), Nothing)))
            AdditionalParams.Add(New SqlParameter("_HideEligibility", GetCheckboxValue(form("HideEligibility"))))

            Report = New MealChecklistReport
            CriteriaData = form
            StoredProcedureName = "srptMealChecklist"
            Parameters = MyParams.ToArray
            AdditionalParameters = AdditionalParams.ToArray
            FileName = "MealChecklistReport"
            ' Set far lower than the 8600 used by the enrollment attendance register controller.
            Timeout = 120
            If form("isExcelExport") IsNot Nothing Then
                ' Only the first comma-separated value counts; 1 and 2 both export and differ only
                ' in Preview's third argument.
                Dim Temp() = form("isExcelExport").ToString.Split(","c)
                If Temp(0) = 1 Then Return Preview(True, CInt(Temp(0)), True)
                If Temp(0) = 2 Then Return Preview(True, CInt(Temp(0)), False)
            Else
                Return Preview(False, 0, False)
            End If
        End Function

    End Class
End Namespace

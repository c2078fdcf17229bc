' Builds the enrollment and attendance register report for one selected month. Before each action
' the controller registers its form rules and publishes their client-side form to the view. Index
' checks report rights and shows the criteria form. DisplayReport turns the posted form into
' stored procedure arguments plus extra checkbox settings, stores them on the base controller with
' the report object, and hands off to Preview to show or export the result.
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.SqlClient
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class EnrollmentAttendanceRegisterReportController
        Inherits ReportController

        ''' <summary>
        ''' Runs before every action, so the rule list is rebuilt on each request after the base
        ''' setup. The month and year rules matter because DisplayReport converts those fields with
        ''' CInt.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "EnrollmentAttendanceRegisterReport"
            SetSecurityInformation()

            ' implement the validations for the form submission
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("Month", "You must select a month."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("Year", "You must select a year."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        Function Index() As ActionResult
            Try
                ' A failed rights check surfaces as a ModelValidationException, which the catch
                ' turns into a notice and the Error view.
                CAREDataRepository.CheckSecurityRightsReport()
                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        Function DisplayReport(form As FormCollection) As ActionResult
            Dim MyParams As New List(Of SqlParameter)
            ' Optional filters left blank are sent as 0 rather than null.
            MyParams.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), 8), 0)))
            ' The window is the whole selected month: Year 2024 and Month 3 give a start of 1
            ' March 2024, and the stop date is derived from that same first day.
            MyParams.Add(New SqlParameter("@criStartDate", DateSerial(CInt(form("Year")), CInt(form("Month")), 1)))
            MyParams.Add(New SqlParameter("@criStopDate", LastDayOfMonth(DateSerial(CInt(form("Year")), CInt(form("Month")), 1))))
            MyParams.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), 8), 0)))
            MyParams.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), 8), 0)))
            MyParams.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), 8), 0)))
            MyParams.Add(New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), 8), 0)))
            MyParams.Add(New SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), 20), 0)))

            Dim AdditionalParams As New List(Of SqlParameter)
            ' These names have no @ prefix and go into AdditionalParameters, not Parameters, so
            ' they are kept apart from the stored procedure arguments.
            AdditionalParams.Add(New SqlParameter("_ShowTotalPaymentsByDivision", GetCheckboxValue(form("ShowTotalPaymentsByDivision"))))
            AdditionalParams.Add(New SqlParameter("_ShowCriteria", GetCheckboxValue(form("ShowCriteria"))))

            Report = New EnrollmentAttendanceRegisterReport
            CriteriaData = form
            StoredProcedureName = "srptEnrollmentAttendanceRegister"
            Parameters = MyParams.ToArray
            AdditionalParameters = AdditionalParams.ToArray
            Timeout = 8600
            RunOnReportServer = True
            FileName = "EnrollmentAttendanceRegisterReport"

            If form("isExcelExport") IsNot Nothing Then
                ' A field posted more than once arrives comma-joined, so only the first value is
                ' read. It is compared numerically, and 1 and 2 both request an export, differing
                ' only in Preview's third argument.
                Dim Temp() = form("isExcelExport").ToString.Split(","c)
                If Temp(0) = 1 Then Return Preview(True, CInt(Temp(0)), True)
                If Temp(0) = 2 Then Return Preview(True, CInt(Temp(0)), False)
            Else
                Return Preview(False, 0, False)
            End If
        End Function

    End Class
End Namespace

' Serves the enrollment activity report. The action filter registers security and validation rules
' for every request. Index opens the criteria page with the current calendar month filled in.
' DisplayReport turns the posted criteria into typed parameters for the srptEnrollmentActivity
' stored procedure and then hands off to the inherited Preview method. The report object,
' criteria, procedure name, parameters and file name are stored on inherited members, so all of
' them are set before Preview is called.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.Reports.Models
Imports System.Web.Mvc
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class EnrollmentActivityReportController
        Inherits ReportController

        ''' <summary>
        ''' Runs before each action, so Index and DisplayReport share one validation set. The base
        ''' call comes first, and ObjectName is already in place when SetSecurityInformation runs.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            Me.ObjectName = "EnrollmentActivityReport"
            Me.SetSecurityInformation()

            Me.Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Me.Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Me.Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Me.Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            ' The range rule compares the two named fields. Blank dates are caught by the NotEmpty
            ' rules that follow, which are kept separate from the format and range checks.
            Me.Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            Me.Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter a start date."))
            Me.Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter a stop date."))

            ' The client-side form of the same rules goes to the view, so the criteria page can
            ' check input before posting.
            Me.ViewData("ClientSideValidations") = Me.Validator.ClientSideValidations
        End Sub

        Function Index() As ActionResult

            Try

                Me.CAREDataRepository.CheckSecurityRightsReport()

                Dim currentDateTime As DateTime = DateTime.Now
                ' First day of the current month. For example, any day in a 30-day month gives day
                ' 1 of that month.
                Dim StartDate As DateTime = New DateTime(currentDateTime.Year, currentDateTime.Month, 1)

                Me.ViewData("StartDate") = DateAdd(DateInterval.Month, 0, StartDate)
                ' Adding one month to day 1 and stepping back one day gives the month's last day.
                ' Day 1 of a 30-day month becomes day 1 of the next month, then day 30. Adding
                ' zero months to the start leaves it unchanged.
                Me.ViewData("StopDate") = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, StartDate))

                Return MyBase.View()

            Catch ex As ModelValidationException

                ' When a ModelValidationException is thrown, for example by the rights check, it
                ' is reported through the shared error handling and the Error view is shown
                ' instead of the criteria page.
                Me.ProcessValidationErrors(ex, Me.CAREDataRepository)

                Dim message As String = ex.Message
                Me.DisplayNotice(message)

                Return MyBase.View("Error")

            End Try

        End Function

        Public Function DisplayReport(ByVal form As FormCollection) As ActionResult

            '-----------------------------------------------------------
            ' DisplayReport
            '-----------------------------------------------------------

            Dim parms As New List(Of SqlParameter)

            ' Each criterion is converted to its SQL type. When empty, IDs fall back to 0 and
            ' dates to DBNull, so the procedure always receives all nine parameters. @criSubReport
            ' is fixed at 0.
            parms.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            parms.Add(New SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            parms.Add(New SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
            parms.Add(New SqlParameter("@criProgramGroupID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
            parms.Add(New SqlParameter("@criProgramID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
            parms.Add(New SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            parms.Add(New SqlParameter("@criClassroomID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
            parms.Add(New SqlParameter("@criSpecialistID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("SpecialistID"), SqlDbType.Int), 0)))
            parms.Add(New SqlParameter("@criSubReport", 0))

            Me.Report = New EnrollmentActivityReport
            Me.CriteriaData = form
            Me.StoredProcedureName = "srptEnrollmentActivity"
            Me.Parameters = parms.ToArray
            Me.FileName = "EnrollmentActivityReport"

            If form("isExcelExport") IsNot Nothing Then
                ' Only the first comma-separated value is used. It is compared with 1 and 2
                ' through VB's implicit string-to-number conversion: "1" exports with the third
                ' Preview argument True, and "2" exports with it False.
                Dim exportValues() As String = form("isExcelExport").ToString.Split(",")
                If exportValues(0) = 1 Then
                    Return Me.Preview(True, exportValues(0), True)
                ElseIf exportValues(0) = 2 Then
                    Return Me.Preview(True, exportValues(0), False)
                End If
            Else
                ' With no isExcelExport field, the report is rendered as a normal preview with no
                ' export.
                Return Me.Preview(False, 0, False)  'just do regular preview
            End If
        End Function

    End Class
End Namespace

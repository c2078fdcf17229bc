Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class FoodProgramSnackReportController
        Inherits ReportController
#Region "Controller Setup"
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ObjectName = "FoodProgramSnackReport"

            'Set security information (used to check security rights)
            SetSecurityInformation()

            'Add any control validations
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))

            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            ' A stop date equal to the start date passes this range check, so a single-day report
            ' is allowed.
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))

            Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter a stop date."))

            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))

            'Require client validation in views

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub
#End Region

#Region "Default page for the report"
        Function Index() As ActionResult
            Try
                'Check security rights for run report
                CAREDataRepository.CheckSecurityRightsReport()

                'Set labels on the index (request criteria) page
                'Set any defaults (calculated values) before the view is displayed
                'Setting default values here will overwrite any values in the ViewData
                ViewData("StartDate") = DateAdd(DateInterval.Day, 0 - Date.Today.DayOfWeek + 1 + 7, Date.Today)
                ' Start and stop default to Monday and Friday of next week. DayOfWeek counts
                ' Sunday as 0, so on a Wednesday (3) the offsets are -3+1+7 = 5 and -3+5+7 = 9
                ' days. On a Sunday the start is eight days out, not tomorrow.
                ViewData("StopDate") = DateAdd(DateInterval.Day, 0 - Date.Today.DayOfWeek + 5 + 7, Date.Today)

                'You need to set report name and display name in the index view
                ViewData("ReportName") = ObjectName
                ViewData("ReportDisplayName") = "Food Program Snack"

                'Add any additional ViewData values before rendering the view

                Return View()
            Catch ex As ModelValidationException
                'NOTE: This does not happen normally for the Index and DisplayReport
                ProcessValidationErrors(ex, CAREDataRepository)
                ' Only ModelValidationException is caught, so any other exception from the
                ' security check propagates.
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function
#End Region

#Region "Display report here"
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            'Build parameters from form values
            '   Use FixDataType and FixDefaultDate to convert empty parameters
            Dim Parameters As New List(Of SqlParameter) From {
                New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)),
                New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)),
                New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)),
                New SqlParameter("@criAgencyOwnedCenter", DefaultIfEmpty(FixDataType(form("AgencyOwnedCenter"), SqlDbType.TinyInt), 1)),
                New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)),
                New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)),
                New SqlParameter("@criSortChild", DefaultIfEmpty(FixDataType(form("SortBy"), SqlDbType.TinyInt), 0))
            }

            Dim AdditionalParameters As New List(Of SqlParameter)

            'Initialize the Report object
            Report = New FoodProgramSnackReport

            'The variable CriteriaData is published automatically when the criteria form is submitted.
            ' It is available to the default data extraction if the stored procedure name is "Default"
            CriteriaData = form

            'Set stored procedure name here
            StoredProcedureName = "srptInitialSheet"

            'Add report parameters into the parameter list using the assigned parameter name
            Me.Parameters = Parameters.ToArray()

            Me.AdditionalParameters = AdditionalParameters.ToArray()

            FileName = ObjectName

            If form("isExcelExport") IsNot Nothing Then
                Dim args = form("isExcelExport").ToString().Split(",")
                ' Only the first comma-separated value of isExcelExport counts. 1 and 2 both
                ' export and differ only in the third Preview argument. Any other value falls
                ' through to Return Nothing.
                If args(0) = 1 Then
                    Return Preview(True, args(0), True)
                ElseIf args(0) = 2 Then
                    Return Preview(True, args(0), False)
                End If
            Else
                Return Preview()
            End If

            Return Nothing
        End Function
#End Region
    End Class
End Namespace

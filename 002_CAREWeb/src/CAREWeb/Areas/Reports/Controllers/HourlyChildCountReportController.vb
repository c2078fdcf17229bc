Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class HourlyChildCountReportController
        Inherits ReportController
#Region "Controller Setup"
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ObjectName = "HourlyChildCountReport"

            'Set security information (used to check security rights)
            SetSecurityInformation()

            'Add any control validations
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))

            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))

            Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter a stop date."))

            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            ' Unlike the snack report, this report requires a choice of agency owned center
            ' filter.
            Validator.Validations.Add(New ValidateNotEmptyListItem("AgencyOwnedCenter", "You must select an agency owned center filter."))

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
                ' Same defaults as the snack report: Monday and Friday of next week, counted from
                ' DayOfWeek with Sunday as 0.
                ViewData("StopDate") = DateAdd(DateInterval.Day, 0 - Date.Today.DayOfWeek + 5 + 7, Date.Today)

                ' The criteria view gets the current format option. DisplayReport reads the option
                ' again instead of taking it from the posted form.
                ViewData("ReportFormatOption") = CAREDataRepository.GetSystemOption("HourlyChildCountFormat")

                'You need to set report name and display name in the index view
                ViewData("ReportName") = ObjectName
                ViewData("ReportDisplayName") = "Hourly Child Count"

                'Add any additional ViewData values before rendering the view

                Return View()
            Catch ex As ModelValidationException
                'NOTE: This does not happen normally for the Index and DisplayReport
                ProcessValidationErrors(ex, CAREDataRepository)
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
                New SqlParameter("@criChildCareCenter", DefaultIfEmpty(FixDataType(form("AgencyOwnedCenter"), SqlDbType.TinyInt), 1)),
                New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)),
                New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value))
            }

            ' A missing ReportFormat field converts to 0. Text that is not a whole number from 0
            ' to 255 throws here, before any report is built.
            Dim format As Byte = Convert.ToByte(form("ReportFormat"))

            ' Only format 0 sends @criSortBy, so procedures run for any other format get no sort
            ' parameter.
            If format = 0 Then
                Parameters.Add(New SqlParameter("@criSortBy", DefaultIfEmpty(FixDataType(form("SortBy"), SqlDbType.TinyInt), 0)))
            End If

            Dim AdditionalParameters As New List(Of SqlParameter)

            'Initialize the Report object
            Select Case CType(CAREDataRepository.GetSystemOption("HourlyChildCountFormat"), Enumerations.HourlyChildCountReportFormat)

                ' The report class and procedure follow the HourlyChildCountFormat system option
                ' as it stands at submit time. The posted ReportFormat only changes the choice
                ' under SelvaVex, where 1 selects the summary pair.
                Case Enumerations.HourlyChildCountReportFormat.Beanstalk
                    Report = New HourlyChildCountReport_Beanstalk()
                    StoredProcedureName = "srptHourlyChildCount_Beanstalk"
                Case Enumerations.HourlyChildCountReportFormat.ElmeVik
                    Report = New HourlyChildCountReport_ElmeVik()
                    StoredProcedureName = "srptHourlyChildCount_ElmeVik"
                Case Enumerations.HourlyChildCountReportFormat.SelvaVex
                    If (format = 1) Then
                        Report = New HourlyChildCountReport_SelvaVex_Summary()
                        StoredProcedureName = "srptHourlyChildCount_SelvaVex_Summary"
                    Else
                        Report = New HourlyChildCountReport_SelvaVex()
                        StoredProcedureName = "srptHourlyChildCount_SelvaVex"
                    End If
                Case Enumerations.HourlyChildCountReportFormat.Standard
                    Report = New HourlyChildCountReport_Default()
                    StoredProcedureName = "srptHourlyChildCount_Default"
                ' An option value outside the enumeration gets the same default report and
                ' procedure as Standard.
                Case Else
                    Report = New HourlyChildCountReport_Default()
                    StoredProcedureName = "srptHourlyChildCount_Default"
            End Select
            'The variable CriteriaData is published automatically when the criteria form is submitted.
            ' It is available to the default data extraction if the stored procedure name is "Default"
            CriteriaData = form

            'Add report parameters into the parameter list using the assigned parameter name
            Me.Parameters = Parameters.ToArray()

            Me.AdditionalParameters = AdditionalParameters.ToArray()

            FileName = ObjectName

            If form("isExcelExport") IsNot Nothing Then
                Dim args = form("isExcelExport").ToString().Split(",")
                ' Only the first comma-separated value is read. 1 and 2 both export, differing in
                ' the third Preview argument, and anything else reaches Return Nothing.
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

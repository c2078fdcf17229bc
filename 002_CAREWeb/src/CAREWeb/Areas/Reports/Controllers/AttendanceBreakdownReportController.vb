' Serves the AttendanceBreakdownReport criteria page and runs srptAttendanceBreakdown from the
' posted criteria by way of the inherited ReportController members. Before every action,
' OnActionExecuting sets the report name, loads security information and registers the rules
' shared by server and client validation. Index guards the criteria view with a report-rights
' check. DisplayReport builds the SQL parameters in a list, sets the base properties, and ends in
' Preview with either a screen preview or an export mode.
Option Explicit On

Imports System.Web.Mvc
Imports CAREWeb.CAREWeb.Areas.Reports.Models
Imports CAREWeb.Utilities
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.SqlClient
Imports GrapeCity.ActiveReports.Export.Pdf.Page
Imports System.Web
Imports GrapeCity.ActiveReports.Export.Excel.Section

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class AttendanceBreakdownReportController
        Inherits ReportController

        ' GET: Reports/AttendanceBreakdownReport
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            ' instantiate List<ValidationBase> if necessary
            MyBase.OnActionExecuting(filterContext)
            ' This is set ahead of SetSecurityInformation so that the security setup runs for this
            ' report's name.
            ObjectName = "AttendanceBreakdownReport"
            SetSecurityInformation()
            ' add custom validations
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            ' The rules match those of the ADA compliance controller: a required division choice,
            ' an integer provider ID and a valid, ordered date range.
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid attendance period start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid attendance period stop date is required."))
            Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter an attendance period start date."))
            Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter an attendance period stop date."))
            ' The range rule ties StopDate to StartDate and comes after the per-field checks.
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The attendance period stop date must be on or after the attendance period start date."))
            ' The client rule set is captured here, after all seven rules are registered.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        ' GET: /Reports/AttendanceBreakdownReport/
        Function Index() As ActionResult
            Try
                ' Failures from the rights check are handled below only when they are a
                ' ModelValidationException.
                CAREDataRepository.CheckSecurityRightsReport()
                ' new check report security

                Return View()
            Catch ex As ModelValidationException
                ' display validation error messages, if any
                ProcessValidationErrors(ex, CAREDataRepository)
                ' The message is shown as a notice and the Error view is returned in place of the
                ' criteria page.
                Dim msg As String = ex.Message
                DisplayNotice(msg)
                Return View("Error")
            End Try
        End Function

        ' POST: /Reports/AttendanceBreakdownReport/DisplayReport
        Function DisplayReport(ByVal form As System.Web.Mvc.FormCollection) As ActionResult

            ' Main report collection parameters for stored procedures (is data, used in Excel Export)
            Dim sqlParameters As New List(Of SqlParameter)()
            ' Parameters are added in a different order from the ADA compliance report but carry
            ' the same eight names. Empty ID filters become 0, and empty dates become
            ' DBNull.Value.
            sqlParameters.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.BigInt), 0)))
            sqlParameters.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            sqlParameters.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
            sqlParameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.BigInt), 0)))
            sqlParameters.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.BigInt), 0)))
            sqlParameters.Add(New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.BigInt), 0)))
            sqlParameters.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.BigInt), 0)))
            sqlParameters.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.BigInt), 0)))

            ' sub reports parameters
            Dim additionalParameters As New List(Of SqlParameter)()
            ' DataSource is the only value passed to the sub reports, and it is taken unconverted
            ' from the form.
            additionalParameters.Add(New SqlParameter("_DataSource", form("DataSource")))

            ' set properties
            Report = New AttendanceBreakdownReport
            CriteriaData = form
            StoredProcedureName = "srptAttendanceBreakdown"
            ' The list is converted to an array because Parameters is assigned an array, as in the
            ' other report controller.
            Parameters = sqlParameters.ToArray()
            Me.AdditionalParameters = additionalParameters.ToArray()
            ' No Timeout is assigned, so the report runs with the base class's current value.
            FileName = "AttendanceBreakdownReport"
            ' If DisplayExcelHeader = True then  diplay without header report details 
            If form("isExcelExport") IsNot Nothing Then
                Dim exportValues As String()
                ' Repeated form fields are comma-joined, so "2,2" splits into two parts and only
                ' "2" is examined.
                exportValues = form("isExcelExport").ToString().Split(","c)
                ' The comparison converts the string to a number, so "1" matches 1.0.
                If exportValues(0) = 1.0 Then
                    Return Preview(True, CInt(exportValues(0)), True)
                ElseIf exportValues(0) = 2.0 Then
                    ' Mode 2 also exports, but passes False as the third argument where mode 1
                    ' passes True.
                    Return Preview(True, CInt(exportValues(0)), False)
                End If
            Else
                ' When isExcelExport is absent from the post, the report is shown as a normal
                ' preview with mode 0.
                Return Preview(False, 0, False)
            End If
        End Function
    End Class
End Namespace

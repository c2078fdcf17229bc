' Serves the ADAComplianceReport criteria page and turns its posted criteria into a run of the
' srptADACompliance stored procedure through the inherited ReportController members.
' OnActionExecuting runs before each action: it names the report, loads security information and
' registers the validation rules that are also sent to the client. Index checks report rights,
' then shows either the criteria view or the Error view. DisplayReport converts the form into
' typed SQL parameters and underscore-prefixed values for sub reports, and fills the base
' properties. It then hands off to Preview, choosing an on-screen preview or one of two export
' modes.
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
Imports GrapeCity.ActiveReports.Export.Word.Section
Imports System.IO.Packaging

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports GrapeCity.ActiveReports.Export.Word
Imports System.Threading

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class ADAComplianceReportController
        Inherits ReportController

        ' GET: Reports/ADAComplianceReport
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            ' instantiate List<ValidationBase> if necessary
            MyBase.OnActionExecuting(filterContext)
            ' The report name is assigned first, so it is already in place when
            ' SetSecurityInformation and the validator setup run.
            ObjectName = "ADAComplianceReport"
            SetSecurityInformation()
            ' add custom validations
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            ' ProviderID must parse as an integer, while DivisionID only has to be a selected,
            ' non-empty list item.
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            ' Each date gets two rules, one for format and one for presence, and each rule has its
            ' own message.
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid attendance period start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid attendance period stop date is required."))
            Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter an attendance period start date."))
            Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter an attendance period stop date."))
            ' This cross-field rule compares StartDate and StopDate and is added after the
            ' single-field rules for both dates.
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The attendance period stop date must be on or after the attendance period start date."))
            ' This is built only after every rule above is added, so the client-side script
            ' receives the complete set.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        End Sub

        ' GET: /Reports/ADAComplianceReport/
        Function Index() As ActionResult
            Try
                ' Only ModelValidationException is caught here; any other exception from the
                ' rights check propagates out of the action.
                CAREDataRepository.CheckSecurityRightsReport()
                ' new check report security

                Return View()
            Catch ex As ModelValidationException
                ' display validation error messages, if any
                ProcessValidationErrors(ex, CAREDataRepository)
                ' After the field errors are processed, the exception text is shown as a notice
                ' and the shared Error view replaces the criteria form.
                Dim msg As String = ex.Message
                DisplayNotice(msg)
                Return View("Error")
            End Try
        End Function

        ' POST: /Reports/ADAComplianceReport/DisplayReport
        Function DisplayReport(ByVal form As System.Web.Mvc.FormCollection) As ActionResult

            ' Prepare report collection parameters for stored procedures (immediate data, used in Excel Export)
            Dim sqlParameters(7) As SqlParameter
            ' The array's upper bound of 7 gives eight slots, 0 through 7, one per criterion. The
            ' second DefaultIfEmpty argument is the fallback: DBNull.Value for the dates and 0 for
            ' each ID filter.
            sqlParameters(0) = New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value))
            sqlParameters(1) = New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value))
            sqlParameters(2) = New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.BigInt), 0))
            sqlParameters(3) = New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.BigInt), 0))
            sqlParameters(4) = New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.BigInt), 0))
            sqlParameters(5) = New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.BigInt), 0))
            sqlParameters(6) = New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.BigInt), 0))
            sqlParameters(7) = New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.BigInt), 0))

            ' Prepare additional report parameters for sub reports
            Dim additionalParameters As New List(Of SqlParameter)()
            ' The sub reports receive the raw form strings, not the typed values above, under
            ' names prefixed with "_" instead of "@".
            additionalParameters.Add(New SqlParameter("_StartDate", form("StartDate")))
            additionalParameters.Add(New SqlParameter("_StopDate", form("StopDate")))
            additionalParameters.Add(New SqlParameter("_DataSource", form("DataSource")))
            ' The user ID comes from the repository, not from the posted form.
            additionalParameters.Add(New SqlParameter("_UserID", CAREDataRepository.UserID))

            ' set properties
            Report = New ADAComplianceReport
            ' Every one of these members is assigned before Preview is called at the end of the
            ' method.
            CriteriaData = form
            StoredProcedureName = "srptADACompliance"
            Parameters = sqlParameters
            Me.AdditionalParameters = additionalParameters.ToArray()
            FileName = "ADAComplianceReport"
            ' This report sets Timeout to 120; AttendanceBreakdownReportController leaves Timeout
            ' at whatever value the base class holds.
            Timeout = 120
            ' If DisplayExcelHeader = True then  diplay without header report details 
            If form("isExcelExport") IsNot Nothing Then
                Dim exportValues As String()
                ' A field posted more than once arrives comma-joined, for example "1,1", and only
                ' the first piece is used.
                exportValues = form("isExcelExport").ToString().Split(","c)
                ' The string is compared as a number, so both "1" and "1.0" select this branch.
                If exportValues(0) = 1.0 Then
                    ' Modes 1 and 2 both pass True as the first argument and forward the mode
                    ' number; only mode 1 passes True as the third argument.
                    Return Preview(True, CInt(exportValues(0)), True)
                ElseIf exportValues(0) = 2.0 Then
                    Return Preview(True, CInt(exportValues(0)), False)
                End If
            Else
                ' With no isExcelExport field in the post, the report runs as a normal preview
                ' with mode 0.
                Return Preview(False, 0, False)
            End If

        End Function
    End Class
End Namespace

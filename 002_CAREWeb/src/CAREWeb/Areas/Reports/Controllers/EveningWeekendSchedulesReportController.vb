' Serves the evening and weekend schedules report: a division and an effective date are required,
' while specialist, program, sort order and an include-all flag are optional. OnActionExecuting
' runs before each action. It sets the object name and security information, registers the rules
' and stores their client-side scripts in ViewData. Index checks report rights and returns the
' criteria view. DisplayReport turns the posted form into typed SQL parameters, fills the
' inherited Report, CriteriaData, StoredProcedureName, Parameters and FileName, then hands off to
' Preview for on-screen or Excel output.
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class EveningWeekendSchedulesReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ObjectName = "EveningWeekendSchedulesReport"

            SetSecurityInformation()

            ' Set validation rules.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            ' EffectiveDate carries both a date-format rule and an emptiness rule. SpecialistID,
            ' ProgramID, SortBy and IncludeAllSchedules get no rule here and fall back on the
            ' defaults in DisplayReport.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("EffectiveDate", "A valid effective date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("EffectiveDate", "You must enter an effective date."))

            ' Write client side validation scripts for all adds and all edits.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub
        Function Index() As ActionResult
            Try
                ' Check user's security rights to view this screen.
                CAREDataRepository.CheckSecurityRightsReport()

                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        ''' <summary>
        ''' Each field is converted to its SQL type by FixDataType, then DefaultIfEmpty puts in a
        ''' fallback. The fallback is 0 for the division, specialist and program IDs, 1 for the sort
        ''' order and DBNull for the date. IncludeAllSchedules is read through GetCheckboxValue
        ''' instead.
        ''' </summary>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            Const ReportName As String = "srptEveningWeekendSchedules"

            ' Create the report parameters for excel and pdf
            Dim parms() As SqlParameter = New List(Of SqlParameter) From {
                New SqlParameter("@criDivisionID", utilities.DefaultIfEmpty(utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)),
                New SqlParameter("@criEffectiveDate", utilities.DefaultIfEmpty(utilities.FixDataType(form("EffectiveDate"), SqlDbType.Date), DBNull.Value)),
                New SqlParameter("@criSpecialistID", utilities.DefaultIfEmpty(utilities.FixDataType(form("SpecialistID"), SqlDbType.Int), 0)),
                New SqlParameter("@criProgramID", utilities.DefaultIfEmpty(utilities.FixDataType(form("ProgramID"), SqlDbType.Int), 0)),
                New SqlParameter("@criSortID", utilities.DefaultIfEmpty(utilities.FixDataType(form("SortBy"), SqlDbType.Int), 1)),
                New SqlParameter("@criIncludeAllSchedules", utilities.GetCheckboxValue(form("IncludeAllSchedules")))
            }.ToArray()

            ' Set up report parameters to preview.
            Report = New EveningWeekendSchedulesReport()
            CriteriaData = form
            StoredProcedureName = ReportName
            Parameters = parms
            FileName = "EveningWeekendSchedulesReport"

            ' Export to excel if requested else default to Preview()
            If form("isExcelExport") IsNot Nothing Then
                ' Only the text before the first comma is used; "1" asks Preview for a landscape
                ' Excel file and "2" for a portrait one.
                Dim excelRequest As String() = form("isExcelExport").ToString().Split(",")
                Select Case CDbl(excelRequest(0))
                    Case 1
                        Return Preview(True, CInt(excelRequest(0)), True) ' Excel Landscape
                    Case 2
                        Return Preview(True, CInt(excelRequest(0)), False) ' Excel Portrait
                End Select
            Else
                ' No export field posted, so the report is shown as a preview.
                Return Preview(False, 0, False)
            End If
        End Function
    End Class
End Namespace

' Serves the CalWORKs expiration report. OnActionExecuting registers required-field and date
' rules, and Index shows the criteria page after a rights check. DisplayReport turns the posted
' criteria into parameters for srptCalWORKsExpiration, then hands off to Preview. Alongside those
' criteria, a readable stage name derived from CalWORKsStageID is sent separately as an additional
' parameter.
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class CalWORKsExpirationReportController
        Inherits ReportController

        ''' <summary>
        ''' Actions to take before any other controller action executes
        ''' </summary>
        ''' <param name="filterContext"></param>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ObjectName = "CalWORKsExpirationReport"

            SetSecurityInformation()

            'setup validation requirements
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("Month", "You must select a month."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("Year", "You must select a year."))
            ' TerminationStatus and EffectiveDate are required on top of the division, month and
            ' year that the caseload report also checks. EffectiveDate must parse as a date.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("TerminationStatus", "You must select a termination status."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("EffectiveDate", "A valid effective date is required."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        ''' <summary>
        ''' List the reports initial page
        ''' </summary>
        ''' <returns>View</returns>
        Function Index() As ActionResult
            Try
                ' A failed rights check raises a ModelValidationException, which leads to the
                ' Error view with a notice.
                CAREDataRepository.CheckSecurityRightsReport()
                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                'get all the notice information for the screen
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try

        End Function

        ''' <summary>
        ''' displays the report
        ''' </summary>
        ''' <param name="form">Form collection that has the criteria from the report that are used tho display the data</param>
        ''' <returns>Report using the Microsoft Report Viewer</returns>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            Dim spParameters As SqlParameter()

            ' Empty division, specialist or stage IDs become 0, an empty TerminationStatus becomes
            ' 2, and an empty EffectiveDate is sent as DBNull. The start and stop dates span the
            ' whole selected month.
            spParameters = New SqlParameter() {
                New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)),
                New SqlParameter("@criSpecialistID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("SpecialistID"), SqlDbType.Int), 0)),
                New SqlParameter("@criCalWORKsStageID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("CalWORKsStageID"), SqlDbType.Int), 0)),
                New SqlParameter("@criStartDate", DateSerial(form("Year"), form("Month"), 1)),
                New SqlParameter("@criStopDate", LastDayOfMonth(DateSerial(form("Year"), form("Month"), 1))),
                New SqlParameter("@criTerminationStatus", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("TerminationStatus"), SqlDbType.Int), 2)),
                New SqlParameter("@criEffectiveDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("EffectiveDate"), SqlDbType.Date), DBNull.Value))
            }

            Dim adParameters As New List(Of SqlParameter)
            Dim calWORKsStage As String = ""

            ' An empty stage ID maps to 0. Both 0 and anything above 5 match no Case, which leaves
            ' an empty label; ID 4, for example, yields 'Cash Aid Term Date'. Convert.ToByte
            ' throws on non-numeric text or on values over 255.
            Select Case If(String.IsNullOrEmpty(form("CalWORKsStageID")), CByte(0), Convert.ToByte(form("CalWORKsStageID")))
                Case 1
                    calWORKsStage = "Stage 1"
                Case 2
                    calWORKsStage = "Stage 2"
                Case 3
                    calWORKsStage = "Stage 3"
                Case 4
                    calWORKsStage = "Cash Aid Term Date"
                Case 5
                    calWORKsStage = "Ineligibility Date"
            End Select

            ' This goes through AdditionalParameters with the underscore prefix, apart from the
            ' @-prefixed stored procedure criteria.
            adParameters.Add(New SqlParameter("_CalWORKsStage", calWORKsStage))

            ' Unlike the caseload controller, Timeout and RunOnReportServer are not assigned here,
            ' so the values held by ReportController apply.
            Report = New CalWORKsExpirationReport()
            CriteriaData = form
            StoredProcedureName = "srptCalWORKsExpiration"
            Parameters = spParameters
            AdditionalParameters = adParameters.ToArray()
            FileName = "CalWORKsExpirationReport"

            ' Only the first comma-separated value of isExcelExport counts. A value of 1 exports
            ' with True as the third argument, 2 exports with False, and a missing field previews.
            If form("isExcelExport") IsNot Nothing Then
                Dim ExportParameters() As String

                ExportParameters = form("isExcelExport").ToString().Split(",")

                If ExportParameters(0) = 1 Then
                    Return Preview(True, ExportParameters(0), True)
                ElseIf ExportParameters(0) = 2 Then
                    Return Preview(True, ExportParameters(0), False)
                End If
            Else
                Return Preview(False, Nothing, False)
            End If

        End Function

    End Class
End Namespace

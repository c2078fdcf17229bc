' Serves the projection summary report: the criteria form picks a division, program, month and
' year, and DisplayReport turns the month and year into a first-to-last-day date range for the
' srptProjectionSummary procedure. OnActionExecuting registers the required-field rules before
' each action, Index checks report rights, and DisplayReport fills the base controller's report
' properties and hands off to Preview. Unlike the detail projection report, it sets no timeout and
' removes no lock.
Imports CAREData
Imports CAREData.ModelValidation
Imports System.Data.SqlClient
Imports System.Web.Mvc
Namespace CAREWeb.Areas.Reports.Controllers
    Public Class ProjectionSummaryReportController
        Inherits ReportController

        ''' <summary>
        ''' All four criteria lists must have a selection; the client-side rules are published only
        ''' after every Add call.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "ProjectionSummaryReport"
            SetSecurityInformation()

            Validator.Validations.Add(New Validations.ValidateNotEmptyListItem("Month", "You must select a month."))
            Validator.Validations.Add(New Validations.ValidateNotEmptyListItem("Year", "You must select a year."))
            Validator.Validations.Add(New Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New Validations.ValidateNotEmptyListItem("ProgramID", "You must select a program."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        Function Index() As ActionResult
            Try
                ' A ModelValidationException from the rights check shows the notice and returns
                ' the Error view instead of the criteria page.
                CareDataRepository.CheckSecurityRightsReport()

                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CareDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        Function DisplayReport(form As FormCollection) As ActionResult
            Dim ParameterList As New List(Of SqlParameter)
            ParameterList.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), Utilities.DATATYPES.INT), 0)))
            ParameterList.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), Utilities.DATATYPES.INT), 0)))

            Dim StartDate As DateTime?
            Dim StopDate As DateTime?


            ' A blank or missing month or year leaves both dates Nothing, which then go through
            ' FixDataType and DefaultIfEmpty with DBNull.Value as the fallback.
            If form("Month") Is Nothing Or form("Month") = "" Or form("Year") Is Nothing Or form("Year") = "" Then
                StartDate = Nothing
                StopDate = Nothing
            Else
                StartDate = DateSerial(CInt(form("Year")), CInt(form("Month")), 1)
                ' Last day of the month: add one month to the 1st, then step back a day. For
                ' example, Month 4 gives the 1st to the 30th, and Month 2 ends on the 28th or 29th
                ' depending on the year.
                StopDate = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, DateSerial(CInt(form("Year")), CInt(form("Month")), 1)))
            End If

            ParameterList.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType((StartDate), Utilities.DATATYPES.DATE), DBNull.Value)))
            ParameterList.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType((StopDate), Utilities.DATATYPES.DATE), DBNull.Value)))

            Dim AdditionalParameterList As New List(Of SqlParameter)
            ' Month and year also reach the report as _Month and _Year, outside the @ procedure
            ' parameters, with False as their fallback value.
            AdditionalParameterList.Add(New SqlParameter("_Month", DefaultIfEmpty(FixDataType(form("Month"), Utilities.DATATYPES.TEXT20), False)))
            AdditionalParameterList.Add(New SqlParameter("_Year", DefaultIfEmpty(FixDataType(form("Year"), Utilities.DATATYPES.INT), False)))


            Me.Report = New ProjectionSummaryReport
            Me.CriteriaData = form
            Me.StoredProcedureName = "srptProjectionSummary"
            Me.Parameters = ParameterList.ToArray
            Me.AdditionalParameters = AdditionalParameterList.ToArray
            Me.FileName = "ProjectionSummaryReport"


            ' Uses the same export choice as the detail report: a first isExcelExport value of 1
            ' or 2 picks the Preview variant, and an absent key gives the on-screen Preview(False,
            ' 0, False).
            If (form("isExcelExport") IsNot Nothing) Then
                Dim valueArray() As String = form("isExcelExport").ToString().Split(",")
                If valueArray(0) = 1 Then
                    Return Preview(True, valueArray(0), True)
                ElseIf valueArray(0) = 2 Then
                    Return Preview(True, valueArray(0), False)
                End If
            Else
                Return Preview(False, 0, False)
            End If
        End Function
    End Class
End Namespace

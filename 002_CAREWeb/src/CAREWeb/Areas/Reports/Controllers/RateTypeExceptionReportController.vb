' Builds the Rate Type Exception report. OnActionExecuting runs before each action: it sets the
' security object name and registers the division and effective-date checks, so Index can pass
' their client-side form to the criteria view. DisplayReport turns the posted criteria into
' srptRateTypeException parameters and sets the report type and file name on the base
' ReportController. It then calls Preview either to show the report or to export it.
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class RateTypeExceptionReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            'Set screen security information
            Me.ObjectName = "RateTypeExceptionReport"
            SetSecurityInformation()

            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            ' Both date checks target EffectiveDate: ValidateDate rejects a malformed value and
            ' ValidateNotEmpty a blank one. Because they are registered before any action runs,
            ' Index and DisplayReport see the same list.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("EffectiveDate", "A valid effective date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("EffectiveDate", "You must enter an effective date."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()


        End Sub


        Function Index() As ActionResult

            ' A ModelValidationException from the security check sends the user to the Error view
            ' with its message instead of the criteria screen.
            Try
                'Security Check
                CAREDataRepository.CheckSecurityRightsReport()

                'Set user criteria fields
                ViewData("ReportName") = Me.ObjectName
                ViewData("ReportDisplayName") = "Rate Type Exception"

                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try

        End Function

        Function DisplayReport(ByVal form As FormCollection) As ActionResult

            'Create array of parameters
            Dim paramList As New List(Of SqlParameter)
            ' Each criterion is converted to its SQL type and given its own fallback: 0 for
            ' division, specialist and program, DBNull for the effective date, and 1 for the sort
            ' order, so an unchosen sort still reaches the procedure as 1.
            paramList.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            paramList.Add(New SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), SqlDbType.Date), DBNull.Value)))
            paramList.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0)))
            paramList.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
            paramList.Add(New SqlParameter("@criSortID", DefaultIfEmpty(FixDataType(form("SortBy"), SqlDbType.Int), 1)))
            ' The four rate-period checkboxes each become one parameter through GetCheckboxValue,
            ' with no DefaultIfEmpty fallback.
            paramList.Add(New SqlParameter("@criHourly", GetCheckboxValue(form("Hourly"))))
            paramList.Add(New SqlParameter("@criDaily", GetCheckboxValue(form("Daily"))))
            paramList.Add(New SqlParameter("@criWeekly", GetCheckboxValue(form("Weekly"))))
            paramList.Add(New SqlParameter("@criMonthly", GetCheckboxValue(form("Monthly"))))

            'Create array of parameter to pass to the procedure
            Dim additionalParamList As New List(Of SqlParameter)

            'Set the Report type to be loaded
            Report = New RateTypeExceptionReport()

            'Set the data needed for the report
            CriteriaData = form
            Me.StoredProcedureName = "srptRateTypeException"
            Parameters = paramList.ToArray
            AdditionalParameters = additionalParamList.ToArray

            'Set the ReportController FileName propery.
            FileName = Me.ObjectName

            'Render the Report Depending on the report type
            If Not form("isExcelExport") Is Nothing Then                'Excel Request
                ' Only the first comma-separated token decides the output. For example, "2,x"
                ' gives the token "2", so Preview(True, 2, False) runs, while "1" gives
                ' Preview(True, 1, True).
                Dim ExportContent As String() = form("isExcelExport").ToString.Split(New Char() {","c})
                If ExportContent(0) = 1 Then
                    'Load Previewer with Export Request
                    Return Me.Preview(True, CInt(ExportContent(0)), True)
                ElseIf ExportContent(0) = 2 Then
                    'Load Previewer with Export Request
                    Return Me.Preview(True, CInt(ExportContent(0)), False)
                End If
            Else
                'Load Previewer, User wants to preview the report
                Return Me.Preview(False, 0, False)
            End If

        End Function

    End Class
End Namespace

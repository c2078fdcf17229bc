Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
    ''' <summary>
    ''' Criteria screen for the rate book aging report. A division and a day count go to
    ''' srptRateBookAging, and ReportController handles preview and export.
    ''' </summary>
    Public Class RateBookAgingReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            'Set screen security information
            Me.ObjectName = "RateBookAgingReport"
            ' ObjectName is assigned before SetSecurityInformation runs. DisplayReport later
            ' reuses it as the export file name.
            SetSecurityInformation()

            ' Rules are registered on every action, so the client-side rules stored in ViewData
            ' always include the division check.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        End Sub

        Function Index() As ActionResult
            Try
                'Security Check
                CAREDataRepository.CheckSecurityRightsReport()

                'Set user criteria fields
                ViewData("ReportName") = Me.ObjectName
                ViewData("ReportDisplayName") = "Rate Book Aging"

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
            ' Both criteria fall back to 0, never DBNull, so the procedure always receives an
            ' integer.
            paramList.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            paramList.Add(New SqlParameter("@criDays", DefaultIfEmpty(FixDataType(form("DaysNotice"), SqlDbType.Int), 0)))

            'Create array of parameter to pass to the procedure
            Dim additionalParamList As New List(Of SqlParameter)

            'Set the Report type to be loaded
            Report = New RateBookAgingReport()

            'Set the data needed for the report
            CriteriaData = form
            Me.StoredProcedureName = "srptRateBookAging"
            Parameters = paramList.ToArray
            AdditionalParameters = additionalParamList.ToArray

            'Set the ReportController FileName propery.
            FileName = Me.ObjectName

            'Render the Report Depending on the report type
            If Not form("isExcelExport") Is Nothing Then                'Excel Request
                ' isExcelExport may hold several comma-separated values. Only the first one is
                ' read, and 1 and 2 differ only in the third Preview argument.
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

Imports System.Web.Mvc
Imports CAREData
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
    Partial Public Class AccrualSummaryReportController

        Inherits ReportController

        ''' <summary>
        ''' Runs code before every action.
        ''' </summary>
        ''' <param name="filterContext"></param>
        ''' <remarks></remarks>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            ' Run the default behavior first.
            MyBase.OnActionExecuting(filterContext)

            ' Set object (for security control)
            ObjectName = "AccrualSummaryReport"

            ' Set security rights
            SetSecurityInformation()

            ' Setup validation summary and validations for this report
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            ' DisplayReport converts Month and Year with CInt and no fallback, so an empty value
            ' throws InvalidCastException there.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("Month", "You must select a month."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("Year", "You must select a year."))

            ' Set javascript validations used for client side validation
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        End Sub

        ''' <summary>
        ''' Default view for report.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Function Index() As ActionResult
            ' A ModelValidationException from the rights check becomes a notice on the Error view.
            Try
                ' Check security
                CAREDataRepository.CheckSecurityRightsReport()

                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ' DAL - Add validations supplied by the DAL
                Me.ProcessValidationErrors(ex, CAREDataRepository)

                DisplayNotice(ex.Message)

                Return View("Error")
            End Try
        End Function

#Region " Report Methods "

        Function DisplayReport(ByVal form As FormCollection) As ActionResult

            ' Get parameters (items must match corresponding stored procedure input parameters)
            Dim prmDivisionID As New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0))
            ' Start is the first day of the selected month. DateSerial rolls an out-of-range month
            ' into the next year, so month 13 gives January of Year + 1.
            Dim prmStartDate As New SqlParameter("@criStartDate", DateSerial(CInt(form("Year")), CInt(form("Month")), 1))
            ' Stop is derived from the same first-of-month date as Start.
            Dim prmStopDate As New SqlParameter("@criStopDate", LastDayOfMonth(DateSerial(CInt(form("Year")), CInt(form("Month")), 1)))
            Dim prmProgramID As New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0))

            ' Set report name
            Report = New AccrualSummaryReport()

            ' Set criteria data
            CriteriaData = form

            ' Set the stored procedure name
            StoredProcedureName = "srptAccrualSummary"

            ' Set parameters to be used by SP.
            Parameters = {prmDivisionID, prmStartDate, prmStopDate, prmProgramID}

            ' Set report filename (for excel export)
            FileName = "AccrualSummaryReport"

            ' Only the first comma-separated value counts. Values 1 and 2 both export, and only 1
            ' passes True as the third Preview argument.
            If form("isExcelExport") IsNot Nothing Then
                Dim param = form("isExcelExport").ToString.Split(",")
                If param(0) = 1 Then
                    Return Preview(True, param(0), True)
                ElseIf param(0) = 2 Then
                    Return Preview(True, param(0))
                End If
            Else
                Return Preview()
            End If
        End Function

#End Region

    End Class


End Namespace

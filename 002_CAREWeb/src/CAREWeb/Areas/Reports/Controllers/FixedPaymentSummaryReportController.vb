' Runs the fixed payment summary report for one calendar month. OnActionExecuting only sets the
' secured object name and security information; it registers no validations. Index checks report
' rights before showing the criteria view. DisplayReport turns the posted Month and Year into
' first-day and last-day dates and adds the program filters. It stores everything on the base
' controller with a FixedPaymentSummaryReport for Preview.
Imports System.Web.Mvc
Imports CAREWeb.Utilities
Imports CAREWeb.CAREWeb.Areas.Reports.ReportModels
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class FixedPaymentSummaryReportController
        Inherits ReportController

        ''' <summary>
        ''' No Validator rules or ClientSideValidations are set here, so Month and Year reach
        ''' DisplayReport unchecked.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "FixedPaymentSummaryReport"
            SetSecurityInformation()

        End Sub

        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                Return View()

            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                Dim strMessage As String = ex.Message
                DisplayNotice(strMessage)
                Return View("Error")
            End Try
        End Function
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            Dim sqlParametersList As New List(Of SqlClient.SqlParameter)
            Dim startDate As Date?, stopDate As Date?
            ' If either Month or Year is missing or empty, both dates stay null and reach the
            ' procedure as DBNull.Value.
            If form("Month") Is Nothing Or form("Month") = "" Or form("Year") Is Nothing Or form("Year") = "" Then
                startDate = Nothing
                stopDate = Nothing
            Else
                ' The start date is the 1st of the month. The stop date is the 1st of the next
                ' month minus one day, so Month=2 in a leap year gives the 1st to the 29th.
                startDate = DateSerial(form("Year"), form("Month"), 1)
                stopDate = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, DateSerial(form("Year"), form("Month"), 1)))
            End If

            ' When the date is null, the comparison is null as well. If treats that as False, so
            ' the null passes through and DefaultIfEmpty's DBNull.Value fallback applies.
            sqlParametersList.Add(New SqlClient.SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(If(startDate = Date.MinValue, Nothing, startDate), SqlDbType.Date), DBNull.Value)))
            sqlParametersList.Add(New SqlClient.SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(If(stopDate = Date.MinValue, Nothing, stopDate), SqlDbType.Date), DBNull.Value)))
            ' Missing program filters fall back to 0.
            sqlParametersList.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
            sqlParametersList.Add(New SqlClient.SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)))

            Report = New FixedPaymentSummaryReport
            CriteriaData = form
            StoredProcedureName = "srptFixedPaymentSummary"
            Parameters = sqlParametersList.ToArray
            FileName = "FixedPaymentSummaryReport"

            If form("isExcelExport") IsNot Nothing Then
                Dim isExcelExport As String() = form("isExcelExport").ToString().Split(",")
                ' Any isExcelExport value takes the export path with the third argument True;
                ' unlike the meal count controllers, the value 2 is not treated separately.
                Return Preview(True, isExcelExport(0), True)
            Else
                Return Preview(False, 0, False)
            End If
        End Function
    End Class
End Namespace

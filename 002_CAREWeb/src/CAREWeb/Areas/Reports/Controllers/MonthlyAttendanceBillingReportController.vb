' Builds the monthly attendance billing report, filtered by division, child, provider, classroom
' and agency-owned-center status. Rules are registered before each action and exposed for
' client-side checks, and Index checks report rights before showing the criteria form.
' DisplayReport picks the date range from explicit start and stop dates, from a month and year, or
' from a single attendance date when View is 2. It then fills the base controller's report
' settings and calls Preview to show or export.
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.SqlClient
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class MonthlyAttendanceBillingReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "MonthlyAttendanceBillingReport"
            SetSecurityInformation()

            ' implement the validations for the form submission
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            ' Month and year get no rules here because DisplayReport accepts them as blank.
            Validator.Validations.Add(New ValidateNotEmptyListItem("AgencyOwnedCenter", "You must select an agency owned center filter."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        Function DisplayReport(form As FormCollection) As ActionResult
            ' StartDate can be used instead of Month and Year if the entire month is not required.
            ' If both Month & Year is supplied, date range will be filtered based on this.
            Dim MyParams As New List(Of SqlParameter)
            MyParams.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), 8), 0)))
            MyParams.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), 8), 0)))
            MyParams.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), 8), 0)))
            MyParams.Add(New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), 8), 0)))
            ' Unlike the other filters, a blank agency-owned-center value falls back to 2, not 0.
            MyParams.Add(New SqlParameter("@criAgencyOwnedCenter", DefaultIfEmpty(FixDataType(form("AgencyOwnedCenter"), 8), 2)))
            Dim sDate, eDate As Date?
            ' Explicit dates win whenever either StartDate or StopDate is posted; month and year
            ' are used only when both are absent.
            If form("StartDate") Is Nothing And form("StopDate") Is Nothing Then
                ' With no usable month or year, both bounds stay Nothing and are later sent as
                ' DBNull, leaving the range open.
                If form("Month") Is Nothing Or form("Month") = "" Or form("Year") Is Nothing Or form("Year") = "" Then
                    sDate = Nothing
                    eDate = Nothing
                Else
                    sDate = DateSerial(CInt(form("Year")), CInt(form("Month")), 1)
                    ' The stop date is one day before the first of the next month: Year 2024,
                    ' Month 2 gives 1 March 2024 minus one day, which is 29 February 2024.
                    eDate = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, DateSerial(CInt(form("Year")), CInt(form("Month")), 1)))
                End If
            Else
                sDate = CDate(form("StartDate"))
                eDate = CDate(form("StopDate"))
            End If
            ' View 2 passes the same AttendanceDate for both bounds, so the range is one day and
            ' the dates worked out above are not used.
            If form("View") = 2 Then
                MyParams.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("AttendanceDate"), SqlDbType.Date), DBNull.Value)))
                MyParams.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("AttendanceDate"), SqlDbType.Date), DBNull.Value)))
            Else
                ' A null start or stop date is passed as DBNull.Value rather than left out, so
                ' both parameters always reach the procedure.
                MyParams.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(sDate, SqlDbType.Date), DBNull.Value)))
                MyParams.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(eDate, SqlDbType.Date), DBNull.Value)))
            End If

            Report = New MonthlyAttendanceBillingReport
            CriteriaData = form
            StoredProcedureName = "srptMonthlyAttendanceBilling"
            Parameters = MyParams.ToArray
            FileName = "MonthlyAttendanceBillingReport"

            If form("isExcelExport") IsNot Nothing Then
                ' The first comma-separated value decides the output: 1 or 2 exports through
                ' Preview with a different third argument, and no field at all previews on screen.
                Dim Temp() = form("isExcelExport").ToString.Split(","c)
                If Temp(0) = 1 Then Return Preview(True, CInt(Temp(0)), True)
                If Temp(0) = 2 Then Return Preview(True, CInt(Temp(0)), False)
            Else
                Return Preview(False, 0, False)
            End If
        End Function

    End Class
End Namespace

' Builds the attendance exception report from posted filter criteria. Before any action runs,
' OnActionExecuting sets the security object name, registers the server-side validation rules for
' the criteria form, and hands their client-side form to the view through ViewData. Index only
' checks report rights before showing the criteria page. DisplayReport turns the posted form into
' nineteen stored-procedure parameters plus a show-criteria flag, stores them with the report
' object and procedure name in inherited properties, and then calls Preview, so all of those
' properties must be set before that call.
Imports System.Web.Mvc
Imports CAREWeb.Utilities
Imports CAREWeb.Utilities.Extensions
Imports CAREData.SecureRepository
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.Reports.Data.Providers
Imports System.Data.SqlClient
Imports CAREData

Namespace CAREWeb.Areas.Reports.Controllers
    ''' <summary>
    ''' Each action here only fills properties inherited from ReportController (Report, Parameters,
    ''' FileName and the rest) and then calls Preview.
    ''' </summary>
    Public Class AttendanceExceptionReportController
        Inherits ReportController

        ''' <summary>
        ''' Runs before every action in this controller, so Index and DisplayReport both see the
        ''' same object name and the same validation list.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)

            'Call the base method
            MyBase.OnActionExecuting(filterContext)

            'Set the ObjectName
            ObjectName = "AttendanceExceptionReport"

            'Set the security flags
            SetSecurityInformation()

            'Set the validation information
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            ' ProviderID is only checked as an integer, with no not-empty rule, unlike DivisionID,
            ' which must have a selected item.
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            ' Each date gets a format rule and a separate not-empty rule, and ValidateDateRange
            ' then requires StopDate on or after StartDate, so a start of the 10th with a stop of
            ' the 9th fails.
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid attendance period start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid attendance period stop date is required."))
            Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter an attendance period start date."))
            Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter an attendance period stop date."))
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The attendance period stop date must be on or after the attendance period start date."))
            ' Each From/To pair is checked for type first and then for order by a range rule;
            ' DailyHoursFrom 8 with DailyHoursTo 4 passes both numeric checks but fails the range
            ' rule.
            Validator.Validations.Add(New ValidateNumeric("DailyHoursFrom", "You must enter a numeric value for the beginning daily hours filter."))
            Validator.Validations.Add(New ValidateNumeric("DailyHoursTo", "You must enter a numeric value for the ending daily hours filter."))
            Validator.Validations.Add(New ValidateNumericRange("DailyHoursFrom", "DailyHoursTo", "The ending daily hours filter must be equal to or greater than the beginning daily hours filter."))
            Validator.Validations.Add(New ValidateNumeric("WeeklyHoursFrom", "You must enter a numeric value for the beginning weekly hours filter."))
            Validator.Validations.Add(New ValidateNumeric("WeeklyHoursTo", "You must enter a numeric value for the ending weekly hours filter."))
            Validator.Validations.Add(New ValidateNumericRange("WeeklyHoursFrom", "WeeklyHoursTo", "The ending weekly hours filter must be equal to or greater than the beginning weekly hours filter."))
            Validator.Validations.Add(New ValidateNumeric("DailyVarianceFrom", "You must enter a numeric value for the beginning daily variance filter."))
            Validator.Validations.Add(New ValidateNumeric("DailyVarianceTo", "You must enter a numeric value for the ending daily variance filter."))
            Validator.Validations.Add(New ValidateNumericRange("DailyVarianceFrom", "DailyVarianceTo", "The ending daily variance filter must be equal to or greater than the beginning daily variance filter."))
            ' Attendance days and manual entries must be integers here, though DisplayReport sends
            ' them as Decimal parameters.
            Validator.Validations.Add(New ValidateInteger("AttendanceDaysFrom", "You must enter an integer value for the beginning days of attendance filter."))
            Validator.Validations.Add(New ValidateInteger("AttendanceDaysTo", "You must enter an integer value for the ending days of attendance filter."))
            Validator.Validations.Add(New ValidateNumericRange("AttendanceDaysFrom", "AttendanceDaysTo", "The ending days of attendance filter must be equal to or greater than the beginning days of attendance filter."))
            Validator.Validations.Add(New ValidateInteger("ManualEntriesFrom", "You must enter an integer value for the beginning number of manual entries filter."))
            Validator.Validations.Add(New ValidateInteger("ManualEntriesTo", "You must enter an integer value for the ending number of manual entries filter."))
            Validator.Validations.Add(New ValidateNumericRange("ManualEntriesFrom", "ManualEntriesTo", "The ending number of manual entries filter must be equal to or greater than the beginning number of manual entries filter."))
            ' Serializes the rules added above for the view so the same checks can run in the
            ' browser; it must come after the Add calls or the new rules would be left out.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        End Sub

        ''' <summary>
        ''' Shows the criteria page only after the repository's report-rights check succeeds; a
        ''' ModelValidationException from that check is recorded, shown as a notice and routed to
        ''' the Error view instead.
        ''' </summary>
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

            ' An upper bound of 18 gives nineteen slots, indexed 0 to 18, one for each
            ' stored-procedure criterion assigned below.
            Dim reportParameters(18) As SqlParameter
            Dim extraParameters As New List(Of SqlParameter)

            ' Start and stop dates are converted without an empty fallback, unlike every other
            ' criterion in this array.
            reportParameters(0) = New SqlParameter("@criStartDate", FixDataType(form("StartDate"), SqlDbType.Date))
            reportParameters(1) = New SqlParameter("@criStopDate", FixDataType(form("StopDate"), SqlDbType.Date))
            ' ID filters fall back to 0 when the field is empty, so with no specialist chosen
            ' @criSpecialistID is sent as 0.
            reportParameters(2) = New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0))
            reportParameters(3) = New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0))
            reportParameters(4) = New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0))
            reportParameters(5) = New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0))
            reportParameters(6) = New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0))
            reportParameters(7) = New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0))
            reportParameters(8) = New SqlParameter("@criProviderTypeID", DefaultIfEmpty(FixDataType(form("ProviderTypeID"), SqlDbType.Int), 0))
            ' Range bounds fall back to DBNull instead of 0, so an empty filter reaches the
            ' procedure as SQL NULL rather than as a zero bound.
            reportParameters(9) = New SqlParameter("@criDailyHoursFrom", DefaultIfEmpty(FixDataType(form("DailyHoursFrom"), SqlDbType.Decimal), DBNull.Value))
            reportParameters(10) = New SqlParameter("@criDailyHoursTo", DefaultIfEmpty(FixDataType(form("DailyHoursTo"), SqlDbType.Decimal), DBNull.Value))
            reportParameters(11) = New SqlParameter("@criWeeklyHoursFrom", DefaultIfEmpty(FixDataType(form("WeeklyHoursFrom"), SqlDbType.Decimal), DBNull.Value))
            reportParameters(12) = New SqlParameter("@criWeeklyHoursTo", DefaultIfEmpty(FixDataType(form("WeeklyHoursTo"), SqlDbType.Decimal), DBNull.Value))
            reportParameters(13) = New SqlParameter("@criDailyVarianceFrom", DefaultIfEmpty(FixDataType(form("DailyVarianceFrom"), SqlDbType.Decimal), DBNull.Value))
            reportParameters(14) = New SqlParameter("@criDailyVarianceTo", DefaultIfEmpty(FixDataType(form("DailyVarianceTo"), SqlDbType.Decimal), DBNull.Value))
            reportParameters(15) = New SqlParameter("@criAttendanceDaysFrom", DefaultIfEmpty(FixDataType(form("AttendanceDaysFrom"), SqlDbType.Decimal), DBNull.Value))
            reportParameters(16) = New SqlParameter("@criAttendanceDaysTo", DefaultIfEmpty(FixDataType(form("AttendanceDaysTo"), SqlDbType.Decimal), DBNull.Value))
            reportParameters(17) = New SqlParameter("@criManualEntriesFrom", DefaultIfEmpty(FixDataType(form("ManualEntriesFrom"), SqlDbType.Decimal), DBNull.Value))
            reportParameters(18) = New SqlParameter("@criManualEntriesTo", DefaultIfEmpty(FixDataType(form("ManualEntriesTo"), SqlDbType.Decimal), DBNull.Value))

            ' Goes to AdditionalParameters rather than to the stored-procedure list, which is why
            ' its name starts with an underscore instead of @.
            extraParameters.Add(New SqlParameter("_ShowCriteria", GetCheckboxValue(form("ShowCriteria"))))

            ' These inherited properties must all be set before Preview is called below.
            Report = New AttendanceExceptionReport
            CriteriaData = form
            StoredProcedureName = "srptAttendanceException"
            Parameters = reportParameters
            AdditionalParameters = extraParameters.ToArray
            FileName = "AttendanceExceptionReport"

            ' A repeated isExcelExport field arrives comma-joined, so only the first value counts:
            ' "1,1" gives Preview(True, 1, True), "2" gives Preview(True, 2, False), and a missing
            ' field gives Preview(False, 0, False).
            If form("isExcelExport") IsNot Nothing Then
                Dim TempArray() As String = form("isExcelExport").ToString().Split(",")
                If TempArray(0) = 1 Then
                    Return Preview(True, CInt(TempArray(0)), True)
                ElseIf TempArray(0) = 2 Then
                    Return Preview(True, CInt(TempArray(0)), False)
                End If
            Else
                Return Preview(False, 0, False)
            End If

        End Function

    End Class
End Namespace

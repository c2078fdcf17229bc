' Drives the family of Roster reports. Each request registers the criteria validations, and Index
' fills the view with suggested date ranges and a grade-level list. DisplayReport and ExportReport
' map the posted form onto typed stored-procedure parameters. The ReportFormat value picks both
' the report class and, in DisplayReport, the stored procedure, so the two must stay paired. Both
' actions finish by setting the inherited report state (criteria, parameters, timeout, file name)
' and calling Preview, which relies on that state being in place.
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.SqlClient
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Reports.Controllers
Public Class RosterReportController
    Inherits ReportController

    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)

        ' ObjectName doubles as the ReportName view value and the export file name.
        ObjectName = "RosterReport"
        SetSecurityInformation()

        'Validation specific to this controller
        Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
        Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
        Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
        Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
        Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter a start date."))
        Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter a stop date."))
        Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
        Validator.Validations.Add(New ValidateNotEmptyListItem("AgencyOwnedCenter", "You must select an agency owned center filter."))

        ' This is built after all eight rules are added, so the client side receives every one of
        ' them.
        ViewData("ClientSideValidations") = Validator.ClientSideValidations()
    End Sub

    Function Index() As ActionResult

        Try
            'Security
            CAREDataRepository.CheckSecurityRightsReport()

            ' DayOfWeek counts from Sunday as 0, so subtracting it lands on this week's Sunday,
            ' and adding 1 + 7 gives next week's Monday. On a Wednesday (3), that is -3 + 8 = +5
            ' days.
            ViewData("StartDate") = DateAdd(DateInterval.Day, 0 - Date.Today.DayOfWeek + 1 + 7, Date.Today)
            ' The same base plus 5 + 7 gives next week's Friday. From a Wednesday, that is -3 + 12
            ' = +9 days.
            ViewData("StopDate") = DateAdd(DateInterval.Day, 0 - Date.Today.DayOfWeek + 5 + 7, Date.Today)

            'Week range with weekend
            ViewData("StartDateWithWeekend") = Date.Today.AddDays(-1 * Date.Today.DayOfWeek + 7) 'Sunday
            ' This range runs from next Sunday (-DayOfWeek + 7) to the Saturday after it (7 -
            ' DayOfWeek + 6). From a Wednesday, those are +4 and +10 days.
            ViewData("StopDateWithWeekend") = Date.Today.AddDays(7 - Date.Today.DayOfWeek + 6) 'Saturday

            'Month range
            ViewData("MonthStart") = New Date(DateTime.Now.Year, DateTime.Now.Month, 1)
            ' The first day of next month minus one day is the last day of this month, for example
            ' day 30 in a 30-day month.
            ViewData("MonthStop") = New Date(DateTime.Now.Year, DateTime.Now.Month, 1).AddMonths(1).AddDays(-1)

            Dim gradeLevels As New List(Of GradeLevel)
            ' A blank entry with NumericID -2 heads the list, so the dropdown can start empty. The
            ' repository's grade levels follow in ascending NumericID order.
            gradeLevels.Add(New GradeLevel With {.Name = "", .NumericID = -2})
            gradeLevels.AddRange(From n In CAREDataRepository.GradeLevels()
                                 Order By n.NumericID)
            ViewData("GradeLevel") = gradeLevels
            ViewData("ReportName") = ObjectName
            ViewData("ReportDisplayName") = "Roster"
            Return View()
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, CAREDataRepository)
            DisplayNotice(ex.Message)
            Return View("Error")
        End Try
    End Function

    'Called from the report view page
    Function DisplayReport(form As FormCollection) As ActionResult
        Dim spParameters As New List(Of SqlParameter)

        ' Blank numeric criteria are passed with 0 as the fallback, AgencyOwnedCenter with 1, and
        ' the dates with DBNull.
        spParameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
        spParameters.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
        spParameters.Add(New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
        spParameters.Add(New SqlParameter("@criAgencyOwnedCenter", DefaultIfEmpty(FixDataType(form("AgencyOwnedCenter"), SqlDbType.TinyInt), 1)))
        spParameters.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
        spParameters.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
        spParameters.Add(New SqlParameter("@criSortChild", DefaultIfEmpty(FixDataType(form("SortBy"), SqlDbType.TinyInt), 0)))
        spParameters.Add(New SqlParameter("@criReportFormat", DefaultIfEmpty(FixDataType(form("ReportFormat"), SqlDbType.TinyInt), 0)))
        ' Only DisplayReport sends the program group and program filters; ExportReport's list
        ' stops at @criReportFormat.
        spParameters.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
        spParameters.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)))

        'Scalar values, not a user inputted value
        Dim additionalParameters As New List(Of SqlParameter)
        ' These values go into AdditionalParameters, not the stored-procedure list. The two dates
        ' are passed as the raw posted strings rather than converted values.
        additionalParameters.Add(New SqlParameter("_BlankLines", GetCheckboxValue(form("BlankLines"))))
        additionalParameters.Add(New SqlParameter("_StartDate", form("StartDate")))
        additionalParameters.Add(New SqlParameter("_StopDate", form("StopDate")))

        'Set a report instance and assign settings
        Select Case Convert.ToByte(form("ReportFormat"))
            Case 1
                Report = New RosterReport_ChildListing()
                StoredProcedureName = "srptRoster"
            Case 2
                Report = New RosterReport_FamilyDirectory()
                StoredProcedureName = "srptRoster"
            Case 3
                Report = New RosterReport_EnrollmentListing()
                StoredProcedureName = "srptRoster"
            Case 4
                Report = New RosterReport_MimeNo()
                StoredProcedureName = "srptRoster_MimeNo"
            Case 5
                Report = New RosterReport_FENRONOR()
                StoredProcedureName = "srptRoster_FENRONOR"
            Case 6
                Report = New RosterReport_FENRONOR_2()
                StoredProcedureName = "srptRoster_FENRONOR"
            Case 7
                Report = New RosterReport_FENRONOR_3()
                ' This parameter is appended only here, so @criGradeLevelID is sent solely to the
                ' grade-level procedure that format 7 uses.
                spParameters.Add(New SqlParameter("@criGradeLevelID", DefaultIfEmpty(FixDataType(form("GradeLevelID"), SqlDbType.Int), 0)))
                StoredProcedureName = "srptRoster_FENRONOR_GradeLevel"
            Case Else
                Report = New RosterReport()
                StoredProcedureName = "srptRoster"
        End Select

        CriteriaData = form
        Parameters = spParameters.ToArray
        Timeout = 5600
        RunOnReportServer = True
        Me.AdditionalParameters = additionalParameters.ToArray
        FileName = ObjectName

        'Check if exporting to excel or other formats
        If Not form("isExcelExport") Is Nothing Then
            ' The first comma-separated value decides the call. A value of 1 or 2 goes to one of
            ' the two export calls, and any other value falls back to a plain Preview.
            Dim isExcelExport() = form("isExcelExport").ToString.Split(",")
            If isExcelExport(0) = 1 Then
                Return Preview(True, CInt(isExcelExport(0)))
            ElseIf isExcelExport(0) = 2 Then
                Return Preview(True, CInt(isExcelExport(0)), False)
            Else
                Return Preview()
            End If
        Else
            Return Preview()
        End If
    End Function

    ''' <summary>
    ''' Mirrors DisplayReport for exporting, but it recognises only formats 1 and 2 and always runs
    ''' srptRoster. It also sends neither the program filters nor the raw date strings.
    ''' </summary>
    Function ExportReport(form As FormCollection) As ActionResult
        Dim spParameters As New List(Of SqlParameter)

        spParameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
        spParameters.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
        spParameters.Add(New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
        spParameters.Add(New SqlParameter("@criAgencyOwnedCenter", DefaultIfEmpty(FixDataType(form("AgencyOwnedCenter"), SqlDbType.TinyInt), 1)))
        spParameters.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
        spParameters.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
        spParameters.Add(New SqlParameter("@criSortChild", DefaultIfEmpty(FixDataType(form("SortBy"), SqlDbType.TinyInt), 0)))
        spParameters.Add(New SqlParameter("@criReportFormat", DefaultIfEmpty(FixDataType(form("ReportFormat"), SqlDbType.TinyInt), 0)))

        'Scalar values, not a user inputted value
        Dim additionalParameters As New List(Of SqlParameter)
        additionalParameters.Add(New SqlParameter("_BlankLines", GetCheckboxValue(form("BlankLines"))))

        'Set a report instance and assign settings
        Select Case Convert.ToByte(form("ReportFormat"))
            Case 1
                Report = New RosterReport_ChildListing()
            Case 2
                Report = New RosterReport_FamilyDirectory()
            Case Else
                Report = New RosterReport()
        End Select

        CriteriaData = form
        StoredProcedureName = "srptRoster"
        Parameters = spParameters.ToArray
        Timeout = 5600
        RunOnReportServer = True
        Me.AdditionalParameters = additionalParameters.ToArray
        FileName = ObjectName

        'Check if exporting to excel or other formats
        If Not form("isExcelExport") Is Nothing Then
            Dim isExcelExport() = form("isExcelExport").ToString.Split(",")
            ' Unlike DisplayReport, this passes any first value, not just 1 or 2, straight to
            ' Preview as the second argument.
            Return Preview(True, CInt(isExcelExport(0)))
        Else
            Return Preview()
        End If
    End Function

End Class
End Namespace

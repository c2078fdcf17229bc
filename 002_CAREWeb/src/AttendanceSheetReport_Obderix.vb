' Builds an attendance sheet as an ActiveReports section report, combining event handlers that
' prepare data and adjust layout. DataInitialize registers calculated fields, and FetchData then
' fills them for each record while reformatting several bound fields in place. ReportStart decides
' once, from a report parameter, whether the provider ID group header appears. Detail_Format then
' shades each detail row according to its service flag.
Imports System.Drawing
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_Obderix
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Header and footer sections, one pair per grouping level; ReportStart sets the
    ''' ProviderIDHeader's visibility.
    ''' </summary>
    Private WithEvents SortByLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SortByFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramDisplayHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramDisplayFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleMonthHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleMonthFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TimesheetIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TimesheetIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label654 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label658 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label659 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Adds unbound fields before any record is fetched, so FetchData can assign FamilyName,
    ''' ChildName, SpecialistName, DayOfMonth and AgencyCityStateZip by name.
    ''' </summary>
    Private Sub AttendanceSheetReport_Obderix_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("DayOfMonth")
        Me.Fields.Add("AgencyCityStateZip")
    End Sub

    ''' <summary>
    ''' Runs once per record. It overwrites the phone and zip code fields with formatted text, then
    ''' derives the combined name, day and address fields from their source columns.
    ''' </summary>
    Private Sub AttendanceSheetReport_Obderix_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        'format phone numbers
        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")
        Me.Fields("ProviderPhone").Value = Utilities.FormatField(Me.Fields("ProviderPhone").Value, "PhoneNumber")
        ' Family and child names pass style argument 2 and the specialist name passes 0, so
        ' Utilities.FixName may combine them differently.
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, 2)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 2)
        Me.Fields("SpecialistName").Value = Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, 0)
        'calculate the day of month
        Me.Fields("DayOfMonth").Value = DatePart(DateInterval.Day, CDate(Me.Fields("CalendarDate").Value), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        'build city, state, zip
        Me.Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, False)
        'format the zip code
        Me.Fields("ProviderZipCode").Value = Utilities.FormatField(Me.Fields("ProviderZipCode").Value, "ZipCode")
    End Sub

    ''' <summary>
    ''' Runs once before any data is processed, so the header's visibility holds for the whole
    ''' report.
    ''' </summary>
    Private Sub AttendanceSheetReport_Obderix_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim header As GroupHeader

        header = Me.ProviderIDHeader
        ' CBool converts the parameter value; for example, the string "True" shows the provider ID
        ' header and "False" hides it.
        header.Visible = CBool(Me.Parameters("_PrintSlipSheet").Value)

    End Sub

    ''' <summary>
    ''' Runs for every detail row. Because the same Detail section is formatted again for each
    ''' record, both colours are set explicitly. If the White branch were removed, every row after
    ''' the first gray one would also stay gray.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Only a service flag of exactly 0 gives a light gray row; any other value gives white.
        If Me.txtHasService.Value = 0 Then
            Me.Detail.BackColor = Color.LightGray
        Else
            Me.Detail.BackColor = Color.White
        End If
    End Sub
End Class

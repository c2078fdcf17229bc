' Adds a computed date-range field to an ActiveReports section report and handles a few report
' events. DataInitialize registers the unbound DateRange field, and FetchData then fills it for
' each record from the bound StartDate and StopDate fields, so DataInitialize must run first.
' ReportStart adjusts the printer setting before any data is processed. A footer's Format event
' copies the value of txtGrandTotal into another text box just before that footer is laid out.
Imports GrapeCity.ActiveReports

'''<summary>
'''Report subtitle will display a date range according to the built query
'''</summary>
Partial Public Class AttendanceSummaryReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' These layout controls and sections are declared WithEvents so that event handlers in this
    ''' class can attach to them through Handles clauses.
    ''' </summary>
    Private WithEvents TextBox29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox32 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox33 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox34 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox35 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox36 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox37 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox38 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox39 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox40 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox41 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox42 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox43 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProgramCodeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramCodeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox44 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox45 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents TextBox46 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox47 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox49 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox51 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox48 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AgencyNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents AgencyNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox50 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The footer Format handler below reads this control's value and copies it into
    ''' txtGrandTotalCount.
    ''' </summary>
    Private WithEvents txtGrandTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox52 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox53 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox54 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox55 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox56 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox57 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox58 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox59 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox60 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox61 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox62 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox63 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox64 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox65 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' DataInitialize runs once, before any FetchData event, so this is where unbound fields must
    ''' be added.
    ''' </summary>
    Private Sub AttendanceSummaryReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Adding DateRange here lets FetchData assign Fields("DateRange") for each record; if it
        ' were missing, that lookup would fail when the first record is fetched.
        Me.Fields.Add("DateRange")
    End Sub

    ''' <summary>
    ''' FetchData is raised once per record, so every record gets its own DateRange text.
    ''' </summary>
    Private Sub AttendanceSummaryReport_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) Handles Me.FetchData
        'Set the value for the "DateRange" field that will show the date range of the data on the report
        Me.Fields("DateRange").Value = Convert.ToDateTime(Me.Fields("StartDate").Value).ToShortDateString & " to " & Convert.ToDateTime(Me.Fields("StopDate").Value).ToShortDateString
    End Sub

    ''' <summary>
    ''' ReportStart is raised once, before data initialization and record fetching begin.
    ''' </summary>
    Private Sub AttendanceSummaryReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Me.Document.Printer.PrinterName = ""
    End Sub

    ''' <summary>
    ''' Format is raised each time this footer is about to be rendered, so the copy uses whatever
    ''' txtGrandTotal holds at that moment.
    ''' </summary>
    Private Sub ProgramIDFooter_Format(sender As Object, e As EventArgs) Handles ProgramIDFooter.Format
        txtGrandTotalCount.Value = txtGrandTotal.Value
    End Sub

End Class

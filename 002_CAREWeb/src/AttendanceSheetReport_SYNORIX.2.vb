' Defines the ActiveReports section report for an attendance sheet: the controls and group
' sections its layout uses, plus the event handlers that shape the data as it is printed. When the
' report runs, DataInitialize registers three calculated fields before any row is read. FetchData
' then fills those fields and rewrites the specialist phone field for each record. ReportStart
' shows or hides the provider header once from a report parameter. Detail_Format shades each
' detail row according to its service flag and calendar date.
Imports System.Drawing

Partial Public Class AttendanceSheetReport_SYNORIX
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' The seven registration text boxes cover Sunday through Saturday. They are declared out of
    ''' weekday order, so any code that walks the days should go by name rather than by declaration
    ''' order.
    ''' </summary>
    Private WithEvents txtRegSun As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegTue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegThu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegSat As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegMon As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegWed As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegFri As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label464 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label465 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label466 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label467 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label468 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label469 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label470 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box478 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box479 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label496 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line611 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line501 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line502 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line503 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line504 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line505 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line506 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtSpecialistPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label613 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label616 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line617 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line618 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line622 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label623 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label624 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label625 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label626 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label627 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label629 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label631 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line632 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line633 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label508 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The group header and footer pairs are declared WithEvents so that handlers can attach to
    ''' them with Handles clauses. Each header has a matching footer.
    ''' </summary>
    Private WithEvents SortByLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SortByFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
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
    Private WithEvents TimesheetIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TimesheetIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    ''' <summary>
    ''' Runs before any record is fetched. FetchData assigns values to these three names, so each
    ''' one must already be registered as a field here or those assignments would have nothing to
    ''' write to.
    ''' </summary>
    Private Sub AttendanceSheetReport_SYNORIX_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SpecialistName")
    End Sub

    ''' <summary>
    ''' Runs once per data record, after the source columns are loaded and before the record's
    ''' sections are formatted.
    ''' </summary>
    Private Sub AttendanceSheetReport_SYNORIX_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Overwrites the source phone value in place. For example, a formatted number followed by
        ' an extension of 12 becomes the number, two spaces, then 12. An empty extension leaves
        ' only the two trailing spaces.
        Me.Fields("SpecialistPhone").Value = Utilities.FormatField(Me.Fields("SpecialistPhone").Value, "PhoneNumber") + "  " & Me.Fields("SpecialistExtension").Value
        ' The family and child names are both built with mode 2. The specialist name below uses
        ' mode 0, so changing either mode changes how that name is shown.
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, 2)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 2)
        Me.Fields("SpecialistName").Value = Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, 0)
    End Sub

    ''' <summary>
    ''' Runs once, before any data is read. The value is passed through CBool, so the parameter must
    ''' hold something convertible to Boolean or the report fails at start.
    ''' </summary>
    Private Sub AttendanceSheetReport_SYNORIX_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Me.ProviderIDHeader.Visible = CBool(Me.Parameters("_PrintSlipSheet").Value)
    End Sub

    ''' <summary>
    ''' Runs for every detail row as it is formatted. That lets each row get its own background
    ''' colour.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Or does not short-circuit, so CDate and IsHoliday are evaluated even when the service
        ' flag is 0. The calendar date must therefore convert to a date on every row.
        If Me.txtHasService.Value = 0 Or Utilities.IsHoliday(CDate(Me.txtCalendarDate.Value)) Then
            Me.Detail.BackColor = Color.LightGray
        Else
            ' The Detail section is formatted again for each row, so white must be set explicitly.
            ' Without this line, a grey row would leave every following row grey.
            Me.Detail.BackColor = Color.White
        End If
    End Sub

End Class

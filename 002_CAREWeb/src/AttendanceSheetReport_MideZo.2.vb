' Defines a GrapeCity ActiveReports section report that prints attendance rows, adds two computed
' name fields and shades rows with no service or on holidays. DataInitialize registers the
' FamilyName and ChildName fields, and FetchData then fills them for each record from the bound
' first and last name columns, so registration has to come first. ReportStart shows or hides the
' provider header from a report parameter once, before any section renders. Detail_Format then
' picks each detail row's background color as that row is formatted.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_MideZo
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Controls and sections placed on the report layout. WithEvents lets handlers in this class
    ''' attach to them through Handles clauses.
    ''' </summary>
    Private WithEvents Label616 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line617 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line618 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line622 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label623 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label624 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label625 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label626 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label627 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text630 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text631 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text632 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text633 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text634 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text635 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text636 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box645 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label646 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line647 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line648 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line649 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line650 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line651 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line652 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line653 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtClassroomName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblProviderInitials As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblChildID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box544 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line546 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line548 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line549 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label550 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label551 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label553 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label554 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line571 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line572 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text580 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label614 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Each grouping level comes as a header and footer pair. The header's grouping value decides
    ''' where a new group starts when that value changes between records.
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

    ''' <summary>
    ''' Calculated fields have to exist before any record is read. Adding them here gives FetchData
    ''' somewhere to store its values, and layout controls can bind to FamilyName and ChildName like
    ''' any data column.
    ''' </summary>
    Private Sub AttendanceSheetReport_MideZo_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
    End Sub

    Private Sub AttendanceSheetReport_MideZo_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Runs once per record after the bound columns are loaded, so the first and last name
        ' fields hold the current row's values. Family and child names both go through FixName
        ' with the same format argument 2, so they come out in the same form.
        Fields("FamilyName").Value = Utilities.FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, 2)
        Fields("ChildName").Value = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 2)
    End Sub

    Private Sub AttendanceSheetReport_MideZo_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The parameter value is converted to Boolean on assignment. A true value shows the
        ' provider header for the whole run and false hides it, because this is set only once at
        ' report start.
        Me.ProviderIDHeader.Visible = Parameters("_PrintSlipSheet").Value
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Or evaluates both operands, so IsHoliday is called for every row even when HasService is
        ' already 0. For example, a row with HasService 1 on a non-holiday date takes the White
        ' branch, while HasService 0 goes gray whatever the date.
        If ((txtHasService.Value = 0) Or Utilities.IsHoliday(txtCalendarDate.Value)) Then
            Detail.BackColor = System.Drawing.Color.LightGray
        Else
            ' The detail section is formatted again for each row. Resetting it to white keeps one
            ' gray row's color from carrying over to the rows after it.
            Detail.BackColor = System.Drawing.Color.White
        End If
    End Sub

End Class

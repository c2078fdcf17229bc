' Builds the per-row fields of a section report and decides once, at start, whether the provider
' ID header prints. DataInitialize registers three calculated fields, then FetchData fills them
' and reformats the phone for every row fetched. A start-date parameter supplies the
' month-and-year label that every row gets.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Excel.Section
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class AttendanceSheetReport_SELVITOR
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text760 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text761 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents SortByLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SortByFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    ''' <summary>
    ''' The three names registered here create the unbound fields that FetchData writes to, so they
    ''' must exist before any row is fetched.
    ''' </summary>
    Private Sub AttendanceSheetReport_SELVITOR_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("ChildAge")
        Me.Fields.Add("ReportMonthYear")
        Me.Fields.Add("CityStateZipFormatted")
    End Sub

    Private Sub AttendanceSheetReport_SELVITOR_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Phone is overwritten in place, so anything reading the field later in this row sees the
        ' formatted value.
        Me.Fields("Phone").Value = Utilities.FormatField(Me.Fields("Phone").Value, "PhoneNumber")
        Me.Fields("ChildAge").Value = Utilities.CalculateAge(Me.Fields("BirthDate").Value)
        Me.Fields("CityStateZipFormatted").Value = Utilities.FixCityStateZip(Me.Fields("City").Value, Me.Fields("State").Value, Me.Fields("ZipCode").Value, False)

        ' When no start date is supplied, ReportMonthYear is not assigned for the row.
        If Me.Parameters("@criStartDate").Value IsNot Nothing Then
            Dim dt3 As Date = Convert.ToDateTime(Me.Parameters("@criStartDate").Value.ToString)

            ' For a start date in March 2024 this gives "MARCH 24": the full month name in upper
            ' case, a space, then the last two digits of the year.
            Me.Fields("ReportMonthYear").Value = MonthName(DatePart(DateInterval.Month, dt3), False).ToUpper + " " + Right(DatePart(DateInterval.Year, dt3).ToString, 2)
        End If

    End Sub

    Private Sub AttendanceSheetReport_SELVITOR_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The slip-sheet parameter value is assigned directly to Visible, so it acts as the on/off
        ' switch for the provider ID group header across the whole report.
        Me.ProviderIDHeader.Visible = Me.Parameters("_PrintSlipSheet").Value
    End Sub

End Class

' Builds derived name, month and zip fields for each fetched record of a section report and shades
' detail rows by service status. The report parameter read at start decides once whether the
' provider header shows.
Imports System.Drawing
Imports System.Web.HttpContext


Partial Public Class AttendanceSheetReport_GARLAVIO
    Inherits GrapeCity.ActiveReports.SectionReport


    Private Sub AttendanceSheetReport_GARLAVIO_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Each combined name is rebuilt from its first and last name fields on every fetch, so the
        ' raw fields must be in the data source.
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, 2)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 2)
        Me.Fields("SpecialistName").Value = Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, 0)
        ' Joins the month name with the year of CalendarDate, so "March" and a 2023 date give
        ' "March 2023"; an unparseable date throws.
        Me.Fields("AttendanceSheetMonth").Value = $"{Me.Fields("FullMonthName").Value} {DatePart(DateInterval.Year, Convert.ToDateTime(Me.Fields("CalendarDate").Value.ToString())).ToString()}"
        Me.Fields("ProviderZipCode").Value = Utilities.FormatField(Me.Fields("ProviderZipCode").Value, "ZipCode")
    End Sub

    Private Sub AttendanceSheetReport_GARLAVIO_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The parameter value is converted to Boolean on assignment.
        ProviderIDHeader.Visible = Me.Parameters("_PrintSlipSheet").Value
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' A zero service value shades the row gray; any other value keeps it white.
        If txtHasService.Value = 0 Then
            Detail.BackColor = Color.LightGray
        Else
            Detail.BackColor = Color.White
        End If

    End Sub

End Class

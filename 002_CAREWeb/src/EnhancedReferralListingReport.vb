' On data initialization, adds a ReportDate field; then, for each fetched record, reformats
' CaseNumber and fills ReportDate from the @criStartDate parameter.
Imports GrapeCity.ActiveReports.Drawing
Imports GrapeCity.ActiveReports.Printing
Imports GrapeCity.ActiveReports.Rendering.Gdi
Imports GrapeCity.ActiveReports.Rendering.Page
Imports GrapeCity.ActiveReports.Rendering.Svg
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class EnhancedReferralListingReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub EnhancedReferralListingReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' ReportDate must be registered here, before FetchData writes to it for each row.
        Me.Fields.Add("ReportDate")
    End Sub

    Private Sub EnhancedReferralListingReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Me.Fields("CaseNumber").Value = FormatField(Me.Fields("CaseNumber").Value, "FamilyCaseNumber")

        ' Convert.ToDateTime throws if the parameter is not a convertible date.
        Dim dtReportDate As Date = Convert.ToDateTime(Me.Parameters("@criStartDate").Value)
        ' Month 3 yields "March, " followed by the year.
        Me.Fields("ReportDate").Value = $"{MonthName(DatePart(DateInterval.Month, dtReportDate))}, {DatePart(DateInterval.Year, dtReportDate).ToString()}"
    End Sub

End Class

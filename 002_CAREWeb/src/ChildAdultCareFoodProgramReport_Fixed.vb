' Derives the month and year of the start-date parameter into two report fields for each fetched
' record, and shows or hides four count text boxes before the report runs. DataInitialize
' registers the fields, which FetchData then fills.
Imports GrapeCity.ActiveReports

Partial Public Class ChildAdultCareFoodProgramReport_Fixed
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private Sub ChildAdultCareFoodProgramReport_Fixed_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("ReportMonth")
        Me.Fields.Add("ReportYear")
    End Sub

    Private Sub ChildAdultCareFoodProgramReport_Fixed_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Padding then keeping the last two characters gives a two-digit month: March makes "003",
        ' which becomes "03", and December makes "0012", which becomes "12".
        Me.Fields("ReportMonth").Value = Right("00" & DatePart(DateInterval.Month, Convert.ToDateTime(Me.Parameters("@criStartDate").Value)), 2)

        ' The year is stored unpadded.
        Me.Fields("ReportYear").Value = DatePart(DateInterval.Year, Convert.ToDateTime(Me.Parameters("@criStartDate").Value))
    End Sub

    Private Sub ChildAdultCareFoodProgramReport_Fixed_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' The parameter is inverted, so a true value hides all four boxes.
        Dim _showEnrollmentCounts As Boolean = Not CBool(Me.Parameters("_HideEnrollmentCounts").Value)

        txtNumberFreeMeals.Visible = _showEnrollmentCounts
        txtNumberReducedMeals.Visible = _showEnrollmentCounts
        txtNumberBaseMeals.Visible = _showEnrollmentCounts
        txtTotalNumber.Visible = _showEnrollmentCounts

    End Sub

End Class

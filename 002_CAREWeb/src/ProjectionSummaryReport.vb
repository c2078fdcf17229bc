' Computes two combined totals for each fetched record of an ActiveReports section report, and
' shows the month and year parameters, read when the report starts, in the header.
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class ProjectionSummaryReport
    'define field variables also.
    Dim month As Byte
    Dim year As Integer
    Private Sub ProjectionSummaryReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' Calculated fields must be registered here, before FetchData assigns them on each record.
        Fields.Add("TotalActualPlusTotalPending")
        Fields.Add("TotalPendingPlusTotalProjectionRemaining")

    End Sub

    Private Sub ProjectionSummaryReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        'run some code when record is fetched
        Me.Fields("TotalActualPlusTotalPending").Value = Me.Fields("TotalActual").Value + Me.Fields("TotalPending").Value
        Me.Fields("TotalPendingPlusTotalProjectionRemaining").Value = Me.Fields("TotalProjectionRemaining").Value + Me.Fields("TotalPending").Value
    End Sub

    Private Sub ProjectionSummaryReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        month = Me.Parameters("_Month").Value
        year = Me.Parameters("_Year").Value
    End Sub

    Private Sub ReportHeader_Format(sender As Object, e As EventArgs) Handles ReportHeader.Format
        ' The month is not zero-padded, so month 3 prints as "3/" followed by the year.
        txtCriteriaDate.Value = String.Format("Selected Month: {0}/{1}", month.ToString(), year.ToString())
    End Sub
End Class

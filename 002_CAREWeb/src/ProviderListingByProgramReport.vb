' Adds unbound fields, fills them for each fetched record from the date parameters and program
' columns, and builds a date-range caption when the report header formats.
Imports GrapeCity.ActiveReports

Public Class ProviderListingByProgramReport
    Private Sub ProviderListingByProgramReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' Fields must exist here, before any FetchData call assigns them.
        Me.Fields.Add("ReportStartDate")

        Me.Fields.Add("ReportStopDate")

        Me.Fields.Add("ProgramDisplay")
    End Sub

    Private Sub ProviderListingByProgramReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        Me.Fields("ReportStartDate").Value = Me.Parameters("@criStartDate").Value
        Me.Fields("ReportStopDate").Value = Me.Parameters("@criStopDate").Value
        ' ProgramID 7 with ProgramName "Intake" yields "7 - Intake".
        Me.Fields("ProgramDisplay").Value = Me.Fields("ProgramID").Value & " - " & Me.Fields("ProgramName").Value
    End Sub

    Private Sub ReportHeader_Format(sender As Object, e As EventArgs) Handles ReportHeader.Format

        ' Reads the two text boxes' current values, not the fields.
        Me.txtReportDateRange.Value = String.Format("Report date range: {0} - {1}", Me.txtReportStartDate.Value, Me.txtReportStopDate.Value)
    End Sub

End Class

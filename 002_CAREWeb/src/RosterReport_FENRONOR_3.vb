' Connects empty handlers to the report's DataInitialize event and the WeekStartHeader Format
' event, so neither event changes the report.
Imports GrapeCity.ActiveReports

Public Class RosterReport_FENRONOR_3
    Private Sub RosterReport_FENRONOR_3_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

    End Sub

    Private Sub WeekStartHeader_Format(sender As Object, e As EventArgs) Handles WeekStartHeader.Format

    End Sub
End Class

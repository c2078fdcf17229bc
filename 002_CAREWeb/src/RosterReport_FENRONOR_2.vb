' Hooks the report's data-initialize event and the week-start header's format event to handlers
' that do nothing.
Option Explicit On


Public Class RosterReport_FENRONOR_2
    Private Sub RosterReport_FENRONOR_2_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

    End Sub

    Private Sub WeekStartHeader_Format(sender As Object, e As EventArgs) Handles WeekStartHeader.Format

    End Sub

End Class

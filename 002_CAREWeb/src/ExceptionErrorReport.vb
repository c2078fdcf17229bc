' Subscribes an empty handler to Detail's Format event, so each formatting pass adds no behaviour.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Public Class ExceptionErrorReport

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

    End Sub

End Class

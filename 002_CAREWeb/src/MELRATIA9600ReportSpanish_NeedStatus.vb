''' <summary>
''' Handles the Detail1 Format event with an empty handler, adding no formatting logic.
''' </summary>
Public Class MELRATIA9600ReportSpanish_NeedStatus

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format

    End Sub
End Class

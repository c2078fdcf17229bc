''' <summary>
''' Subscribes a handler to GroupHeader's Format event through a Handles clause.
''' </summary>
Public Class SecurityObjectComparisonReport

    Private Sub GroupHeader_Format(sender As Object, e As EventArgs) Handles GroupHeader.Format

    End Sub
End Class

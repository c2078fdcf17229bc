''' <summary>
''' Subscribes to the group header's Format event with a handler that performs no action.
''' </summary>
Public Class RestrictedRightsReport

    Private Sub GroupHeader_Format(sender As Object, e As EventArgs) Handles GroupHeader.Format

    End Sub
End Class

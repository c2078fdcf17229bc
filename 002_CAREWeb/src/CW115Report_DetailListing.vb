''' <summary>
''' Calls InitializeComponent on construction so its components are set up before use.
''' </summary>
Public Class CW115Report_DetailListing

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

''' <summary>
''' Each new instance calls InitializeComponent before any other code runs on it.
''' </summary>
Public Class SetupSpecialNeedReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

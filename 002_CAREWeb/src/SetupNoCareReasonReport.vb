''' <summary>
''' Construction only calls InitializeComponent to set up the class's components.
''' </summary>
Public Class SetupNoCareReasonReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

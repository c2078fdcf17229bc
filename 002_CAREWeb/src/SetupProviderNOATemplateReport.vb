''' <summary>
''' Report class whose only shown behaviour is a constructor calling InitializeComponent.
''' </summary>
Public Class SetupProviderNOATemplateReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

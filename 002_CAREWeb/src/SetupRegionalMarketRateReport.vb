''' <summary>
''' Constructs the report setup object: base construction first, then InitializeComponent.
''' </summary>
Public Class SetupRegionalMarketRateReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

End Class

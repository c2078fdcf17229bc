' Partial class whose constructor does nothing but call InitializeComponent.
Partial Public Class SetupPaymentTypeReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

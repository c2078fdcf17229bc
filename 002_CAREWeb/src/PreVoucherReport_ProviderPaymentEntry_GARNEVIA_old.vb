' Constructs the report by running the base constructor first, then InitializeComponent.
Partial Public Class PreVoucherReport_ProviderPaymentEntry_GARNEVIA_old

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

End Class

' Constructing this partial class runs InitializeComponent, which sets up its components.
Partial Public Class CDD801BReport_Children

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

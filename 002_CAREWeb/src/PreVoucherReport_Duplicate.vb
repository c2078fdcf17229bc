''' <summary>
''' Construction only calls InitializeComponent, which sets up the class's components.
''' </summary>
Public Class PreVoucherReport_Duplicate

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

''' <summary>
''' Its constructor does nothing but call InitializeComponent on each new instance.
''' </summary>
Public Class CheckRegisterReport_Criteria

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

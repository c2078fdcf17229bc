' Initializes its components whenever a new instance is constructed.
Partial Public Class SetupFamilyFeeReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

' Partial class whose constructor does nothing beyond calling InitializeComponent.
Partial Public Class Stage1Invoicing_MonthlyActivityOAReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

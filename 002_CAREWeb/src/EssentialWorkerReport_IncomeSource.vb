''' <summary>
''' Builds its components through InitializeComponent when constructed, adding nothing else.
''' </summary>
Public Class EssentialWorkerReport_IncomeSource

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

''' <summary>
''' Builds the report instance by calling InitializeComponent during construction.
''' </summary>
Public Class CD9608ReportSpanish

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

' Partial ActiveReports report class; its only shown behavior is construction.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Data

Partial Public Class SetupFixedFeeTypeReport

    ''' <summary>
    ''' Each new instance calls InitializeComponent before returning.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class

''' <summary>
''' Report class that subscribes to its base report's start event.
''' </summary>
Public Class ProviderNOAReport_OtherRates

    ''' <summary>
    ''' Runs when the base report raises ReportStart; it changes nothing.
    ''' </summary>
    Private Sub ProviderNOAReport_OtherRates_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart

    End Sub
End Class

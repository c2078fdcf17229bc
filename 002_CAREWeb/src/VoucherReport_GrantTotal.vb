' Shows each row's GrandTotals divided by ProviderCount, adds each shown value to a running sum as
' the detail section formats, and prints that sum in the group footer.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports Color = System.Drawing.Color

Partial Public Class VoucherReport_GrantTotal

    ''' <summary>
    ''' Nothing here resets this sum, so it covers every detail row formatted so far.
    ''' </summary>
    Private GrandTotal As Decimal

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub VoucherReport_GrantTotal_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        ' For example, GrandTotals 300 with ProviderCount 3 shows 100.
        txtBatchTotal.Value = Fields("GrandTotals").Value / Fields("ProviderCount").Value
    End Sub


    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        GrandTotal += txtBatchTotal.Value
    End Sub

    Private Sub GroupFooter2_Format(sender As Object, e As EventArgs) Handles GroupFooter2.Format
        txtGrandTotal.Value = GrandTotal
    End Sub

End Class

''' <summary>
''' Failures that the crawl of every menu screen found (crawl-report.md), each through its screen over HTTP.
''' </summary>
<Collection("Site")>
Public Class CrawlScreenTests
    Private ReadOnly Site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.Site = site
    End Sub

    ''' <summary>An export whose criteria match no row downloads an empty file (Mono refused the empty buffer: HTTP 500).</summary>
    <Fact>
    Public Sub DirectDepositExportOfNoRowsIsAnEmptyFile()
        Assert.Contains("DirectDepositExport", Site.GetPage("/ProviderPayment/ProviderPaymentHistory/ShowDirectDepositExportForm"))
        Dim file = Site.Post("/ProviderPayment/ProviderPaymentHistory/DirectDepositExport", "DivisionID", "0", "BatchIDFrom", "999999999",
                             "BatchIDTo", "999999999", "ProviderID", "", "CheckBankAccountID", "", "StartingCheckNumber", "", "CheckDate", "")
        Assert.Equal("", file)
    End Sub
End Class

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

    ''' <summary>The print forms of the payment queue and the voucher history post a layout (and the history a sort) that the reports take: a PDF.</summary>
    <Theory>
    <InlineData("ProviderPaymentQueue", "PreVoucherReport", "DivisionID=0&MethodOfPayment=0&PayFamily=2&fixedPayments=2&OnHold=2&SortBy=0")>
    <InlineData("ProviderPaymentHistory", "VoucherReport", "DivisionID=0&SortBy=0,0")>
    Public Sub PrintFormsOfQueueAndHistoryGiveAPdf(screen As String, report As String, criteria As String)
        Dim page = Site.GetPage("/ProviderPayment/" & screen & "/ShowCriteriaForm")
        Assert.Contains("<option value=""2"" selected=""selected"">Detail summary</option>", page)
        Dim pdf = Text.Encoding.ASCII.GetString(Site.FetchBytes(Site.Cookies, "/Reports/" & report & "/DisplayReport", criteria & "&ReportFormat=2"))
        Assert.StartsWith("%PDF", pdf)
    End Sub
End Class

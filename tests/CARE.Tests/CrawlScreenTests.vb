Imports System.Net
Imports System.Text.RegularExpressions

''' <summary>
''' Failures that the crawl of every menu screen found, each through its screen over HTTP.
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

    ''' <summary>
    ''' The print forms of the payment queue and the voucher history, posted as they open, print the rows of
    ''' ReportsDData.sql's payment (voucher 7002) in the report's detail summary layout.
    ''' </summary>
    <Theory>
    <InlineData("ProviderPaymentQueue", "ProviderID_Criteria", "{P}")>
    <InlineData("ProviderPaymentHistory", "VoucherIDFrom", "7002")>
    Public Sub PrintFormsOfQueueAndHistoryPrintTheirRows(screen As String, criterion As String, value As String)
        Dim T = "W" & Guid.NewGuid().ToString("N").Substring(0, 7)
        For Each f In {"ReportsAData.sql", "ReportsDData.sql"}
            AttendanceFeeData.Execute(IO.File.ReadAllText(IO.Path.Combine(Site.Root, "tests", "CARE.Tests", f)).Replace("__T__", T))
        Next
        Dim page = Site.GetPage("/ProviderPayment/" & screen & "/ShowCriteriaForm")
        Dim form = Regex.Match(page, "<form method=""post"" action=""([^""]*)"">(.*?)</form>", RegexOptions.Singleline)
        Dim fields As New List(Of String)
        For Each m As Match In Regex.Matches(form.Groups(2).Value, "<input type=""(?:text|hidden)"" name=""([^""]*)""(?: value=""([^""]*)"")?|<select name=""([^""]*)""><option value=""([^""]*)""")
            Dim name = m.Groups(1).Value & m.Groups(3).Value
            Dim selected = Regex.Match(form.Groups(2).Value, "name=""" & name & """>.*?<option value=""([^""]*)"" selected")
            fields.AddRange({name, If(name = criterion, value.Replace("{P}", AttendanceFeeData.Scalar("SELECT ""ProviderID"" FROM ""tblProvider"" WHERE ""ProviderName"" = @p0", "Provider " & T).ToString()),
                                   If(selected.Success, selected.Groups(1).Value, m.Groups(2).Value & m.Groups(4).Value))})
        Next
        Dim pdf = Text.Encoding.GetEncoding("iso-8859-1").GetString(Site.FetchBytes(Site.Cookies, WebUtility.HtmlDecode(form.Groups(1).Value), SiteFixture.Form(fields.ToArray())))
        Assert.StartsWith("%PDF", pdf)
        Assert.Contains("Kid" & T, pdf)
    End Sub
End Class

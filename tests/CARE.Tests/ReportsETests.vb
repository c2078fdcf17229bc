' Each test seeds its own rows and checks what the report pages make of them. The constructor runs
' two SQL seed files with a fresh letters-only tag and keeps the tagged family, child and provider
' ids. Report opens a criteria page, posts a filled-in form and returns the reply as text. Fill
' swaps placeholders for the tag and ids, and AssertPdf looks for each expected text as a PDF
' string literal. Tests that change a tlkpOption value put it back in a Finally, because every
' test in the "Site" collection shares one database and one signed-in site.
Imports System.IO
Imports System.Text
Imports CAREData

''' <summary>
''' Reports over HTTP on the started site: each test posts a report's criteria form and reads its own rows
''' (ReportsAData.sql and ReportsEData.sql under a unique tag) back from the file that comes back (the PDF stand-in writes
''' each text as "(text) Tj"); then the calculations that the report procedures carry.
''' </summary>
<Collection("Site")>
Public Class ReportsETests
    ''' <summary>
    ''' The started site, with its signed-in cookies, shared by every test class in the "Site"
    ''' collection; xUnit runs the tests of one collection one after another.
    ''' </summary>
    Private ReadOnly Site As SiteFixture
    ''' <summary>
    ''' The per-instance tag: "e" plus seven GUID hex digits, each turned into the letter that many
    ''' places after "a" ("0" becomes "a", "f" becomes "p"), so "3b0" gives "dla". The tag holds
    ''' only lowercase letters, so it can sit inside SQL literals, form values and regex patterns as
    ''' it is.
    ''' </summary>
    Private ReadOnly T As String = "e" & New String(Guid.NewGuid().ToString("N").Substring(0, 7).Select(Function(c) ChrW(AscW("a"c) + Convert.ToInt32(c.ToString(), 16))).ToArray())
    ''' <summary>
    ''' Ids of the family, child and provider that the seed files create under this instance's tag.
    ''' They are set once in the constructor and are filled into forms and expected texts through
    ''' Fill.
    ''' </summary>
    Private ReadOnly Fam, Kid, Prov As Integer

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets a new tag and a new copy of
    ''' the seed rows. Earlier runs' rows stay in the database but never match this tag.
    ''' </summary>
    Public Sub New(site As SiteFixture)
        Me.Site = site
        ' Both files are read from the repository under the site's root. Every "__T__" in them
        ' becomes the tag before the whole text runs as one command.
        For Each dataFile In {"ReportsAData.sql", "ReportsEData.sql"}
            Sql(File.ReadAllText(Path.Combine(site.Root, "tests", "CARE.Tests", dataFile)).Replace("__T__", T))
        Next
        ' Each lookup finds the row by a tagged name that the seed files write. The returned
        ' Object is converted to Integer when it is assigned.
        Fam = Sql("SELECT ""FamilyID"" FROM ""tblFamily"" WHERE ""PrimaryLastName"" = 'Fam" & T & "'")
        Kid = Sql("SELECT ""ChildID"" FROM ""tblChild"" WHERE ""LastName"" = 'Kid" & T & "'")
        Prov = Sql("SELECT ""ProviderID"" FROM ""tblProvider"" WHERE ""ProviderName"" = 'Provider " & T & "'")
    End Sub

    ''' <summary>Runs SQL on the test database; the first column of the first row.</summary>
    Private Shared Function Sql(text As String) As Object
        ' The connection string is taken from the Entity Framework context's underlying store
        ' connection, so raw SQL reaches the same database the site and the entity model use.
        Dim connection As String
        Using e As New CAREEntities()
            connection = CType(e.Connection, System.Data.Entity.Core.EntityClient.EntityConnection).StoreConnection.ConnectionString
        End Using
        ' A new Npgsql connection is opened and disposed for each call, so no state carries from
        ' one statement to the next.
        Using cn As New Npgsql.NpgsqlConnection(connection), cmd As New Npgsql.NpgsqlCommand(text, cn)
            cn.Open()
            ' ExecuteScalar gives the first column of the first row, or Nothing when there is
            ' none. The DO blocks further down end in a SELECT so that the caller gets that
            ' SELECT's value.
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Opens the form, then posts it ("A=1&amp;B=2", with {T}, {Fam}, {Kid}, {Prov}, {Book}, {Obj}, {Request}, {Letter} filled in); the file's text.</summary>
    Private Function Report(path As String, form As String) As String
        ' Requests the criteria page that owns the action by cutting the last path segment, so
        ' "/Reports/VoidedPaymentReport/DisplayReport" opens "/Reports/VoidedPaymentReport". The
        ' page's content is discarded.
        Site.GetPage(path.Substring(0, path.LastIndexOf("/"c)))
        ' Posts with Site.Cookies, so whatever the page visit set goes along with the post. The
        ' reply bytes are read as UTF-8, which lets PDF, CSV, JSON and HTML replies all be
        ' searched as strings.
        Return Encoding.UTF8.GetString(Site.FetchBytes(Site.Cookies, path, Fill(form)))
    End Function

    Private Function Fill(s As String) As String
        ' The lookups run only when their placeholder appears in the text, so most forms cost no
        ' extra queries. If the tagged row is missing, the query returns Nothing and ToString
        ' throws at this point.
        If s.Contains("{Book}") Then s = s.Replace("{Book}", Sql("SELECT ""RateBookID"" FROM ""tblRateBook"" WHERE ""RateBookName"" = 'Book " & T & "'").ToString())
        For Each notes In {"Request", "Letter"}
            ' "{Request}" and "{Letter}" find two documentation rows by their Notes, "Request
            ' <tag>" and "Letter <tag>". One report action can then be posted with each of the two
            ' records.
            If s.Contains("{" & notes & "}") Then s = s.Replace("{" & notes & "}", Sql("SELECT ""ProviderRequestDocumentationID"" FROM ""tlnkProviderRequestDocumentation"" WHERE ""Notes"" = '" & notes & " " & T & "'").ToString())
        Next
        If s.Contains("{Obj}") Then s = s.Replace("{Obj}", Sql("SELECT ""ObjectID"" FROM ""tlkpObject"" WHERE ""ObjectName"" = 'ObjA" & T & "'").ToString())
        ' The tag and the three constructor ids are always replaced, after the lazy lookups, so
        ' expected texts and form strings can use them anywhere.
        Return s.Replace("{T}", T).Replace("{Fam}", Fam.ToString()).Replace("{Kid}", Kid.ToString()).Replace("{Prov}", Prov.ToString())
    End Function

    Private Sub AssertPdf(file As String, texts As String)
        ' Every report reply is expected to carry the PDF marker; a page that came back as HTML
        ' with an error fails here first.
        Assert.Contains("%PDF", file)
        ' The expected texts are filled first and then split on "|", so one text cannot contain a
        ' "|". Each one is searched wrapped in parentheses, the way a PDF string is written, so
        ' "7002" must print as "(7002)" and not just occur inside another string.
        For Each s In Fill(texts).Split("|"c)
            Assert.Contains("(" & s & ")", file)
        Next
    End Sub

    ''' <summary>
    ''' Each case names a report action under /Reports/, the criteria it posts and the texts its
    ''' reply must print. The same amounts appear both as formatted currency ("$1,234.56") and as
    ''' raw four-decimal values ("1234.5600"), depending on how each report prints the field.
    ''' Several actions appear more than once, with a different ReportFormat or an empty ReportDate,
    ''' so each layout is covered.
    ''' </summary>
    <Theory>
    <InlineData("VoidedPaymentReport/DisplayReport", "DivisionID=1&DataSource=1&StartDate=4/1/2026&StopDate=4/30/2026", "7002|{Kid}|321.0900|4/2/2026")>
    <InlineData("WaivedFeeReport/DisplayReport", "DivisionID=1&ProgramGroupID=0&StartDate=1/1/2026&StopDate=12/31/2026", "Fam{T}, Pat|$2,345.67|Kid{T}, Kim|Program {T}")>
    <InlineData("RateBookReport/DisplayReport", "RateBookName_Criteria={Book}&StartDate=1/1/2026&StopDate=12/31/2026", "Book {T}|Toddler care {T}|876.5400|432.1000")>
    <InlineData("RegionalMarketRateReport/DisplayReport", "RMREffectiveDate=1/1/2026", "Center {T}|Toddler E|11.2200")>
    <InlineData("SchoolDistrictReport/DisplayReport", "ID=0", "School {T}|District {T}")>
    <InlineData("SecurityObjectComparisonReport/DisplayReport", "ObjectID={Obj}&ComparisonObjectID={Obj}", "Object A {T}|Group {T}")>
    <InlineData("RestrictedRightsReport/DisplayReport", "SearchID=0&FamilyID={Fam}&ProviderID={Prov}", "Fam{T}, Pat|Provider {T}")>
    <InlineData("SMSUtilityReport/DisplayReport", "StartDate=2/1/2026&StopDate=2/28/2026", "M{T}|Pat Fam{T}|555{Fam}")>
    <InlineData("RateBookAgingReport/DisplayReport", "DivisionID=1&DaysNotice=30", "Kid{T}, Kim|Provider {T}|4.0000")>
    <InlineData("ProviderPaymentWaivedDelinquentFeeReport/DisplayReport", "DivisionID=1&FamilyID={Fam}&StartDate=1/1/2026&StopDate=12/31/2026&WaivedDelinquentFee=1", "Pat Fam{T}|$25.50|2/1/2026")>
    <InlineData("TrustlineReport/DisplayReport", "ReportFormat=1&EffectiveDate=3/1/2026&DaysPastDue=10&ProviderInactive=0", "Provider {T} - {Prov}|Sam Spec{T}|1/10/2026")>
    <InlineData("TrustlineReport/DisplayReport", "ReportFormat=3&StartDate=2/1/2026&StopDate=2/28/2026&ProviderInactive=0", "Provider {T} - {Prov}|2/5/2026")>
    <InlineData("TrustlineReport/DisplayReport", "ReportFormat=4&StartDate=2/1/2026&StopDate=2/28/2026&ProviderInactive=0", "Provider {T} - {Prov}|2/6/2026")>
    <InlineData("TrustlineReport/DisplayReport", "ReportFormat=5&StartDate=2/1/2026&StopDate=2/28/2026&TrustlineResultID=0&ProviderInactive=0", "Provider {T} - {Prov}|2/7/2026")>
    <InlineData("VoucherExportFileSummaryReport/DisplayReport", "DivisionID=1&StartDate=3/1/2026&StopDate=3/31/2026", "Provider {T}|Kid{T}, Kim|1234.5600|3/7/2026")>
    <InlineData("YTDAccrualReport/DisplayReport", "DivisionID=1&ProgramID=0&Month=2&Year=2026", "Sam Spec{T}|Kid{T}, Kim|50.0000|3/5/2026|1234.5600")>
    <InlineData("VoucherHistoryReport/DisplayReport", "ReportDate=12/1/2026&DivisionID=1&DataSource=1&FiscalStartDate=7/1/2025&FiscalStopDate=6/30/2026&ProviderID={Prov}&ReportFormat=1", "Provider {T}|Payee {T}|$1,234.56")>
    <InlineData("VoucherHistoryReport/DisplayReport", "ReportDate=12/1/2026&DivisionID=1&DataSource=1&FiscalStartDate=7/1/2025&FiscalStopDate=6/30/2026&ProviderID={Prov}&ReportFormat=2", "Fam{T}, Pat|Program {T}|$1,234.56")>
    <InlineData("VoucherHistoryReport/DisplayReport", "ReportDate=12/1/2026&DivisionID=1&DataSource=1&FiscalStartDate=7/1/2025&FiscalStopDate=6/30/2026&ProviderID={Prov}&ReportFormat=3", "Program {T}|Kid{T}, Kim|$1,234.56")>
    <InlineData("VoucherHistoryReport/DisplayReport", "ReportDate=12/1/2026&DivisionID=1&DataSource=1&FiscalStartDate=7/1/2025&FiscalStopDate=6/30/2026&ProviderID={Prov}&ReportFormat=4", "Payee {T}|AP{T}|$1,234.56")>
    <InlineData("VoucherHistoryReport/DisplayReport", "ReportDate=12/1/2026&DivisionID=1&DataSource=1&FiscalStartDate=7/1/2025&FiscalStopDate=6/30/2026&ProviderID={Prov}&ReportFormat=6", "CN{T}|1234.5600")>
    <InlineData("VoucherHistoryReport/DisplayReport", "ReportDate=12/1/2026&DivisionID=1&DataSource=1&FiscalStartDate=7/1/2025&FiscalStopDate=6/30/2026&ProviderID={Prov}&ReportFormat=5", "Fam{T}, Pat|Kid{T}, Kim|$1,234.56|99-{T}")>
    <InlineData("VoucherHistoryReport/DisplayReport", "ReportDate=&DivisionID=1&DataSource=1&FiscalStartDate=7/1/2025&FiscalStopDate=6/30/2026&ProviderID={Prov}&ReportFormat=1", "Provider {T}|Payee {T}|$1,234.56")>
    <InlineData("VoucherHistoryReport/DisplayReport", "ReportDate=&DivisionID=1&DataSource=1&FiscalStartDate=7/1/2025&FiscalStopDate=6/30/2026&ProviderID={Prov}&ReportFormat=3", "Program {T}|Kid{T}, Kim|$1,234.56")>
    <InlineData("RMRExceptionReport/DisplayReport", "DivisionID=1&EffectiveDate=3/1/2026&RMRComparison=1", "Provider {T}|Kim Kid{T}|50.0000|11.2200")>
    <InlineData("RosterReport/DisplayReport", "DivisionID=1&ProviderID={Prov}&AgencyOwnedCenter=0&StartDate=2/1/2026&StopDate=2/28/2026&SortBy=1&ReportFormat=0", "Provider {T}|Room {T}|Kid{T}, Kim|Pat Fam{T}|Spring")>
    <InlineData("RosterReport/DisplayReport", "DivisionID=1&ProviderID={Prov}&AgencyOwnedCenter=0&StartDate=2/1/2026&StopDate=2/28/2026&SortBy=1&ReportFormat=1", "Kid{T}, Kim|2 Oak St , Town{T}, CA 95001")>
    <InlineData("RosterReport/DisplayReport", "DivisionID=1&ProviderID={Prov}&AgencyOwnedCenter=0&StartDate=2/1/2026&StopDate=2/28/2026&SortBy=1&ReportFormat=2", "Kid{T}, Kim|Pat Fam{T}|1/1/2026")>
    <InlineData("RosterReport/DisplayReport", "DivisionID=1&ProviderID={Prov}&AgencyOwnedCenter=0&StartDate=2/1/2026&StopDate=2/28/2026&SortBy=1&ReportFormat=3", "Kid{T}, Kim|Pat Fam{T}|1/1/2026")>
    <InlineData("RosterReport/DisplayReport", "DivisionID=1&ProviderID={Prov}&AgencyOwnedCenter=0&StartDate=2/1/2026&StopDate=2/28/2026&SortBy=1&ReportFormat=4", "Kid{T}, Kim")>
    <InlineData("RosterReport/DisplayReport", "DivisionID=1&ProviderID={Prov}&AgencyOwnedCenter=0&StartDate=2/1/2026&StopDate=2/28/2026&SortBy=1&ReportFormat=5", "Kid{T}, Kim|{Fam}|P{T}")>
    <InlineData("RosterReport/DisplayReport", "DivisionID=1&ProviderID={Prov}&AgencyOwnedCenter=0&StartDate=2/1/2026&StopDate=2/28/2026&SortBy=1&ReportFormat=6", "Kid{T}, Kim|Room {T}|P{T}")>
    <InlineData("RosterReport/DisplayReport", "DivisionID=1&ProviderID={Prov}&AgencyOwnedCenter=0&StartDate=2/1/2026&StopDate=2/28/2026&SortBy=1&ReportFormat=7", "Kid{T}, Kim|Pat Fam{T}|{Kid}")>
    <InlineData("StatusNoteReport/DisplayReport", "RedFlag=2&DivisionID=1&FamilyID={Fam}&ChildID={Kid}&ProviderID={Prov}&StartDate=2/1/2026&StopDate=2/28/2026&SortBy=1&ReportFormat=1", "Pat Fam{T}|Moving E|Memo fam {T}|Yes")>
    <InlineData("StatusNoteReport/DisplayReport", "RedFlag=2&DivisionID=1&FamilyID={Fam}&ChildID={Kid}&ProviderID={Prov}&StartDate=2/1/2026&StopDate=2/28/2026&SortBy=1&ReportFormat=2", "Kim Kid{T}|Waiting {T}|Memo kid {T}|No")>
    <InlineData("StatusNoteReport/DisplayReport", "RedFlag=2&DivisionID=1&FamilyID={Fam}&ChildID={Kid}&ProviderID={Prov}&StartDate=2/1/2026&StopDate=2/28/2026&SortBy=1&ReportFormat=3", "Provider {T}|Review {T}|Memo prov {T}")>
    <InlineData("StatusNoteReport/DisplayReport", "RedFlag=2&DivisionID=1&FamilyID={Fam}&ChildID={Kid}&ProviderID={Prov}&StartDate=2/1/2026&StopDate=2/28/2026&SortBy=1&ReportFormat=4", "Provider {T}|Kid{T}, Kim|Pat Fam{T}|40.0000")>
    <InlineData("ProviderReport/DisplayReport", "DivisionID=1&ProgramID=0&ProviderID={Prov}&OnHold=2&Purge=2&SpanishSpeaking=2&DirectDeposit=2&AgencyOwnedCenter=2&Denied=2&Address=1&SortBy=1&ReportFormat=1", "Provider {T}|99-{T}|AP{T}|Payee {T}|Review {T}")>
    <InlineData("ProviderReport/DisplayReport", "DivisionID=1&ProgramID=0&ProviderID={Prov}&OnHold=2&Purge=2&SpanishSpeaking=2&DirectDeposit=2&AgencyOwnedCenter=2&Denied=2&Address=1&SortBy=1&ReportFormat=2", "Provider {T}|1 Main St|Town{T} CA 95000")>
    <InlineData("ProviderRequestForDocumentationReport/DisplayReport", "ID={Request}", "Provider {T}|Request {T}|License {T}")>
    <InlineData("ProviderRequestForDocumentationReport/DisplayReport", "ID={Letter}", "Dear Provider {T}:|Please call us {T}")>
    <InlineData("ReminderReport/DisplayReport", "ReportFormat=1&DivisionID=1&FamilyID={Fam}&StartDate=1/1/2026&StopDate=12/31/2099&ReminderType=0", "Pat Fam{T}|Income proof {T}|Recertify {T}")>
    <InlineData("ReminderReport/DisplayReport", "ReportFormat=2&DivisionID=1&ProviderID={Prov}&StartDate=1/1/2026&StopDate=12/31/2099&ReminderType=0", "Provider {T}|Visit {T}|Sam Spec{T}")>
    <InlineData("ReminderReport/DisplayReport_ReminderForm", "ID={Fam}&StartDate=1/1/2026&StopDate=12/31/2099&ReminderType=2", "Fam{T}, Pat|Income proof {T}|Compliance")>
    <InlineData("ReminderReport/DisplayReport_ReminderProvider", "ID={Prov}&StartDate=1/1/2026&StopDate=12/31/2099&ReminderType=0", "Provider {T}|Visit {T}")>
    <InlineData("StaffSignInSheetReport/DisplayReport", "ProviderID={Prov}&StartDate=2/1/2026&StopDate=2/28/2026", "Provider {T}|Room {T}|Teach{T}, Tia")>
    <InlineData("SignInSheetReport/DisplayReport", "DivisionID=1&ProviderID={Prov}&AgencyOwnedCenter=0&StartDate=2/2/2026&StopDate=2/6/2026&SortBy=1", "Kid{T}, Kim|Pat Fam{T}|2/6/2026")>
    <InlineData("TemplateReport/DisplayReport", "", "Template Only|Child Care Agency")>
    <InlineData("VoucherFundingSourceReport/DisplayReport", "CalledForm=1&DivisionID=1&DataSource=1&ProviderID={Prov}&TransferStart=4/1/2026&TransferStop=4/30/2026", "Fam{T}, Pat|456.7800|Program {T}|New program {T}|7003")>
    <InlineData("VoucherFundingSourceReport/DisplayReport", "CalledForm=2&DivisionID=1&DataSource=1&ProviderID={Prov}&ExportStart=4/1/2026&ExportStop=4/30/2026", "Fam{T}, Pat|456.7800|New program {T}|7003")>
    <InlineData("VoucherReport/DisplayReport", "DivisionID=1&ProviderID={Prov}&SortBy=p,1&ReportFormat=1", "Payee {T}|Kim Kid{T}|7001|$1,234.56")>
    <InlineData("VoucherReport/DisplayReport", "DivisionID=1&ProviderID={Prov}&SortBy=p,1&ReportFormat=2", "Provider {T}|Kim Kid{T}|Program {T}|$1,234.56")>
    <InlineData("VoucherReport/DisplayReport", "DivisionID=1&ProviderID={Prov}&SortBy=p,1&ReportFormat=3", "Provider {T}|Kim Kid{T}|Program {T}|7001")>
    <InlineData("VoucherReport/DisplayReport", "DivisionID=1&ProviderID={Prov}&SortBy=p,1&ReportFormat=5", "1234.5600|321.0900|1992.1800")>
    <InlineData("VoucherReport/DisplayReport", "DivisionID=1&ProviderID={Prov}&SortBy=p,1&ReportFormat=4", "CN{T}|1234.5600|1992.1800")>
    <InlineData("VoucherReport/PrintGarnishmentReport", "DivisionID=1&ProviderID={Prov}", "Provider {T}/AP{T}|Payee {T}/AP{T}|20.2500|5/1/2026")>
    <InlineData("SSAMonthlyChildCareReport/DisplayReport", "DivisionID=1&FamilyID={Fam}&ZipCodeTo=&ScheduleEffectiveDateFrom=2/1/2026&ScheduleEffectiveDateTo=2/28/2026&UseMainAddress=1", "{Fam} -  Fam{T}, Pat|{Kid} - Kid{T}, Kim|2345.6700|Provider {T}|Program {T}")>
    <InlineData("RosterReport/ExportReport", "ReportFormat=1&DivisionID=1&ProviderID={Prov}&AgencyOwnedCenter=0&StartDate=2/1/2026&StopDate=2/28/2026&SortBy=1", "Provider {T}|Kid{T}, Kim")>
    <InlineData("StatusNoteReport/ExportDisplayReport", "ReportFormat=1&RedFlag=2&DivisionID=1&FamilyID={Fam}&StartDate=2/1/2026&StopDate=2/28/2026", "Pat Fam{T}|Moving E")>
    <InlineData("Stage1InvoicingReport/DisplayAuthorizationErrorsReport", "DivisionID=1&StartDate=2/1/2026&StopDate=2/28/2026", "Fam{T}, Pat|Kid{T}, Kim|Other{T}, Pat|P1{T}")>
    <InlineData("Stage1InvoicingReport/DisplayNameDiscrepanciesReport", "DivisionID=1&StartDate=2/1/2026&StopDate=2/28/2026", "Fam{T}, Pat|Other{T}, Pat|Name differs|C{T}")>
    <InlineData("Stage1InvoicingReport/DisplayMonthlyActivityOAReport", "DivisionID=1&StartDate=2/1/2026&StopDate=2/28/2026", "OA {T}|C{T}|Other{T}|P1{T}")>
    <InlineData("Stage1InvoicingReport/DisplayMonthlyActivityDPPReport", "DivisionID=0&StartDate=2/1/2026&StopDate=2/28/2026", "X{T}|Lone{T}|P2{T}")>
    <InlineData("SubsidizedProviderReport/DisplayReport", "DivisionID=1&VoucherDateFrom=3/1/2026&VoucherDateTo=3/31/2026&DataSource=1", "Provider {T}|032026|P{T}")>
    <InlineData("SMSUtilityReport/DisplayExceptionReport", "StartDate=2/1/2026&StopDate=2/28/2026&StatusID=1", "M{T}|Pat Fam{T}|555{Fam}")>
    Public Sub ReportsPrintTheirRows(path As String, form As String, texts As String)
        ' The "/Reports/" prefix is added here, so the cases give only the controller and action.
        AssertPdf(Report("/Reports/" & path, form), texts)
    End Sub

    <Fact>
    Public Sub VoucherHistoryFootersCountTheChildrenFamiliesAndProviders()
        ' The provider's three lines are of one child, one family and one provider, in every layout that prints the counts.
        For Each grouping In {1, 2, 3, 4, 5}
            ' ReportFormat 6 is left out of this loop; it is checked by its own theory case, which
            ' expects no such footers.
            Dim file = Report("/Reports/VoucherHistoryReport/DisplayReport", "ReportDate=12/1/2026&DivisionID=1&DataSource=1&FiscalStartDate=7/1/2025&FiscalStopDate=6/30/2026&ProviderID={Prov}&ReportFormat=" & grouping)
            For Each label In {"Total Children Serviced:", "Total Families:", "Total Providers:"}
                ' Takes the first string drawn after the label's "(label) Tj", skipping the
                ' positioning operators between them, which contain no "(". So "(Total Families:)
                ' Tj 400 100 Td (1) Tj" yields "1".
                Assert.Equal("1", System.Text.RegularExpressions.Regex.Match(file, "\(" & label & "\) Tj[^(]*\(([^)]*)\)").Groups(1).Value)
            Next
            ' By payee, the payee's footer (its name, last) prints above the report footer, not over it.
            Dim y = Function(s As String) Double.Parse(System.Text.RegularExpressions.Regex.Matches(file, " ([\d.]+) Td \(" & s & "\) Tj").Cast(Of System.Text.RegularExpressions.Match)().Last().Groups(1).Value, Globalization.CultureInfo.InvariantCulture)
            ' The lambda above reads the number just before "Td" for the last place each text is
            ' drawn, which is its vertical position. PDF y grows upward, so a larger y for the
            ' payee name means it prints above the "Total Children Serviced:" footer. Only layout
            ' 4 prints the payee footer, so only that grouping is checked.
            If grouping = 4 Then Assert.True(y(Fill("Payee {T}")) > y("Total Children Serviced:"))
        Next
    End Sub

    <Fact>
    Public Sub CriteriaFormsOpen()
        ' Some entries add a route or query segment, such as a family id, a calledForm or a
        ' division id, because those pages open only from those routes. Every page must render a
        ' submit button.
        For Each form In {"VoidedPaymentReport", "WaivedFeeReport", "RateBookReport", "RegionalMarketRateReport", "SchoolDistrictReport",
                          "SecurityObjectComparisonReport", "RestrictedRightsReport", "SMSUtilityReport", "RateBookAgingReport",
                          "ProviderPaymentWaivedDelinquentFeeReport", "TrustlineReport", "VoucherExportFileSummaryReport", "YTDAccrualReport", "VoucherHistoryReport", "RateTypeExceptionReport", "RMRExceptionReport",
                          "ProviderPaymentStatisticalExportReport", "RankReport", "RosterReport", "ProviderReport",
                          "ProviderRequestForDocumentationReport", "ReminderReport", "ReminderReport/Criteria/" & Fam, "SignInSheetReport",
                          "StaffSignInSheetReport", "TemplateReport", "VoucherFundingSourceReport/Criteria?calledForm=1",
                          "SSAMonthlyChildCareReport", "Stage1InvoicingReport",
                          "SubsidizedProviderReport", "SubsidizedProviderReport/ModifyHeader/1", "SMSUtilityReport/Criteria/1", "StatusNoteReport"}
            Assert.Contains("<input type=""submit""", Site.GetPage("/Reports/" & form))
        Next
        ' The ID that the school district and request for documentation reports take is refused empty.
        For Each form In {"SchoolDistrictReport", "ProviderRequestForDocumentationReport"}
            ' The browser-side data-required attribute on the ID input is what refuses an empty
            ' value before the post.
            Assert.Contains("name=""ID"" data-required=""data-required""", Site.GetPage("/Reports/" & form))
        Next
    End Sub

    <Fact>
    Public Sub DateChecksComeBackAsMessages()
        ' A reversed date range comes back as a message in the reply body instead of a PDF. Report
        ' returns text either way, so the message can be searched directly.
        Assert.Contains("Stop date must be on or after start date.", Report("/Reports/VoidedPaymentReport/DisplayReport", "DivisionID=1&DataSource=1&StartDate=4/30/2026&StopDate=4/1/2026"))
        ' StartDate is left out of the form altogether, which triggers the missing-start-date
        ' message.
        Assert.Contains("You must enter a beginning effective date.", Report("/Reports/WaivedFeeReport/DisplayReport", "DivisionID=1&StopDate=4/1/2026"))
    End Sub

    <Fact>
    Public Sub RegionalMarketRateIsTheOneInForceOnTheDate()
        ' Rates of 1 July 2025 and 1 July 2026: on 1 January 2026 the first is in force, on 1 August 2026 the second.
        Dim rate = "SELECT ""Rate"" FROM ""slkpRegionalMarketRate""(""criEffectiveDate"" => '{0}') WHERE ""ProviderType"" = 'Center " & T & "'"
        ' The set-returning function is called with its named date parameter, and the tag picks
        ' the seeded provider type. CDec turns the returned Object into a Decimal so it can be
        ' compared exactly.
        Assert.Equal(11.22D, CDec(Sql(String.Format(rate, "2026-01-01"))))
        Assert.Equal(33.44D, CDec(Sql(String.Format(rate, "2026-08-01"))))
    End Sub

    <Fact>
    Public Sub StatisticalExportHasALineAPaymentAndTheFamilyFeeWhenChecked()
        Dim criteria = "DivisionID=1&DataSource=0&ServiceDateFrom=2/1/2026&ServiceDateTo=2/28/2026&FileName=Statistics.csv&isExcelExport=1"
        ' Expected CSV line for the child's February payment: provider, type, zip, child id, then
        ' the service month, units and amount. The text is filled before being uppercased.
        Dim line = Fill(",""PROVIDER {T}"",CENTER {T},95000,{Kid},3,P{T},02/2026,2.0000,1234.5600")
        Dim csv = Report("/Reports/ProviderPaymentStatisticalExportReport/Export", criteria & "&IncludeFamilyFee=true")
        Assert.Contains(",AMOUNT,FAMILYFEE", csv)
        ' The tag is lowercase, and the export writes these fields in uppercase, so the expected
        ' line must be uppercased too. The trailing ",0" is the family fee column that
        ' IncludeFamilyFee=true adds.
        Assert.Contains(line.ToUpper() & ",0", csv)
        ' Without the IncludeFamilyFee field the header has no FAMILYFEE column at all.
        Assert.DoesNotContain("FAMILYFEE", Report("/Reports/ProviderPaymentStatisticalExportReport/Export", criteria))
    End Sub

    <Fact>
    Public Sub TheStatisticalExportIsCheckedForDataBeforeItPosts()
        ' The page carries the check endpoint inside HTML-encoded JSON. Decoding it first lets the
        ' regex find the "url" that sits next to "ok":true.
        Dim check = System.Text.RegularExpressions.Regex.Match(Net.WebUtility.HtmlDecode(Site.GetPage("/Reports/ProviderPaymentStatisticalExportReport")), """url"":""([^""]+)"",""ok"":true").Groups(1).Value
        Dim criteria = "DivisionID=1&DataSource=0&ServiceDateFrom=2/1/2026&ServiceDateTo=2/28/2026&isExcelExport=1"
        Assert.Equal("True", Site.Fetch(Site.Cookies, check, criteria))
        ' Replace changes both dates, so the range becomes 2/1/1990 to 2/28/1990, where the seed
        ' has no rows, and the check answers "False".
        Assert.Equal("False", Site.Fetch(Site.Cookies, check, criteria.Replace("2026", "1990")))
    End Sub

    <Fact>
    Public Sub RankExportHoldsTheRankedFamiliesInTheRankRange()
        Dim criteria = "DivisionID=1&FamilyID={Fam}&StartDate=1/1/2026&StopDate=12/31/2026&isExcelExport=1&RankStart="
        ' RankStart is appended last so each call only picks the start of the rank range. Starting
        ' at 2 keeps the family's ranked row in the export.
        Assert.Contains(Fill("2,{Fam},Fam{T},Pat,2345.6700,3,1/1/2026,{Kid},Kid{T},Kim,3/1/2022,"), Report("/Reports/RankReport/DisplayReport", criteria & "2"))
        ' Starting the range at 3 leaves the family's row out, so the child's tagged name must not
        ' appear anywhere in the export.
        Assert.DoesNotContain("Kid" & T, Report("/Reports/RankReport/DisplayReport", criteria & "3"))
    End Sub

    <Fact>
    Public Sub DashboardListsTheRemindersOfTheUsersSpecialistsWithinTheNotice()
        ' Linked to the test's specialist with 30 days' notice, the administrator sees its reminders due in 5 days (and the overdue one).
        Dim specialist = Sql("SELECT ""SpecialistID"" FROM ""tlkpSpecialist"" WHERE ""LastName"" = 'Spec" & T & "'")
        ' User 1 is the site's signed-in user here. The link row is removed in Finally so that no
        ' other test's dashboard sees this specialist's reminders.
        Sql("INSERT INTO ""tlnkSpecialistUser"" (""SpecialistID"", ""UserID"", ""ExpirationNotice"") VALUES (" & specialist & ", 1, 30)")
        Try
            AssertPdf(Report("/Reports/ReminderReport/DisplayReport_Dashboard", "ReminderType=0"), "Fam{T}, Pat|Recertify {T}|Income proof {T}")
            AssertPdf(Report("/Reports/ReminderReport/DisplayReport_Dashboard_Provider", "ProvReminderType=0"), "Provider {T}|Visit {T}")
            ' With the notice cut to 2 days, the provider reminder due in 5 days falls outside the
            ' notice window.
            Sql("UPDATE ""tlnkSpecialistUser"" SET ""ExpirationNotice"" = 2 WHERE ""SpecialistID"" = " & specialist)
            ' The plain tagged text is searched, without parentheses, so the reminder must be
            ' missing from the whole reply, not only from its drawn strings.
            Assert.DoesNotContain("Visit " & T, Report("/Reports/ReminderReport/DisplayReport_Dashboard_Provider", "ProvReminderType=0"))
        Finally
            Sql("DELETE FROM ""tlnkSpecialistUser"" WHERE ""SpecialistID"" = " & specialist)
        End Try
    End Sub

    <Fact>
    Public Sub TheDashboardPrintsItsReminders()
        Dim specialist = Sql("SELECT ""SpecialistID"" FROM ""tlkpSpecialist"" WHERE ""LastName"" = 'Spec" & T & "'")
        Sql("INSERT INTO ""tlnkSpecialistUser"" (""SpecialistID"", ""UserID"", ""ExpirationNotice"") VALUES (" & specialist & ", 1, 30)")
        Try
            ' Finds each dashboard form whose action mentions ReminderReport and takes its action
            ' and the name of the select that follows it. The first match must be the family
            ' reminders and the second the provider reminders.
            Dim forms = System.Text.RegularExpressions.Regex.Matches(Site.GetPage("/CaseManagement/Home/Dashboard"), "action=""([^""]+ReminderReport[^""]+)""[^<]*<select name=""(\w+)""")
            ' Exactly two such forms are expected, so an extra or missing dashboard form fails
            ' before any post is made.
            Assert.Equal(2, forms.Count)
            For Each f In {New With {.Form = forms(0), .Texts = "Fam{T}, Pat|Recertify {T}"}, New With {.Form = forms(1), .Texts = "Provider {T}|Visit {T}"}}
                ' Each form is posted with its own select set to 0, just as the dashboard page
                ' would submit it.
                AssertPdf(Encoding.UTF8.GetString(Site.FetchBytes(Site.Cookies, f.Form.Groups(1).Value, f.Form.Groups(2).Value & "=0")), f.Texts)
            Next
        Finally
            Sql("DELETE FROM ""tlnkSpecialistUser"" WHERE ""SpecialistID"" = " & specialist)
        End Try
    End Sub

    <Fact>
    Public Sub SignInSheetLayoutsOfTheSystemOption()
        Dim criteria = "DivisionID=1&ProviderID={Prov}&AgencyOwnedCenter=0&StartDate=2/2/2026&StopDate=2/6/2026&SortBy=1&ReportFormat=1"
        ' Each entry is the option value, then the texts that layout prints. The option is a
        ' single digit, so Substring(2) drops the value and its "|".
        For Each layout In {"1|Kid{T}, Kim|Pickup Time", "2|Kid{T}, Kim|Pat Fam{T}|Mon 2/2"}
            Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '" & layout.Split("|"c)(0) & "' WHERE ""OptionName"" = 'SignInSheetFormat'")
            Try
                ' The same criteria are posted under each option value; only the printed layout is
                ' expected to differ.
                AssertPdf(Report("/Reports/SignInSheetReport/DisplayReport", criteria), layout.Substring(2))
            Finally
                ' Resetting inside the loop puts the option back to 0 after every layout, even
                ' when the assertion fails.
                Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '0' WHERE ""OptionName"" = 'SignInSheetFormat'")
            End Try
        Next
    End Sub

    <Fact>
    Public Sub PreExportErrorsAndChecks()
        ' Without an AP ID the provider's unexported garnishment line is an export error: the JSON check says so when the option asks.
        Sql("UPDATE ""tblProvider"" SET ""ProviderAPID"" = NULL WHERE ""ProviderID"" = " & Prov)
        AssertPdf(Report("/Reports/VoucherReport/PrintVoucherErrorReport", "DivisionID=1&ProviderID={Prov}"), "Provider {T}|7004|No AP ID")
        Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '1' WHERE ""OptionName"" = 'PreExportErrorReport'")
        Try
            Assert.Contains("""error"":true", Report("/Reports/VoucherReport/CheckVoucherErrorReport", "DivisionID=1&ProviderID={Prov}"))
        Finally
            ' Put back to 'False' in Finally, so later tests see the option off even if the
            ' assertion fails.
            Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = 'False' WHERE ""OptionName"" = 'PreExportErrorReport'")
        End Try
        ' With CheckRun=false and IncludePreviouslyPrintedChecks=true, the check print covers
        ' batch 1 and must show the child's 1234.5600 line.
        AssertPdf(Report("/Reports/VoucherReport/PrintCheckReport", "CheckRun=false&DivisionID=1&ProviderID={Prov}&BatchIDFrom=1&BatchIDTo=1&StartingCheckNumber=9001&" &
                         "CheckDate=6/10/2026&IncludePreviouslyPrintedChecks=true"), "Kim Kid{T}|1234.5600")
    End Sub

    <Fact>
    Public Sub TheHistoryPagesPrintErrorsAndGarnishmentsAndCheckBeforeTheExport()
        ' Clearing the AP ID makes the history page's pre-export error report list this provider.
        Sql("UPDATE ""tblProvider"" SET ""ProviderAPID"" = NULL WHERE ""ProviderID"" = " & Prov)
        Dim print = Site.GetPage("/ProviderPayment/ProviderPaymentHistory/ShowCriteriaForm")
        ' Reads the formaction of the button whose value is the given label, so each print action
        ' is taken from the page itself and not written into the test.
        Dim action = Function(label As String) System.Text.RegularExpressions.Regex.Match(print, "value=""" & label & """ formaction=""([^""]+)""").Groups(1).Value
        AssertPdf(Encoding.UTF8.GetString(Site.FetchBytes(Site.Cookies, action("Print pre-export errors"), Fill("DivisionID=1&ProviderID={Prov}"))), "Provider {T}|No AP ID")
        ' For the garnishment print, only the PDF marker is checked.
        Assert.Contains("%PDF", Encoding.UTF8.GetString(Site.FetchBytes(Site.Cookies, action("Print garnishments"), Fill("DivisionID=1&ProviderID={Prov}"))))
        ' The check URL is read from the HTML-encoded JSON on the history page, matched by its
        ' action name.
        Dim check = System.Text.RegularExpressions.Regex.Match(Net.WebUtility.HtmlDecode(Site.GetPage("/ProviderPayment/ProviderPaymentHistory")), """url"":""([^""]+CheckVoucherErrorReport)""").Groups(1).Value
        Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '1' WHERE ""OptionName"" = 'PreExportErrorReport'")
        Try
            ' The check is called with the option on and must report an error for this provider.
            Assert.Contains("""error"":true", Site.Fetch(Site.Cookies, check, Fill("DivisionID=1&ProviderID={Prov}")))
        Finally
            Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = 'False' WHERE ""OptionName"" = 'PreExportErrorReport'")
        End Try
    End Sub

    <Fact>
    Public Sub NorrodexExportSummaryOfTheSystemOption()
        ' The program's GL number and cost center get tagged values so that they can be found in
        ' the printed summary.
        Sql("UPDATE ""tblProgram"" SET ""GLNumber"" = 'GL" & T & "', ""CostCenter"" = 'CC" & T & "' WHERE ""ProgramName"" = 'Program " & T & "'")
        ' Option value 21 selects the export layout whose summary is checked below; Finally sets
        ' it back to 0.
        Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '21' WHERE ""OptionName"" = 'VoucherExportFormat'")
        Try
            AssertPdf(Report("/Reports/VoucherExportFileSummaryReport/DisplayReport", "DivisionID=1&StartDate=3/1/2026&StopDate=3/31/2026"),
                      "Exported between 3/1/2026 and 3/31/2026|AP{T}|1234.5600|GL{T}|CC{T}|CN{T}|Payee {T}")
        Finally
            Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '0' WHERE ""OptionName"" = 'VoucherExportFormat'")
        End Try
    End Sub

    <Fact>
    Public Sub ABatchOfTwoProvidersTotalsOnceAndListsOnlyTheGarnishmentWithheld()
        ' A batch of 1,236.00 to this provider (its 1,000.00 in lines of 100 for 2/1-2/10 and 2/21-2/28 and one of 50 between
        ' them) and a second, 123.60 withheld from this one and paid to the second, as the posting writes it.
        Dim batch = Sql(Fill("DO $$ DECLARE b int := (SELECT max(""BatchID"") + 1 FROM ""tblAPLedger""); pay int := (SELECT max(""ProviderID"") + 1 FROM ""tblProvider""); g int; BEGIN
            INSERT INTO ""tblProvider"" SELECT (jsonb_populate_record(NULL::""tblProvider"", to_jsonb(p) || jsonb_build_object('ProviderID', pay, 'ProviderName', 'Second {T}', 'PayeeName', NULL))).* FROM ""tblProvider"" p WHERE ""ProviderID"" = {Prov};
            INSERT INTO ""tblProviderGarnishment"" (""ProviderID"", ""GarnishmentType"", ""GarnishmentRate"", ""GarnishmentTotal"", ""StartDate"", ""StopDate"", ""PayTo"") VALUES ({Prov}, 2, 123.6, 123.6, '2026-01-01', '2026-12-31', pay) RETURNING ""ProviderGarnishmentID"" INTO g;
            INSERT INTO ""tblAPLedger"" (""LedgerDate"", ""BatchID"", ""VoucherID"", ""FamilyID"", ""ChildID"", ""ProgramID"", ""ProviderID"", ""ProviderGarnishmentID"", ""StartDate"", ""StopDate"", ""PaymentTypeID"", ""RateTypeID"", ""CareTimeID"",
                ""Rate"", ""Units"", ""Total"", ""InExcessOfMonthlyRMR"", ""UserID"", ""Void"", ""Exported"", ""DirectDepositExport"", ""PayFamily"", ""Breakfast"", ""Lunch"", ""Snack"", ""Dinner"")
            SELECT l.""LedgerDate"", b, v.n, CASE WHEN v.n < 3 THEN l.""FamilyID"" END, l.""ChildID"", l.""ProgramID"", v.prov, v.g, l.""StartDate"" + v.d * interval '1 day', l.""StopDate"" - v.e * interval '1 day', l.""PaymentTypeID"", l.""RateTypeID"", l.""CareTimeID"",
                v.t / v.u, v.u, v.t, false, 1, false, false, false, 0, false, false, false, false
            FROM ""tblAPLedger"" l, (VALUES (1, {Prov}, NULL, 400, 4, 0, 18), (1, {Prov}, NULL, 200, 4, 10, 8), (1, {Prov}, NULL, 400, 4, 20, 0), (2, pay, NULL, 236, 1, 0, 0),
                (1, {Prov}, g, -123.6, 1, 0, 18), (3, pay, g, 123.6, 1, 0, 18)) v(n, prov, g, t, u, d, e) WHERE l.""VoucherID"" = 7001 AND l.""ProviderID"" = {Prov};
            END $$; SELECT max(""BatchID"") FROM ""tblAPLedger"" WHERE ""Total"" = 236"))
        ' The DO block above makes a second provider by copying this one with a new id, the next
        ' free one, a tagged name and no payee name. It then adds a 123.60 garnishment paid to
        ' that second provider and six ledger lines, copied from voucher 7001, in the next free
        ' batch. Each VALUES row gives the voucher, provider, garnishment, total, units and the
        ' days added to the start date and taken off the stop date. The rate is total divided by
        ' units, and voucher 3 carries no family. The closing SELECT returns the batch through its
        ' unique 236 line.
        Dim form = "DivisionID=0&SortBy=p,1&ReportFormat=5&BatchIDFrom=" & batch.ToString() & "&BatchIDTo=" & batch.ToString()
        ' The batch total is 400 + 200 + 400 + 236 − 123.6 + 123.6 = 1236, so the withheld line
        ' and its payment to the second provider cancel out.
        AssertPdf(Report("/Reports/VoucherReport/DisplayReport", form), "2|1236.0000")
        Dim garnishments = Report("/Reports/VoucherReport/PrintGarnishmentReport", form)
        AssertPdf(garnishments, "Provider {T}/AP{T}|Second {T}/AP{T}|123.6000")
        ' The negative withholding line on this provider must not appear among the printed
        ' garnishments.
        Assert.DoesNotContain("(-123.6000)", garnishments)
        ' One provider garnished of the batch's two: the count printed before its label.
        Assert.Equal("1", System.Text.RegularExpressions.Regex.Match(garnishments, "\(([^()]*)\) Tj[^(]*\(Provider Count:\)").Groups(1).Value)
        ' The 10 in layout prints on landscape paper: the amount column lies within the page's 792 pt, past a portrait page's 612.
        Assert.InRange(Double.Parse(System.Text.RegularExpressions.Regex.Match(garnishments, "([\d.]+) [\d.]+ Td \(123\.6000\) Tj").Groups(1).Value, Globalization.CultureInfo.InvariantCulture), 612, 792)
        ' The Detail summary lists each of the batch's rate groups once, as its row (02/01/26 but the 50's 02/11/26), the 100s as
        ' one (8 units, 800.00); its Detail, laid out 0 high and unable to grow, prints no detail row (2/1/26) under it.
        Dim detail = Report("/Reports/VoucherReport/DisplayReport", form.Replace("ReportFormat=5", "ReportFormat=2"))
        ' $876.40 is this provider's 1,000.00 less the 123.60 withheld. The two 400 lines at 100 a
        ' unit give the 8.00 units and $800.00, and the 50-rate line starts on 02/11/26 after its
        ' 10-day offset.
        AssertPdf(detail, "$876.40|$1,236.00|02/11/26|8.00|$800.00")
        ' Exactly four "02/01/26" strings are drawn, one for each rate-group row that starts on
        ' that date.
        Assert.Equal(4, RegularExpressions.Regex.Matches(detail, "\(02/01/26\) Tj").Count)
        Assert.DoesNotContain("(2/1/26)", detail)
    End Sub

    ''' <summary>Adds ledger lines copied from voucher 7001 in new batches (v: batch offset, voucher, provider, total, PayFamily; pay is a
    ''' second provider); the last new batch.</summary>
    Private Function Batches(values As String) As Integer
        ' Copies voucher 7001's line once per VALUES row (batch offset, voucher, provider, total,
        ' PayFamily) with 1 unit at the total as the rate. A NULL provider becomes the second
        ' provider this call inserts with the next free id. Each call adds another "Second"
        ' provider. The closing SELECT finds the highest batch that holds this family's lines with
        ' voucher numbers under 10, which are the ones written here.
        Return CInt(Sql(Fill("DO $$ DECLARE b int := (SELECT max(""BatchID"") + 1 FROM ""tblAPLedger""); pay int := (SELECT max(""ProviderID"") + 1 FROM ""tblProvider""); BEGIN
            INSERT INTO ""tblProvider"" SELECT (jsonb_populate_record(NULL::""tblProvider"", to_jsonb(p) || jsonb_build_object('ProviderID', pay, 'ProviderName', 'Second {T}', 'PayeeName', NULL))).* FROM ""tblProvider"" p WHERE ""ProviderID"" = {Prov};
            INSERT INTO ""tblAPLedger"" (""LedgerDate"", ""BatchID"", ""VoucherID"", ""FamilyID"", ""ChildID"", ""ProgramID"", ""ProviderID"", ""StartDate"", ""StopDate"", ""PaymentTypeID"", ""RateTypeID"", ""CareTimeID"",
                ""Rate"", ""Units"", ""Total"", ""InExcessOfMonthlyRMR"", ""UserID"", ""Void"", ""Exported"", ""DirectDepositExport"", ""PayFamily"", ""Breakfast"", ""Lunch"", ""Snack"", ""Dinner"")
            SELECT l.""LedgerDate"", b + v.d, v.n, l.""FamilyID"", l.""ChildID"", l.""ProgramID"", coalesce(v.prov, pay), l.""StartDate"", l.""StopDate"", l.""PaymentTypeID"", l.""RateTypeID"", l.""CareTimeID"",
                v.t, 1, v.t, false, 1, false, false, false, v.pf, false, false, false, false
            FROM ""tblAPLedger"" l, (VALUES " & values & ") v(d, n, prov, t, pf) WHERE l.""VoucherID"" = 7001 AND l.""ProviderID"" = {Prov};
            END $$; SELECT max(""BatchID"") FROM ""tblAPLedger"" WHERE ""FamilyID"" = {Fam} AND ""VoucherID"" < 10")))
    End Function

    <Fact>
    Public Sub TwoProvidersInTwoBatchesPrintEachBatchOnceSortedByName()
        ' This provider and a second, each paid 1,234.56 in each of two batches: sorted by provider name, each batch prints once
        ' with both providers' 2,469.12.
        Dim last = Batches("(0, 1, {Prov}, 1234.56, 0), (0, 2, NULL, 1234.56, 0), (1, 3, {Prov}, 1234.56, 0), (1, 4, NULL, 1234.56, 0)")
        ' The batch range runs from last − 1 to last, so both batches from the call above are
        ' reported.
        Dim file = Report("/Reports/VoucherReport/DisplayReport", $"DivisionID=0&SortBy=p,1&ReportFormat=1&BatchIDFrom={last - 1}&BatchIDTo={last}")
        AssertPdf(file, "$2,469.12")
        ' "Batch No:" is drawn twice, once per batch, so neither batch is repeated for the second
        ' provider.
        Assert.Equal(2, RegularExpressions.Regex.Matches(file, "\(Batch No:\)").Count)
    End Sub

    <Fact>
    Public Sub AFamilyPaidVoucherPrintsAsItsOwnPayeeSortedByName()
        ' The provider paid 300.00 for the child and the family 150.00 in one batch, the family's line its own voucher (as
        ' sinsAPLedger writes it): sorted by provider name, each payee prints its own block and total, in every layout.
        Dim last = Batches("(0, 1, {Prov}, 300, 0), (0, 2, {Prov}, 150, 1)")
        ' Each of layouts 1, 2 and 3 must give both payees their own total.
        For Each layout In {1, 2, 3}
            Dim file = Report("/Reports/VoucherReport/DisplayReport", $"DivisionID=0&SortBy=p,1&ReportFormat={layout}&BatchIDFrom={last}&BatchIDTo={last}")
            For Each payee In {"$300.00|Payee {T}", "$150.00|Pat Fam{T}"}
                Dim part = Fill(payee).Split("|"c)
                ' Reads the string drawn just before "<payee> Total:" and compares it with the
                ' expected amount, so provider 300.00 lines and family 150.00 lines land under
                ' different payee totals.
                Assert.Equal(part(0), RegularExpressions.Regex.Match(file, "\(([^()]*)\) Tj[^(]*\(" & part(1) & " Total:\)").Groups(1).Value)
            Next
        Next
    End Sub

    <Fact>
    Public Sub VoucherAndCheckLayoutsOfTheSystemOptions()
        Dim checks = "CheckRun=false&DivisionID=1&ProviderID={Prov}&BatchIDFrom=1&BatchIDTo=1&StartingCheckNumber=9001&CheckDate=6/10/2026&IncludePreviouslyPrintedChecks=true"
        ' The NorreZa layout (VoucherReportFormat 2) prints in its page footer the date of the batch it ends on (7004's, 6/5/2026).
        For Each layout In {"VoucherReportFormat|0|2|DisplayReport|DivisionID=1&ProviderID={Prov}|AP{T}|Kim Kid{T}|P{T}|617.2800|Batched 6/5/2026",
                            "VoucherReportFormat|0|3|DisplayReport|DivisionID=1&ProviderID={Prov}|AP{T}|Kid{T}, Kim|New program {T}|-20.2500",
                            "CheckFormat|1|2|PrintCheckReport|" & checks & "|Kim Kid{T}", "CheckFormat|1|3|PrintCheckReport|" & checks & "|Kim Kid{T}",
                            "CheckFormat|1|4|PrintCheckReport|" & checks & "|Kim Kid{T}", "CheckFormat|1|5|PrintCheckReport|" & checks & "|Kim Kid{T}",
                            "CheckFormat|1|6|PrintCheckReport|" & checks & "|Kim Kid{T}", "CheckFormat|1|7|PrintCheckReport|" & checks & "|Kim Kid{T}"}
            ' Fields: option name, value to restore, value to set, VoucherReport action, form,
            ' then every expected text. The forms use "&" and never "|", so the split keeps them
            ' whole.
            Dim part = layout.Split("|"c)
            ' The option is set before the report is posted; part(1) brings it back in Finally.
            Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '" & part(2) & "' WHERE ""OptionName"" = '" & part(0) & "'")
            Try
                ' Everything from the sixth field on is joined back into one "|" list for
                ' AssertPdf.
                AssertPdf(Report("/Reports/VoucherReport/" & part(3), part(4)), String.Join("|", part.Skip(5)))
            Finally
                ' Restoring inside the loop puts each option back before the next layout changes
                ' the other one.
                Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '" & part(1) & "' WHERE ""OptionName"" = '" & part(0) & "'")
            End Try
        Next
    End Sub

    ''' <summary>Vouchers of lines paid 1,234.56 and 456.78 (25.50 a line where a voucher has more), their checks printed in
    ''' the layout of a CheckFormat: "text=n" is how many times each text prints.</summary>
    <Theory>
    <InlineData(6, 2, 1, "", "CHECK:=2")>
    <InlineData(4, 2, 1, "", "**VOID**=0|456.7800=2")>
    <InlineData(4, 1, 1, "", "Payee {T}=2")>
    <InlineData(7, 1, 30, "", "**VOID**=1")>
    <InlineData(1, 1, 1, "", "One Thousand Two Hundred Thirty-Four and 56/100=1")>
    <InlineData(1, 1, 1, "&Address=2", "Mail {T}=0|Town{T}, CA 95000=1")>
    Public Sub ChecksPrintInTheLayoutOfTheCheckFormat(format As Integer, vouchers As Integer, lines As Integer, form As String, counts As String)
        ' A tagged mailing address lets the Address=2 case check which address the check prints:
        ' the mailing line is expected zero times and the town line once.
        Sql("UPDATE ""tblProvider"" SET ""MailAddress1"" = 'Mail " & T & "' WHERE ""ProviderID"" = " & Prov)
        ' One VALUES row for each voucher and line pair. When a voucher has several lines each is
        ' 25.50; otherwise voucher 1 is 1234.56 and the others 456.78. The doubled braces leave a
        ' literal "{Prov}" for Fill. So (4, 2, 1) gives "(0, 1, {Prov}, 1234.56, 0), (0, 2,
        ' {Prov}, 456.78, 0)", and (7, 1, 30) gives thirty 25.50 lines on one voucher.
        Dim last = Batches(String.Join(", ", From v In Enumerable.Range(1, vouchers), l In Enumerable.Range(1, lines)
                                             Select $"(0, {v}, {{Prov}}, {If(lines > 1, "25.50", If(v = 1, "1234.56", "456.78"))}, 0)"))
        ' The option takes the case's format for this print only; Finally puts it back to 1.
        Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '" & format & "' WHERE ""OptionName"" = 'CheckFormat'")
        Try
            Dim file = Report("/Reports/VoucherReport/PrintCheckReport", $"CheckRun=false&DivisionID=1&BatchIDFrom={last}&BatchIDTo={last}&StartingCheckNumber=6001&CheckDate=6/10/2026" & form)
            For Each c In Fill(counts).Split("|"c)
                Dim text = c.Split("="c)(0)
                ' The texts are escaped because "**VOID**" and the parentheses are regex syntax.
                ' Comparing "text=n" strings makes a failure show which text printed the wrong
                ' number of times.
                Assert.Equal(c, text & "=" & RegularExpressions.Regex.Matches(file, RegularExpressions.Regex.Escape("(" & text & ")")).Count)
            Next
        Finally
            ' 1 is the CheckFormat value the other tests expect to find.
            Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '1' WHERE ""OptionName"" = 'CheckFormat'")
        End Try
    End Sub

    <Fact>
    Public Sub EachBankAccountsFooterTotalsItsOwnChecks()
        ' Checks of 1,234.56 and 550.00 in the world's bank account, one of 100.00 in none: the bank's footer totals 1,784.56.
        Dim bank = Sql("SELECT ""BankAccountID"" FROM ""tlkpBankAccount"" WHERE ""Description"" = 'Bank " & T & "'")
        ' Each run is the ledger VALUES, a "|", and an optional bank account field. The first run
        ' pays 1234.56 and 550 on a check run for the tagged bank; the second pays 100 with no
        ' account.
        For Each run In {"(0, 1, {Prov}, 1234.56, 0), (0, 2, {Prov}, 550, 0)|&CheckBankAccountID=" & bank, "(0, 3, {Prov}, 100, 0)|"}
            Dim last = Batches(run.Split("|"c)(0))
            ' The print's reply is not read. The register read after the loop depends on these
            ' prints having recorded the checks.
            Report("/Reports/VoucherReport/PrintCheckReport", $"CheckRun=false&DivisionID=1&BatchIDFrom={last}&BatchIDTo={last}&CheckDate=6/10/2026" & run.Split("|"c)(1))
        Next
        ' 1,234.56 + 550.00 = 1,784.56; the 100.00 check, in no account, stays out of this footer.
        AssertPdf(Report("/Reports/CheckRegisterReport/DisplayReport", "DivisionID=0&ProviderID={Prov}&CheckType=2&Void=2&Reconciled=2&DataSource=1"), "1784.5600")
    End Sub

    <Fact>
    Public Sub TheLANDALIASheetNumbersThePageWithinTheDay()
        Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '1' WHERE ""OptionName"" = 'SignInSheetFormat'")
        Try
            ' The child's name must be followed by the next drawn string "(1)", the page number
            ' within that day; Finally sets the layout option back to 0.
            Assert.Matches("\(Kid" & T & ", Kim\) Tj[^(]*\(1\) Tj", Report("/Reports/SignInSheetReport/DisplayReport", "DivisionID=1&ProviderID={Prov}&AgencyOwnedCenter=0&StartDate=2/2/2026&StopDate=2/6/2026&SortBy=1&ReportFormat=1"))
        Finally
            Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '0' WHERE ""OptionName"" = 'SignInSheetFormat'")
        End Try
    End Sub

    <Fact>
    Public Sub ExportsHoldTheRows()
        ' Each page's own export form and button.
        Dim csv = CallForm(Site, Site.GetPage("/Reports/SSAMonthlyChildCareReport"), "SSAMonthlyChildCareReport/ExportReport", "DivisionID", "1",
                           "ScheduleEffectiveDateFrom", "2/1/2026", "ScheduleEffectiveDateTo", "2/28/2026", "UseMainAddress", "1", "isExcelExport", "1")
        ' The row the page's export form returns: family and child ids, names, address, flags and
        ' language, then the 2345.6700 amount and 3.
        Assert.Contains(Fill(",{Fam},{Kid},Fam{T},Pat,2 Oak St,True,English,,2345.6700,3,"), csv)
        Dim export = System.Text.RegularExpressions.Regex.Match(Site.GetPage("/Reports/SchoolDistrictReport"), "formaction=""([^""]+)"" value=""Export""").Groups(1).Value
        ' The school district page's Export button carries its own formaction. Its reply is an
        ' Excel workbook, opened in memory.
        Using book As New OfficeOpenXml.ExcelPackage(New MemoryStream(Site.FetchBytes(Site.Cookies, export, "ID=0")))
            ' Collects the text of every cell on the first worksheet, so the tagged names can be
            ' found in any position.
            Dim cells = book.Workbook.Worksheets(1).Cells.Select(Function(c) c.Text).ToList()
            Assert.Contains("School " & T, cells)
            Assert.Contains("District " & T, cells)
        End Using
    End Sub

    <Fact>
    Public Sub TheRostersExportButtonExportsTheChildren()
        Dim export = System.Text.RegularExpressions.Regex.Match(Site.GetPage("/Reports/RosterReport"), "formaction=""([^""]+)"" value=""Export""").Groups(1).Value
        AssertPdf(Encoding.UTF8.GetString(Site.FetchBytes(Site.Cookies, export, Fill("ReportFormat=1&DivisionID=1&ProviderID={Prov}&AgencyOwnedCenter=0&StartDate=2/1/2026&StopDate=2/28/2026&SortBy=1"))),
                  "Provider {T}|Kid{T}, Kim")
    End Sub

    <Fact>
    Public Sub TheSMSPageOpensTheExceptionsCriteria()
        ' The SMS page's criteria form is posted with the tagged phone number. The page that comes
        ' back must show the number and holds the exceptions form posted next.
        Dim exceptions = CallForm(Site, Site.GetPage("/Reports/SMSUtilityReport"), "/Criteria", "id", "1", "PhoneNumbers", "555" & Fam)
        Assert.Contains("555" & Fam, exceptions)
        ' The exceptions page's own form prints the same message row as the report case in the
        ' theory above.
        AssertPdf(CallForm(Site, exceptions, "DisplayExceptionReport", "StartDate", "2/1/2026", "StopDate", "2/28/2026", "StatusID", "1"), "M{T}|Pat Fam{T}|555{Fam}")
    End Sub

    <Fact>
    Public Sub TheSchoolsTracksFillTheTrackList()
        Dim school = Sql("SELECT ""SchoolID"" FROM ""tblSchool"" WHERE ""SchoolName"" = 'School " & T & "'")
        ' The next track id is max + 1, or 1 when the table is empty, because of coalesce. The
        ' track belongs to the tagged school.
        Sql("INSERT INTO ""tlkpSchoolTrack"" (""SchoolTrackID"", ""SchoolTrack"", ""SchoolID"", ""Inactive"") SELECT coalesce(max(""SchoolTrackID""), 0) + 1, 'Track " & T & "', " & school & ", false FROM ""tlkpSchoolTrack""")
        ' The data-fill URL of the element filled when SchoolID changes is the endpoint the page
        ' calls for its track list.
        Dim fill = System.Text.RegularExpressions.Regex.Match(Site.GetPage("/Reports/SSAMonthlyChildCareReport"), "data-fill=""([^""]+)""[^>]*data-on=""SchoolID""").Groups(1).Value
        ' The endpoint's JSON must hold the new track as a value, found by the `":"` that comes
        ' before it.
        Assert.Contains(""":""Track " & T & """", Site.GetPage(fill & "?SchoolId=" & school))
    End Sub

    <Fact>
    Public Sub TheStatusListFollowsTheFormatAndTheExportButtonExports()
        Dim page = Site.GetPage("/Reports/StatusNoteReport")
        ' Same data-fill lookup, this time for the list that follows the ReportFormat choice.
        Dim statuses = System.Text.RegularExpressions.Regex.Match(page, "data-fill=""([^""]+)""[^>]*data-on=""ReportFormat""").Groups(1).Value
        ' Category 2 lists the child statuses, so the child's tagged "Waiting" status appears as a
        ' key.
        Assert.Contains("""Waiting " & T & """:""", Site.GetPage(statuses & "?statusCategory=2"))
        ' The list holds the statuses of the format the page comes with (family) before any change.
        Assert.Matches("<select id=""StatusIDs"" [^>]*>.*<option value=""\d+"">Moving E</option>", page)
        ' The Export button's formaction is posted with the family criteria, and its reply must
        ' carry the family's status.
        Dim export = System.Text.RegularExpressions.Regex.Match(page, "formaction=""([^""]+)"" value=""Export""").Groups(1).Value
        AssertPdf(Encoding.UTF8.GetString(Site.FetchBytes(Site.Cookies, export, Fill("ReportFormat=1&RedFlag=2&DivisionID=1&FamilyID={Fam}&StartDate=2/1/2026&StopDate=2/28/2026"))), "Pat Fam{T}|Moving E")
    End Sub

    <Fact>
    Public Sub WaivedFeeExportHoldsTheRows()
        Site.GetPage("/Reports/WaivedFeeReport")
        Dim form = "DivisionID=1&ProgramGroupID=0&StartDate=1/1/2026&StopDate=12/31/2026"
        ' The export is posted straight to its action after the page visit above; the reply is a
        ' workbook.
        Using book As New OfficeOpenXml.ExcelPackage(New MemoryStream(Site.FetchBytes(Site.Cookies, "/Reports/WaivedFeeReport/ExportReport", form)))
            Dim cells = book.Workbook.Worksheets(1).Cells.Select(Function(c) c.Text).ToList()
            Assert.Contains("Fam" & T & ", Pat", cells)
            Assert.Contains("Kid" & T & ", Kim", cells)
        End Using
    End Sub

    <Fact>
    Public Sub MasterListComparesCareWithTheImport()
        ' The county's row has other dates than the schedule (which has no stop), and its second row matches no CARE child.
        ' Its form offers the export format that it reads, the first chosen as the page comes.
        Assert.Matches("action=""/Reports/Stage1InvoicingReport/DisplayMasterListReport""[^>]*>((?!</form>)[\s\S])*<select id=""isExcelExport"" name=""isExcelExport"">\s*<option value=""1"">", Site.GetPage("/Reports/Stage1InvoicingReport"))
        ' The master list action's CSV compares the schedule with the seeded import rows for
        ' February.
        Dim csv = Report("/Reports/Stage1InvoicingReport/DisplayMasterListReport", "DivisionID=1&StartDate=2/1/2026&StopDate=2/28/2026&isExcelExport=1")
        ' The child's row pairs the schedule's dates, 1/1/2026 to 6/30/2026, with the import's and
        ' marks that they differ.
        Assert.Contains(Fill(",C{T},P1{T},""Kid{T}, Kim"",1/1/2026,6/30/2026,Dates differ"), csv)
        Assert.Contains(Fill("""Solo{T}, Sue"",2/1/2026,2/28/2026,Not in CARE"), csv)
    End Sub

    <Fact>
    Public Sub SubsidizedProviderExportAndItsHeader()
        ' The division's header is opened from the report's page and saved with its form.
        Dim header = CallForm(Site, Site.GetPage("/Reports/SubsidizedProviderReport"), "ModifyHeader", "id", "1")
        ' Saving the header form returns the header page, which must show the tagged vendor number
        ' as its value.
        Assert.Contains("value=""V" & T & """", CallForm(Site, header, "SaveHeader", "VendorNumber", "V" & T))
        ' The export (which converts the division) refuses it empty.
        Assert.Matches("(?s)/Export""[^>]*>\s*<p><label for=""DivisionID"">DivisionID</label>\s*<input [^>]*data-required", Site.GetPage("/Reports/SubsidizedProviderReport"))
        Dim text = Report("/Reports/SubsidizedProviderReport/Export", "DivisionID=1&VoucherDateFrom=3/1/2026&VoucherDateTo=3/31/2026&DataSource=1&Export=1")
        ' The export is tab-separated and uppercase: the provider id, seven tabs, then the
        ' provider's name.
        Assert.Contains(Fill("{Prov}" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "PROVIDER {T}").ToUpper(), text)
        Assert.Contains(Fill(vbTab & "032026" & vbTab & "P{T}" & vbTab).ToUpper(), text)
    End Sub

    <Fact>
    Public Sub TheProviderTypesListFollowsTheLicensedChoice()
        Dim fill = System.Text.RegularExpressions.Regex.Match(Site.GetPage("/Reports/SubsidizedProviderReport"), "data-fill=""([^""]+)""[^>]*data-on=""ExcludeLicensedProvider""").Groups(1).Value
        ' With ExcludeLicensed=false the endpoint's JSON lists the seeded center type.
        Assert.Contains(""":""Center " & T & """", Site.GetPage(fill & "?ExcludeLicensed=false"))
        ' The page comes with licensed providers excluded, and the list with the types of that choice.
        Sql("INSERT INTO ""tlkpProviderType"" (""ProviderType"", ""ProviderTypeCode"", ""ProviderTypeExempt"") VALUES ('Home " & T & "', '02', false), ('Licensed " & T & "', '11', false)")
        Dim page = Site.GetPage("/Reports/SubsidizedProviderReport")
        Assert.Matches("<select id=""ProviderTypeIDs"" [^>]*>.*<option value=""\d+"">Home " & T & "</option>", page)
        ' The licensed type must be missing from the whole page, not only from the type list.
        Assert.DoesNotContain("Licensed " & T, page)
    End Sub

    <Fact>
    Public Sub RateTypeExceptionsListTheCheckedRateTypes()
        ' The schedule's line becomes hourly (rate type 1): listed with Hourly checked, not with Daily alone.
        Sql("UPDATE ""tblScheduleDetail"" SET ""RateTypeID"" = 1 WHERE ""ScheduleID"" = (SELECT ""ScheduleID"" FROM ""tblSchedule"" WHERE ""ChildID"" = " & Kid & ")")
        ' The trailing "&" lets each call add the rate type field it checks.
        Dim criteria = "DivisionID=1&EffectiveDate=3/1/2026&SortBy=1&"
        AssertPdf(Report("/Reports/RateTypeExceptionReport/DisplayReport", criteria & "Hourly=true"), "Provider {T}|Kim Kid{T}|Pat Fam{T}")
        ' With only Daily checked, the child's now-hourly line is not listed.
        Assert.DoesNotContain("Kid" & T, Report("/Reports/RateTypeExceptionReport/DisplayReport", criteria & "Daily=true"))
    End Sub

    <Fact>
    Public Sub RMRExceptionsAreTheRatesAboveTheMarketRate()
        ' The line's rate 50 is above the market rate 11.22 in force on 1 March; at 10 it is not.
        Dim lines = "SELECT count(*) FROM ""srptRMRException""(0, 0, '2026-03-01', 1) WHERE ""ChildID"" = " & Kid
        ' count(*) is bigint in PostgreSQL, so it comes back as a Long and is compared with a Long
        ' literal.
        Assert.Equal(1L, Sql(lines))
        Sql("UPDATE ""tblScheduleDetail"" SET ""FullTimeRate"" = 10 WHERE ""ScheduleID"" = (SELECT ""ScheduleID"" FROM ""tblSchedule"" WHERE ""ChildID"" = " & Kid & ")")
        ' Lowering the line's full-time rate to 10 puts it under 11.22, so no exception is left.
        Assert.Equal(0L, Sql(lines))
    End Sub

    <Fact>
    Public Sub RateExceedsRMROnTheFamilyCertificateNotesTheRateAboveTheMarketRate()
        ' The line's rate 50 is above the market rate 11.22: with RateExceedsRMR on, the certificate's notes say so.
        Const certificate = "/Reports/CertificateReport/PrintFamilyCertificate", criteria = "EffectiveDate=3/1/2026&DivisionID=1&FamilyID={Fam}&PrintAddress=1&SortBy=4&ReportFormat=1"
        Const memo = "(Rates are at or over the Market Rate Maximum.)"
        ' The check runs with RateExceedsRMR at 0, then at 1. The memo includes its parentheses,
        ' so it must appear as one drawn string.
        ChildProviderData.WithOption("RateExceedsRMR", "0", Sub() Assert.DoesNotContain(memo, Report(certificate, criteria)))
        ChildProviderData.WithOption("RateExceedsRMR", "1", Sub() Assert.Contains(memo, Report(certificate, criteria)))
    End Sub

    <Fact>
    Public Sub StatusNotesTakeTheRedFlagChoice()
        ' The family's status is red-flagged, the child's is not: 0 leaves red flags out, 1 keeps only them.
        Dim family = "SELECT count(*) FROM ""srptFamilyStatus""(NULL, {0}, '2026-02-01', '2026-02-28', 0, NULL, false, " & Fam & ")"
        Dim child = "SELECT count(*) FROM ""srptChildStatus""(NULL, {0}, '2026-02-01', '2026-02-28', 0, NULL, false, " & Kid & ")"
        ' {0} is the red flag choice passed to each status function, filled in by String.Format.
        Assert.Equal(0L, Sql(String.Format(family, 0)))
        Assert.Equal(1L, Sql(String.Format(family, 1)))
        Assert.Equal(1L, Sql(String.Format(child, 0)))
        Assert.Equal(0L, Sql(String.Format(child, 1)))
    End Sub

    <Fact>
    Public Sub RateBookAgingTakesTheDaysNotice()
        ' The child turns 4 on 1 March 2026, the top age of its rate: past it the schedule is listed whatever the notice.
        Dim aging = "SELECT count(*) FROM ""srptRateBookAging""(0, {0}) WHERE ""ChildID"" = " & Kid
        Assert.Equal(1L, Sql(String.Format(aging, 0)))
        ' The birth date moves to 20 days short of the fourth birthday, counted from the
        ' database's current date, so the test does not depend on the day it runs.
        Sql("UPDATE ""tblChild"" SET ""BirthDate"" = current_date - interval '4 years' + interval '20 days' WHERE ""ChildID"" = " & Kid)
        Assert.Equal(0L, Sql(String.Format(aging, 10)))
        ' With 10 days' notice the birthday is too far off and the schedule is not listed; with 30
        ' days it falls within the notice.
        Assert.Equal(1L, Sql(String.Format(aging, 30)))
    End Sub
End Class

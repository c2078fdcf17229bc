Imports System.IO
Imports System.Text
Imports CAREData

''' <summary>
''' Report jobs J213–J243 over HTTP on the started site: each test posts a report's criteria form and reads its own rows
''' (ReportsAData.sql and ReportsEData.sql under a unique tag) back from the file that comes back (the PDF stand-in writes
''' each text as "(text) Tj"); then the calculations that the report procedures carry.
''' </summary>
<Collection("Site")>
Public Class ReportsETests
    Private ReadOnly Site As SiteFixture
    Private ReadOnly T As String = "e" & New String(Guid.NewGuid().ToString("N").Substring(0, 7).Select(Function(c) ChrW(AscW("a"c) + Convert.ToInt32(c.ToString(), 16))).ToArray())
    Private ReadOnly Fam, Kid, Prov As Integer

    Public Sub New(site As SiteFixture)
        Me.Site = site
        For Each dataFile In {"ReportsAData.sql", "ReportsEData.sql"}
            Sql(File.ReadAllText(Path.Combine(site.Root, "tests", "CARE.Tests", dataFile)).Replace("__T__", T))
        Next
        Fam = Sql("SELECT ""FamilyID"" FROM ""tblFamily"" WHERE ""PrimaryLastName"" = 'Fam" & T & "'")
        Kid = Sql("SELECT ""ChildID"" FROM ""tblChild"" WHERE ""LastName"" = 'Kid" & T & "'")
        Prov = Sql("SELECT ""ProviderID"" FROM ""tblProvider"" WHERE ""ProviderName"" = 'Provider " & T & "'")
    End Sub

    ''' <summary>Runs SQL on the test database; the first column of the first row.</summary>
    Private Shared Function Sql(text As String) As Object
        Dim connection As String
        Using e As New CAREEntities()
            connection = CType(e.Connection, System.Data.Entity.Core.EntityClient.EntityConnection).StoreConnection.ConnectionString
        End Using
        Using cn As New Npgsql.NpgsqlConnection(connection), cmd As New Npgsql.NpgsqlCommand(text, cn)
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Opens the form, then posts it ("A=1&amp;B=2", with {T}, {Fam}, {Kid}, {Prov}, {Book}, {Obj} filled in); the file's text.</summary>
    Private Function Report(path As String, form As String) As String
        Site.GetPage(path.Substring(0, path.LastIndexOf("/"c)))
        Return Encoding.UTF8.GetString(Site.FetchBytes(Site.Cookies, path, Fill(form)))
    End Function

    Private Function Fill(s As String) As String
        If s.Contains("{Book}") Then s = s.Replace("{Book}", Sql("SELECT ""RateBookID"" FROM ""tblRateBook"" WHERE ""RateBookName"" = 'Book " & T & "'").ToString())
        If s.Contains("{Obj}") Then s = s.Replace("{Obj}", Sql("SELECT ""ObjectID"" FROM ""tlkpObject"" WHERE ""ObjectName"" = 'ObjA" & T & "'").ToString())
        Return s.Replace("{T}", T).Replace("{Fam}", Fam.ToString()).Replace("{Kid}", Kid.ToString()).Replace("{Prov}", Prov.ToString())
    End Function

    Private Sub AssertPdf(file As String, texts As String)
        Assert.Contains("%PDF", file)
        For Each s In Fill(texts).Split("|"c)
            Assert.Contains("(" & s & ")", file)
        Next
    End Sub

    <Theory>
    <InlineData("VoidedPaymentReport/DisplayReport", "DivisionID=1&DataSource=1&StartDate=4/1/2026&StopDate=4/30/2026", "7002|{Kid}|321.0900|4/2/2026")>
    <InlineData("WaivedFeeReport/DisplayReport", "DivisionID=1&ProgramGroupID=0&StartDate=1/1/2026&StopDate=12/31/2026", "Fam{T}, Pat|$2,345.67|Kid{T}, Kim|Program {T}")>
    <InlineData("RateBookReport/DisplayReport", "RateBookName_Criteria={Book}&StartDate=1/1/2026&StopDate=12/31/2026", "Book {T}|Toddler care {T}|876.5400|432.1000")>
    <InlineData("RegionalMarketRateReport/DisplayReport", "RMREffectiveDate=1/1/2026", "Center {T}|Toddler {T}|1111.2200")>
    <InlineData("SchoolDistrictReport/DisplayReport", "ID=0", "School {T}|District {T}")>
    <InlineData("SecurityObjectComparisonReport/DisplayReport", "ObjectID={Obj}&ComparisonObjectID={Obj}", "Object A {T}|Group {T}")>
    <InlineData("RestrictedRightsReport/DisplayReport", "SearchID=0&FamilyID={Fam}&ProviderID={Prov}", "Fam{T}, Pat|Provider {T}")>
    <InlineData("SMSUtilityReport/DisplayReport", "StartDate=2/1/2026&StopDate=2/28/2026", "M{T}|Pat Fam{T}|555{Fam}")>
    <InlineData("RateBookAgingReport/DisplayReport", "DivisionID=1&DaysNotice=30", "Kid{T}, Kim|Provider {T}|4.0000")>
    <InlineData("ProviderPaymentWaivedDelinquentFeeReport/DisplayReport", "DivisionID=1&FamilyID={Fam}&StartDate=1/1/2026&StopDate=12/31/2026&WaivedDelinquentFee=1", "Pat Fam{T}|Kim|$25.50")>
    <InlineData("TrustlineReport/DisplayReport", "ReportFormat=1&EffectiveDate=3/1/2026&DaysPastDue=10&ProviderInactive=0", "Provider {T} - {Prov}|Sam Spec{T}|1/10/2026")>
    <InlineData("TrustlineReport/DisplayReport", "ReportFormat=3&StartDate=2/1/2026&StopDate=2/28/2026&ProviderInactive=0", "Provider {T} - {Prov}|2/5/2026")>
    <InlineData("TrustlineReport/DisplayReport", "ReportFormat=4&StartDate=2/1/2026&StopDate=2/28/2026&ProviderInactive=0", "Provider {T} - {Prov}|2/6/2026")>
    <InlineData("TrustlineReport/DisplayReport", "ReportFormat=5&StartDate=2/1/2026&StopDate=2/28/2026&TrustlineResultID=0&ProviderInactive=0", "Provider {T} - {Prov}|Cleared {T}|2/7/2026")>
    <InlineData("VoucherExportFileSummaryReport/DisplayReport", "DivisionID=1&StartDate=3/1/2026&StopDate=3/31/2026", "Provider {T}|Kid{T}, Kim|1234.5600|3/7/2026")>
    <InlineData("YTDAccrualReport/DisplayReport", "DivisionID=1&ProgramID=0&Month=2&Year=2026", "Sam Spec{T}|Kid{T}, Kim|50.0000|3/5/2026|1234.5600")>
    Public Sub J213_J243_ReportsPrintTheirRows(path As String, form As String, texts As String)
        AssertPdf(Report("/Reports/" & path, form), texts)
    End Sub

    <Fact>
    Public Sub J213_J243_CriteriaFormsOpen()
        For Each form In {"VoidedPaymentReport", "WaivedFeeReport", "RateBookReport", "RegionalMarketRateReport", "SchoolDistrictReport",
                          "SecurityObjectComparisonReport", "RestrictedRightsReport", "SMSUtilityReport", "RateBookAgingReport",
                          "ProviderPaymentWaivedDelinquentFeeReport", "TrustlineReport", "VoucherExportFileSummaryReport", "YTDAccrualReport"}
            Assert.Contains("<input type=""submit""", Site.GetPage("/Reports/" & form))
        Next
    End Sub

    <Fact>
    Public Sub J214_J237_DateChecksComeBackAsMessages()
        Assert.Contains("Stop date must be on or after start date.", Report("/Reports/VoidedPaymentReport/DisplayReport", "DivisionID=1&DataSource=1&StartDate=4/30/2026&StopDate=4/1/2026"))
        Assert.Contains("You must enter a beginning effective date.", Report("/Reports/WaivedFeeReport/DisplayReport", "DivisionID=1&StopDate=4/1/2026"))
    End Sub

    <Fact>
    Public Sub RegionalMarketRateIsTheOneInForceOnTheDate()
        ' Rates of 1 July 2025 and 1 July 2026: on 1 January 2026 the first is in force, on 1 August 2026 the second.
        Dim rate = "SELECT ""Rate"" FROM ""slkpRegionalMarketRate""(""criEffectiveDate"" => '{0}') WHERE ""AgeBracket"" = 'Toddler " & T & "'"
        Assert.Equal(1111.22D, CDec(Sql(String.Format(rate, "2026-01-01"))))
        Assert.Equal(1333.44D, CDec(Sql(String.Format(rate, "2026-08-01"))))
    End Sub

    <Fact>
    Public Sub RateBookAgingTakesTheDaysNotice()
        ' The child turns 4 on 1 March 2026, the top age of its rate: past it the schedule is listed whatever the notice.
        Dim aging = "SELECT count(*) FROM ""srptRateBookAging""(0, {0}) WHERE ""ChildID"" = " & Kid
        Assert.Equal(1L, Sql(String.Format(aging, 0)))
        Sql("UPDATE ""tblChild"" SET ""BirthDate"" = current_date - interval '4 years' + interval '20 days' WHERE ""ChildID"" = " & Kid)
        Assert.Equal(0L, Sql(String.Format(aging, 10)))
        Assert.Equal(1L, Sql(String.Format(aging, 30)))
    End Sub
End Class

Imports System.IO
Imports System.Text
Imports CAREData

''' <summary>
''' Reports that rest on the section-report engine's order of events and its TextBox Text/Value: each posts its
''' criteria form over HTTP and reads its own rows (ReportsAData.sql, under a unique tag) back from the PDF.
''' </summary>
<Collection("Site")>
Public Class ReportEngineJobTests
    Private ReadOnly Site As SiteFixture
    Private ReadOnly T As String = "E" & Guid.NewGuid().ToString("N").Substring(0, 7)

    Public Sub New(site As SiteFixture)
        Me.Site = site
        Sql(File.ReadAllText(Path.Combine(site.Root, "tests", "CARE.Tests", "ReportsAData.sql")).Replace("__T__", T))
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

    ''' <summary>Posts a report's criteria form; the texts of the PDF that comes back.</summary>
    Private Function Report(path As String, ParamArray fields As String()) As String
        Site.Fetch(Site.Cookies, path.Substring(0, path.LastIndexOf("/"c)), Nothing)
        Dim file = Encoding.UTF8.GetString(Site.FetchBytes(Site.Cookies, path, SiteFixture.Form(fields)))
        Assert.StartsWith("%PDF", file)
        Return file
    End Function

    ' ReportStart reads the first record's UserName; DataInitialize adds the FamilyName that FetchData fills.
    <Fact>
    Public Sub CashReceiptRegisterByFamilyAndByProgram()
        Assert.Contains("(Pat Fam" & T & ") Tj", Report("/Reports/CashReceiptRegisterReport/DisplayReport", "DivisionID", "0", "Format", "0", "SortBy", "1"))
        Dim byProgram = Report("/Reports/CashReceiptRegisterReport/DisplayReport", "DivisionID", "0", "Format", "0", "SortBy", "2")
        Assert.Contains("(Program " & T & ") Tj", byProgram)
        Assert.Contains("(Pat Fam" & T & ") Tj", byProgram)
    End Sub

    ' The month labels are fields that ReportStart fills before DataInitialize adds them. The family is in a division of
    ' its own, so the Stage 3 payments are its own.
    <Fact>
    Public Sub CalWORKsCaseloadPrintsTheMonthLabelsAndPayments()
        Dim div = Sql("INSERT INTO ""tlkpDivision"" (""DivisionCode"", ""Division"", ""ReferenceNumberRequired"", ""Inactive"") VALUES ('D', 'Div " & T & "', false, false) RETURNING ""DivisionID""")
        Sql("UPDATE ""tblFamily"" SET ""DivisionID"" = " & div & " WHERE ""PrimaryLastName"" = 'Fam" & T & "'")
        Dim file = Report("/Reports/CalWORKsCaseloadReport/DisplayReport", "DivisionID", div.ToString(), "Year", "2026", "Month", "2")
        For Each label In {"February", "Feb 26", "Jan 28", "Sept", "1234.5600"}
            Assert.Contains("(" & label & ") Tj", file)
        Next
    End Sub

    ' The worksheet counts its children in hidden text boxes whose designer text is not their value.
    <Fact>
    Public Sub AnnualImmunizationWorksheetTotalsItsChildOnOnePage()
        Dim prov = Sql("SELECT ""ProviderID"" FROM ""tblProvider"" WHERE ""ProviderName"" = 'Provider " & T & "'").ToString()
        Dim file = Report("/Reports/AnnualImmunizationReport/DisplayReport", "DivisionID", "0", "ProviderID", prov, "StartDate", "01/01/2026",
                          "StopDate", "12/31/2026", "ReportFormat", "2")
        Assert.Contains("(Kid" & T & " Kim) Tj", file)
        ' The provider's one child counted on the total line.
        Assert.Matches("\(TOTAL\) Tj ET\n(?:[^\n]*\n)?[^\n]*\(1\) Tj", file)
        ' Its shapes and a text box's empty end lie past the paper, its texts within it: no following page.
        Assert.Contains("/Count 1 >>", file)
    End Sub

    ' CW115's dot-leader labels run past their boxes, which lie within the paper: one page.
    <Fact>
    Public Sub CW115_SummaryPrintsOnItsPage()
        Assert.Contains("/Count 1 >>", Report("/Reports/CW115Report/DisplayReport", "DivisionID", "1", "StartDate", "02/01/2026", "StopDate", "02/28/2026",
                                              "DataSource", "1", "ReportVersion", "3", "InitialRevised", "1"))
    End Sub
End Class

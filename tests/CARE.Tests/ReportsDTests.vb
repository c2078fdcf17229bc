' Drives the site's report actions end to end, against the live database and the started site. The
' constructor runs two SQL scripts with every "__T__" swapped for a per-instance tag. It then
' looks up the provider, program, child and family those scripts created, so each test can name
' its own rows. Report opens a criteria page, posts a criteria string with placeholders filled
' from those four ids and the tag, and returns the response decoded as UTF-8. AssertPdf then
' checks the PDF header and that each expected text appears in parentheses. Tests that change
' shared option rows write the old value back in a Finally block.
Imports System.IO
Imports System.Text
Imports CAREData

''' <summary>
''' Reports over HTTP on the started site: each test posts a report's criteria form and reads its own
''' rows back from the file (the PDF stand-in writes each text as "(text) Tj"). The rows are ReportsAData.sql's world
''' with ReportsDData.sql's additions, under a unique tag; then the calculations the report procedures carry.
''' </summary>
<Collection("Site")>
Public Class ReportsDTests
    ''' <summary>
    ''' Shared by the "Site" collection. It supplies the root folder, the cookie jar and the
    ''' GetPage, FetchBytes and Post calls that every test goes through.
    ''' </summary>
    Private ReadOnly Site As SiteFixture
    ''' <summary>
    ''' "N" formats the GUID as 32 hex digits without dashes, and taking seven gives an
    ''' eight-character tag: "D" plus seven hex digits. Every name the scripts create carries it,
    ''' which keeps this instance's rows apart from rows left by other runs and other tests.
    ''' </summary>
    Private ReadOnly T As String = "D" & Guid.NewGuid().ToString("N").Substring(0, 7)
    ''' <summary>
    ''' Filled once in the constructor from the rows the scripts inserted. Report substitutes them
    ''' for {P}, {G}, {K} and {F}.
    ''' </summary>
    Private ReadOnly Prov, Prog, Kid, Fam As Integer

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test runs the two scripts again under a
    ''' fresh tag and works on its own copy of the rows.
    ''' </summary>
    Public Sub New(site As SiteFixture)
        Me.Site = site
        ' The order matters: ReportsDData.sql adds to what ReportsAData.sql creates, so it runs
        ' second.
        For Each f In {"ReportsAData.sql", "ReportsDData.sql"}
            ' The scripts are read from the source tree under the site's root, and the tag
            ' replaces every "__T__" before the text reaches the database.
            Sql(File.ReadAllText(Path.Combine(site.Root, "tests", "CARE.Tests", f)).Replace("__T__", T))
        Next
        ' Each lookup matches a name built from the tag exactly, so it finds only the row this
        ' instance's scripts made. The Object that Sql returns is converted to Integer on
        ' assignment.
        Prov = Sql("SELECT ""ProviderID"" FROM ""tblProvider"" WHERE ""ProviderName"" = 'Provider " & T & "'")
        Prog = Sql("SELECT ""ProgramID"" FROM ""tblProgram"" WHERE ""ProgramName"" = 'Program " & T & "'")
        Kid = Sql("SELECT ""ChildID"" FROM ""tblChild"" WHERE ""LastName"" = 'Kid" & T & "'")
        Fam = Sql("SELECT ""FamilyID"" FROM ""tblFamily"" WHERE ""PrimaryLastName"" = 'Fam" & T & "'")
    End Sub

    ''' <summary>Runs SQL on the test database; the first column of the first row.</summary>
    Private Shared Function Sql(text As String) As Object
        ' The connection string is taken from the Entity Framework context's store connection, so
        ' raw SQL reaches the same database the data layer uses. The context is disposed as soon
        ' as the string has been read.
        Dim connection As String
        Using e As New CAREEntities()
            connection = CType(e.Connection, System.Data.Entity.Core.EntityClient.EntityConnection).StoreConnection.ConnectionString
        End Using
        ' A new Npgsql connection and command are opened for each call and disposed on return. The
        ' text may hold several statements or a DO block, and ExecuteScalar hands back only the
        ' first column of the first row, or Nothing when no row comes back.
        Using cn As New Npgsql.NpgsqlConnection(connection), cmd As New Npgsql.NpgsqlCommand(text, cn)
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Opens the report's form, posts the criteria ("a=b&amp;c=d", {P} the provider, {G} the program, {K} the child, {F} the family, {T} the tag); the file's text.</summary>
    Private Function Report(path As String, criteria As String) As String
        ' The form page is requested before the post. Its path is the action's path up to the last
        ' slash, so "/Reports/InitialSheetReport/DisplayReport" first opens
        ' "/Reports/InitialSheetReport".
        Site.GetPage(path.Substring(0, path.LastIndexOf("/"c)))
        ' Placeholders are plain text replacements, so a criteria string may use any of them, any
        ' number of times, or none at all.
        Dim body = criteria.Replace("{P}", Prov.ToString()).Replace("{G}", Prog.ToString()).Replace("{K}", Kid.ToString()).Replace("{F}", Fam.ToString()).Replace("{T}", T)
        ' The post carries the fixture's shared cookies. The bytes are decoded as UTF-8 so that
        ' PDF content, HTML and JSON answers can all be searched as text.
        Return Encoding.UTF8.GetString(Site.FetchBytes(Site.Cookies, path, body))
    End Function

    ''' <summary>
    ''' Checks the "%PDF" header first, so an HTML error page fails plainly. Then each "|"-separated
    ''' text, with {T} replaced, must appear as a whole parenthesised string. An expected text
    ''' therefore cannot contain "|", and "Kid{T}, Kim" and "Kid{T},Kim" are different checks.
    ''' </summary>
    Private Sub AssertPdf(file As String, texts As String)
        Assert.Contains("%PDF", file)
        For Each s In texts.Replace("{T}", T).Split("|"c)
            Assert.Contains("(" & s & ")", file)
        Next
    End Sub

    ''' <summary>
    ''' Each row gives the action, the posted criteria and the texts the PDF must hold. The criteria
    ''' name this instance's provider, program, child or family, so a row passes only on the rows
    ''' its own scripts inserted.
    ''' </summary>
    <Theory>
    <InlineData("/Reports/InitialSheetReport/DisplayReport", "DivisionID=0&ProviderID={P}&AgencyOwnedCenter=2&StartDate=02/02/2026&StopDate=02/13/2026", "Kid{T}, Kim|Pat Fam{T}|Room {T}|Provider {T}")>
    <InlineData("/Reports/LIC9040Report/DisplayReport", "DivisionID=0&ProviderID={P}&AgencyOwnedCenter=2&StartDate=02/02/2026&StopDate=02/13/2026", "LIC{T}|Kid{T},Kim|Dr {T}")>
    <InlineData("/Reports/PersonalRightsReport/DisplayReport", "DivisionID=0&ProviderID={P}&AgencyOwnedCenter=2&StartDate=02/02/2026&StopDate=02/13/2026", "Provider {T}|1 Main St, Town{T}, CA 95000|Kim Kid{T}")>
    <InlineData("/Reports/ProviderListingByProgramReport/DisplayReport", "DivisionID=0&ProgramID={G}&StartDate=03/01/2026&StopDate=04/30/2026", "Provider {T}|Kid{T}, Kim|Fam{T}, Pat")>
    <InlineData("/Reports/ProviderLogNotesReport/DisplayReport", "ProviderID={P}&StartDate=02/01/2026&StopDate=02/28/2026", "Note {T}|Call {T}|System Administrator")>
    <InlineData("/Reports/PaymentExportLogReport/DisplayReport", "DivisionID=0&StartDate=03/01/2026&StopDate=03/31/2026&DataSource=1", "7001|1234.5600|3/10/2026")>
    <InlineData("/Reports/PaymentsIntoGEARSReport/DisplayReport", "DivisionID=0&StartDate=04/01/2026&StopDate=04/30/2026&BatchNumberFrom=2&BatchNumberTo=2", "CASE{T}|CID{T}|G{T}|550.0000")>
    <InlineData("/Reports/ProviderPaymentAlertRMRReport/DisplayReport", "ProviderID={P}&StartDate=01/01/2026&StopDate=12/31/2026", "Over RMR {T}|2/1/2026|2/28/2026|System Administrator")>
    <InlineData("/Reports/ProviderCountReport/DisplayReport", "ProviderID={P}&GroupBy=2&EffectiveStartDate=01/01/2026&EffectiveStopDate=12/31/2026", "Town{T}|Provider {T}|95000|1")>
    <InlineData("/Reports/ProviderDirectDepositReport/DisplayReport", "ProviderID={P}&EFTNotificationNo=EFT{T}", "V1|V2|$100.25|$200.50|***300.75***|Payee {T}")>
    <InlineData("/Reports/ImmunizationRecordReport/DisplayReport", "DivisionID=0&ChildID={K}&EffectiveDate=03/01/2026", "Kid{T},Kim|Fam{T},Pat|5/1/2022 12:00:00|7/1/2022 12:00:00")>
    <InlineData("/Reports/ImmunizationRecordReport/DisplayReport_CenterBased", "ProviderID={P}&StartDate=03/01/2026&StopDate=03/31/2026", "Kid{T}, Kim|3/1/2022|4|2")>
    <InlineData("/Reports/NonSubsidizedEnrollmentReport/DisplayReport", "FamilyID={F}&EffectiveDate=03/01/2026", "Pat Fam{T}|Kim Kid{T}|Provider {T}|50.0000|Care {T}")>
    <InlineData("/Reports/MealChecklistReport/DisplayReport", "DivisionID=0&ProviderID={P}&Year=2026&Month=2&MealType=Lunch", "Kid{T}|Free {T}|X|A|27")>
    <InlineData("/Reports/MealCountReport/DisplayReport", "DivisionID=0&ProviderID={P}&AgencyOwnedCenter=2&StartDate=02/02/2026&StopDate=02/13/2026", "Kid{T}, Kim|Enrolled|Room {T}|February 2,2026 - February 6,2026|February 9,2026 - February 13,2026")>
    <InlineData("/Reports/NineDataElementsReport/DisplayReport", "FamilyID={F}&EffectiveDate=03/02/2026", "Pat Fam{T}|Kim Kid{T}|8.0000|[X]  Working|2400.0000|Acme {T}|9:00:00 AM|5:00:00 PM|Provider {T}|50.0000")>
    <InlineData("/Reports/MELRATIA9600Report/DisplayReport", "FamilyID={F}&EffectiveDate=03/02/2026&ApplicationType=1&PrintAddress=1", "CASE{T}|Pat Fam{T}|$2,400.00|Acme {T}|8.0000|Provider {T}")>
    <InlineData("/Reports/MELRATIA9600Report/DisplayReport_EssentialWorker", "FamilyID={F}&EffectiveDate=03/02/2026&ApplicationType=1&PrintAddress=1", "Pat Fam{T}|Acme {T}|8.0000|Provider {T}")>
    Public Sub ReportsPrintTheirRows(path As String, criteria As String, texts As String)
        ' Opens the form, posts and checks in one step. A row fails if the answer is not a PDF or
        ' if any one of its texts is missing.
        AssertPdf(Report(path, criteria), texts)
    End Sub

    <Fact>
    Public Sub The9600PrintsTheEmployersNotesWhenShowEmploymentNotesIsOn()
        ' The notes are written before either report runs, so the two runs below differ only in
        ' the option's value.
        Sql("UPDATE ""tblFamilyEmployment"" SET ""Notes"" = 'Night shift " & T & "' WHERE ""FamilyID"" = " & Fam)
        Const criteria = "FamilyID={F}&EffectiveDate=03/02/2026&ApplicationType=1&PrintAddress=1"
        ' ChildProviderData.WithOption is handed an option name, a value and the assertion to run.
        ' With "0" the note's text must be absent; with "1" it must print beside the employer's
        ' name.
        ChildProviderData.WithOption("ShowEmploymentNotes", "0", Sub() Assert.DoesNotContain("(Night shift " & T & ")", Report("/Reports/MELRATIA9600Report/DisplayReport", criteria)))
        ChildProviderData.WithOption("ShowEmploymentNotes", "1", Sub() AssertPdf(Report("/Reports/MELRATIA9600Report/DisplayReport", criteria), "Acme {T}|Night shift {T}"))
    End Sub

    <Fact>
    Public Sub CheckDateRangeIsTheCriteriasCheckDates()
        ' Paid 5 April for March's service: the heading gives the dates asked for.
        AssertPdf(Report("/Reports/PaymentsIntoGEARSReport/DisplayReport", "DivisionID=0&StartDate=04/05/2026&StopDate=04/06/2026&BatchNumberFrom=2&BatchNumberTo=2"),
                  "CASE{T}|4/5/2026 - 4/6/2026")
    End Sub

    ''' <summary>
    ''' The DO block copies this instance's family, child and ledger rows with
    ''' jsonb_populate_record, which keeps the old row and overwrites only the keys given. New ids
    ''' are the current maximum plus one. Ledger ids are the maximum plus row_number(), so with a
    ''' maximum of 500, two copied rows get 501 and 502.
    ''' </summary>
    <Fact>
    Public Sub TwoFamiliesInTwoBatchesPrintEachBatchOnce()
        ' A second family (case CASE{T}b) paid in the same batches 1 and 2: each batch prints once, with both families.
        Sql("DO $$ DECLARE f2 int := (SELECT max(""FamilyID"") + 1 FROM ""tblFamily""); k2 int := (SELECT max(""ChildID"") + 1 FROM ""tblChild""); BEGIN " &
            "INSERT INTO ""tblFamily"" SELECT (jsonb_populate_record(x, jsonb_build_object('FamilyID', f2, 'CaseNumber', 'CASE" & T & "b'))).* FROM ""tblFamily"" x WHERE ""FamilyID"" = " & Fam & "; " &
            "INSERT INTO ""tblChild"" SELECT (jsonb_populate_record(x, jsonb_build_object('ChildID', k2, 'FamilyID', f2))).* FROM ""tblChild"" x WHERE ""ChildID"" = " & Kid & "; " &
            "INSERT INTO ""tblAPLedger"" SELECT (jsonb_populate_record(x, jsonb_build_object('LedgerID', (SELECT max(""LedgerID"") FROM ""tblAPLedger"") + row_number() OVER (), " &
            "'ChildID', k2, 'FamilyID', f2))).* FROM ""tblAPLedger"" x WHERE ""ChildID"" = " & Kid & "; END $$")
        ' The window spans two months and both batch numbers, so a batch heading repeated for each
        ' family would show up as a second match below.
        Dim texts = ReportsATests.Texts(Report("/Reports/PaymentsIntoGEARSReport/DisplayReport", "DivisionID=0&StartDate=03/01/2026&StopDate=04/30/2026&BatchNumberFrom=1&BatchNumberTo=2"))
        ' The copied family's case number proves its payments made it into the report.
        Assert.Contains("CASE" & T & "b", texts)
        ' The trailing space in "Batch #: 1 " keeps the pattern from also matching a longer number
        ' such as 12. Assert.Single fails on no match as well as on two.
        Assert.Single(System.Text.RegularExpressions.Regex.Matches(texts, "Batch #: 1 "))
        Assert.Single(System.Text.RegularExpressions.Regex.Matches(texts, "Batch #: 2 "))
    End Sub

    <Fact>
    Public Sub InitialSheetChecksItsDates()
        ' Without a start date the answer is the validation message rather than a PDF, so the body
        ' is searched directly instead of through AssertPdf.
        Assert.Contains("You must enter a start date.", Report("/Reports/InitialSheetReport/DisplayReport", "DivisionID=0&StopDate=02/13/2026"))
        ' A start after the stop brings the second message.
        Assert.Contains("Stop date must be on or after start date.", Report("/Reports/InitialSheetReport/DisplayReport", "DivisionID=0&StartDate=02/13/2026&StopDate=02/02/2026"))
    End Sub

    <Fact>
    Public Sub MonthlyAttendanceBillingTotals()
        ' Two days in February (8 and 5 hours): the month's days and hours.
        AssertPdf(Report("/Reports/MonthlyAttendanceBillingReport/DisplayReport", "DivisionID=0&ProviderID={P}&AgencyOwnedCenter=2&Year=2026&Month=2&View=1"),
                  "Kid{T}, Kim|08:00 AM|01:00 PM|2|13.0000")
        ' The Day view as the page sends it, Year and Month empty.
        AssertPdf(Report("/Reports/MonthlyAttendanceBillingReport/DisplayReport", "DivisionID=0&ProviderID={P}&AgencyOwnedCenter=2&Year=&Month=&View=2&AttendanceDate=02/03/2026"),
                  "Kid{T}, Kim|1|5.0000")
    End Sub
    ''' <summary>
    ''' The submit function and the update run in one Sql call, and ExecuteScalar's value is
    ''' ignored. Both changes are made before either report is fetched.
    ''' </summary>
    <Fact>
    Public Sub SubmittedAttendancePrints()
        ' February's attendance submitted (moved to the history, as the attendance screen's submit moves it), and the
        ' family's food program eligibility waived (no band matches): the same days print, the status empty.
        Sql("SELECT ""sfrmAttendanceEntry_SubmitAttendance""(" & Kid & ", " & Prov & ", '2026-02-01', '2026-02-28'); " &
            "UPDATE ""tblFamilyIncomeFeeHistory"" SET ""WaiveFoodProgramEligibility"" = true WHERE ""FamilyID"" = " & Fam)
        ' These are the same texts MonthlyAttendanceBillingTotals expects before submission. The
        ' report must therefore read the submitted history just as it reads current attendance.
        AssertPdf(Report("/Reports/MonthlyAttendanceBillingReport/DisplayReport", "DivisionID=0&ProviderID={P}&AgencyOwnedCenter=2&Year=2026&Month=2&View=1"),
                  "Kid{T}, Kim|08:00 AM|01:00 PM|2|13.0000")
        ' The checklist still prints its attended and absent marks once eligibility is waived.
        AssertPdf(Report("/Reports/MealChecklistReport/DisplayReport", "DivisionID=0&ProviderID={P}&Year=2026&Month=2&MealType=Lunch"), "Kid{T}|X|A")
    End Sub

    ''' <summary>
    ''' The match needs the marks in exactly that order and spacing: surname with tag, the five
    ''' marks, then the first name.
    ''' </summary>
    <Fact>
    Public Sub AbsentOnlyOnTheSchedulesDays()
        ' Scheduled Mondays only: attended 2 and 3 February, A on the other Mondays (9, 16, 23), the other weekdays empty.
        Assert.Contains("Kid" & T & " X X A A A Kim", ReportsATests.Texts(Report("/Reports/MealChecklistReport/DisplayReport", "DivisionID=0&ProviderID={P}&Year=2026&Month=2&MealType=Lunch")))
    End Sub

    ''' <summary>
    ''' April's listing must carry the month, the $50.00 rate and the child.
    ''' </summary>
    <Fact>
    Public Sub OutstandingInvoices_OnlyUnpaidMonths()
        ' March is paid (voucher 7002), April is not: April's full-time rate is outstanding.
        AssertPdf(Report("/Reports/OutstandingInvoicesReport/DisplayReport", "DivisionID=0&ProviderID={P}&Year=2026&Month=4"), "04/2026|$50.00|Kid{T}, Kim")
        ' March must not print as a month string of its own, since voucher 7002 pays it.
        Assert.DoesNotContain("(03/2026)", Report("/Reports/OutstandingInvoicesReport/DisplayReport", "DivisionID=0&ProviderID={P}&Year=2026&Month=3"))
    End Sub

    <Fact>
    Public Sub TheExportButtonExportsTheUnpaidMonth()
        ' The Export button's formaction is read from the criteria page, so the test posts to
        ' whatever URL the page offers.
        Dim export = System.Text.RegularExpressions.Regex.Match(Site.GetPage("/Reports/OutstandingInvoicesReport"), "formaction=""([^""]+)"" value=""Export""").Groups(1).Value
        ' Prov is written into the body directly, because this post bypasses Report's placeholder
        ' replacement. The workbook is read from memory through OfficeOpenXml.
        Using book As New OfficeOpenXml.ExcelPackage(New MemoryStream(Site.FetchBytes(Site.Cookies, export, "DivisionID=0&ProviderID=" & Prov & "&Year=2026&Month=4")))
            ' Passes when any cell of the worksheet at index 1 contains the child's surname with
            ' the tag.
            Assert.Contains(book.Workbook.Worksheets(1).Cells, Function(c) c.Text.Contains("Kid" & T))
        End Using
    End Sub

    <Fact>
    Public Sub PaymentSummaryPrintsEachMonth()
        ' 1784.5600 is the two vouchers' 1234.56 and 550 added together. February prints although
        ' the window begins in March.
        AssertPdf(Report("/Reports/PaymentSummaryReport/DisplayReport", "DivisionID=0&StartDate=03/01/2026&StopDate=04/30/2026&DataSource=1&ProgramID={G}"),
                  "Fam{T}, Pat|111-22-3333|February 2026|March 2026|1784.5600")
    End Sub

    <Fact>
    Public Sub PaymentValidation_ExcessPercentage()
        ' Voucher 7002 pays 550 for 5 units at 100: 10% over; 7001 pays exactly its rate × units.
        Dim file = Report("/Reports/PaymentValidationReport/DisplayReport", "DivisionID=0&ExcessPercentage=5&ProgramID={G}")
        ' At a 5 percent threshold voucher 7002 is listed: it pays 550 against 5 × 100 = 500,
        ' which is 50 over, or 10.00 percent.
        AssertPdf(file, "7002|550.0000|500.00|10.00")
        ' 7001 pays exactly rate × units, 0 percent over, so no positive threshold lists it.
        Assert.DoesNotContain("(7001)", file)
        ' At 20 percent the same 10 percent excess falls short, and 7002 drops out.
        Assert.DoesNotContain("(7002)", Report("/Reports/PaymentValidationReport/DisplayReport", "DivisionID=0&ExcessPercentage=20&ProgramID={G}"))
    End Sub

    <Fact>
    Public Sub BudgetProjection_ProjectedFromTheScheduleBesideThePayments()
        ' Mondays at 50 a day: January to June 2026 projected (4, 4, 5, 4, 4, 5 Mondays); paid 1234.56 for February and 550 for
        ' March, 300 queued for March: revised, the payments and queue and the projection of the other months.
        Dim criteria = "StartDate=07/01/2025&StopDate=06/30/2026&DivisionID=0&FamilyID=0&ChildID=0&ProgramID={G}&ProgramGroupID=0&ScheduleID=0" &
                       "&ProviderID={P}&SpecialistID=0"
        ' The page calls the process in place (its answer is JSON).
        Assert.Contains("<form data-call method=""post"" action=""/Reports/ProjectionReport/ProcessProjection""", Site.GetPage("/Reports/ProjectionReport"))
        ' The process is posted first and its JSON must report success 0. The status call follows,
        ' and only then are the report and the export fetched.
        Assert.Contains("""success"":0", Report("/Reports/ProjectionReport/ProcessProjection", criteria))
        Assert.Contains("""currentRecord""", Site.GetPage("/Reports/ProjectionReport/ProjectionStatus_CheckStatus"))
        ' 1300.0000 is the 26 Mondays (4 + 4 + 5 + 4 + 4 + 5) at 50 each. 250.0000 is a
        ' five-Monday month at 50, and 1784.5600 is 1234.56 + 550.
        AssertPdf(Report("/Reports/ProjectionReport/DisplayReport", criteria), "Program {T}|Kid{T}, Kim|1234.5600|250.0000|1300.0000|1784.5600")
        ' The row ends in the revised total. It adds 1234.56 + 550 paid, 300 queued, and 850 for
        ' the unpaid months January, April, May and June (4 + 4 + 4 + 5 = 17 Mondays at 50). That
        ' gives 2934.56.
        Assert.Contains(",1300.0000,0,0,0,0,0,0,0,0,300.0000,0,0,0,2934.5600,1", Report("/Reports/ProjectionReport/ExportReport", criteria & "&isExcelExport=1"))
    End Sub

    <Fact>
    Public Sub ProjectionSummary_ActualAndRemaining()
        ' Paid 1234.56 + 550 since July, 300 queued; April to June remain at the schedule's full-time rate of 50 a month.
        AssertPdf(Report("/Reports/ProjectionSummaryReport/DisplayReport", "DivisionID=0&ProgramID={G}&Year=2026&Month=3"), "1784.5600|300.0000|150.0000")
    End Sub

    <Fact>
    Public Sub ProviderPaymentRequests_SheetsPrintedBeforeCountOnlyWhenAsked()
        ' February has an attendance sheet already: only March is requested, unless previously printed ones are included.
        Dim criteria = "DivisionID=0&ProviderID={P}&StartMonth=2&StartYear=2026&StopMonth=3&StopYear=2026"
        ' By default only March prints, so February, which already has a sheet, is left out of
        ' this PDF.
        AssertPdf(Report("/Reports/ProviderPaymentRequestReport/DisplayReport", criteria), "Kim Kid{T}|Pat Fam{T}|March 2026|50.0000|CASE{T}")
        ' Both the requests page and its count-by-provider page must post to the same Count action
        ' in place.
        For Each page In {"", "/CountByProvider"}
            Assert.Contains("<form data-call method=""post"" action=""/Reports/ProviderPaymentRequestReport/Count""", Site.GetPage("/Reports/ProviderPaymentRequestReport" & page))
        Next
        ' The count is 1 without previously printed sheets and 2 with them: February's existing
        ' sheet plus March.
        Assert.Contains("""count"":1", Report("/Reports/ProviderPaymentRequestReport/Count", criteria))
        Assert.Contains("""count"":2", Report("/Reports/ProviderPaymentRequestReport/Count", criteria & "&IncludePreviouslyPrinted=true"))
        ' For the same criteria, the count-by-provider report prints the provider with its count
        ' of 1.
        AssertPdf(Report("/Reports/ProviderPaymentRequestReport/PrintCountByProviderReport", criteria), "Provider {T}|1")
    End Sub

    <Fact>
    Public Sub TheRequestsPageOpensTheCountByProviderPage()
        ' The CountByProvider link is taken from the requests page's own href, so the test fails
        ' if the page stops linking it.
        Dim link = System.Text.RegularExpressions.Regex.Match(Site.GetPage("/Reports/ProviderPaymentRequestReport"), "href=""([^""]+/CountByProvider)""").Groups(1).Value
        ' CallForm is given the site, the linked page's HTML, the action to post and field name
        ' and value pairs. No placeholders are replaced on this path, so the ids go in as text.
        AssertPdf(CallForm(Site, Site.GetPage(link), "PrintCountByProviderReport", "ProviderID", Prov.ToString(), "StartMonth", "2", "StartYear", "2026",
                           "StopMonth", "3", "StopYear", "2026"), "Provider {T}|1")
    End Sub

    <Fact>
    Public Sub TheRecordsPageOpensTheCenterBasedReport()
        ' The center-based criteria page is reached the same way, through the records page's own
        ' link.
        Dim link = System.Text.RegularExpressions.Regex.Match(Site.GetPage("/Reports/ImmunizationRecordReport"), "href=""([^""]+/CenterBasedCriteria)""").Groups(1).Value
        ' The response only needs to contain the child's surname with the tag somewhere.
        Assert.Contains("Kid" & T, CallForm(Site, Site.GetPage(link), "DisplayReport_CenterBased", "ProviderID", Prov.ToString(), "StartDate", "03/01/2026", "StopDate", "03/31/2026"))
    End Sub

    <Fact>
    Public Sub IndependentContractors_TotalAgainstMinimum()
        ' Paid 1234.56 + 550 in 2026: listed over a minimum of 1700, not over 2000; the export prints the same in capitals.
        Dim criteria = "DivisionID=0&StartDate=01/01/2026&StopDate=12/31/2026&ReportDate=12/31/2026&MinimumPaymentAmount="
        ' The 1784.56 paid over the year is above the 1700 minimum, so the payee prints with its
        ' tax id and the report date.
        AssertPdf(Report("/Reports/IndependentContractorReport/DisplayReport", criteria & "1700"), "Provider {T}|Payee {T}|99-{T}|1784.5600|12/31/2026")
        ' The export upper-cases its text fields, and T holds lowercase hex digits, so the
        ' expected line upper-cases the tag as well.
        Assert.Contains("99-" & T.ToUpper() & ",PAYEE " & T.ToUpper() & ",1 MAIN ST,TOWN" & T.ToUpper() & ",CA,95000,20260201,1784.5600,N",
                        Report("/Reports/IndependentContractorReport/Export", criteria & "1700"))
        ' At 2000 the same total is under the minimum, and the payee is not listed.
        Assert.DoesNotContain("Payee " & T, Report("/Reports/IndependentContractorReport/DisplayReport", criteria & "2000"))
    End Sub

    <Fact>
    Public Sub PendingCases_DaysPendingAndStatusFilter()
        ' Received 2026-01-05, completed 2026-01-25: 20 days; not listed among the applications still pending.
        Dim criteria = "DivisionID=0&StatusCode=PD{T}&StartDate=01/01/2026&StopDate=01/31/2026"
        ' The completed application prints with its status and its days pending.
        AssertPdf(Report("/Reports/PendingCasesReport/DisplayReport", criteria), "Fam{T}, Pat|CASE{T}|Program {T}|Completed|20")
        ' ApplicationStatus=1 narrows the list, and the completed case is no longer in it.
        Assert.DoesNotContain("CASE" & T, Report("/Reports/PendingCasesReport/DisplayReport", criteria & "&ApplicationStatus=1"))
    End Sub

    <Fact>
    Public Sub IncomeCalculationSheet_FromTheFormAndFromTheFamily()
        ' The family's highest IncomeFeeID is taken, the newest income record by id that the
        ' scripts made.
        Dim income = Sql("SELECT max(""IncomeFeeID"") FROM ""tblFamilyIncomeFeeHistory"" WHERE ""FamilyID"" = " & Fam).ToString()
        ' $2,400.00 is the two pay lines, $1,500.00 and $900.00, added together.
        Dim texts = "Pat Fam{T}|Wages {T}|Description: Pay 1 {T}|Amount: $1,500.00|Amount: $900.00|$2,400.00"
        AssertPdf(Report("/Reports/IncomeCalculationSheetReport/DisplayReport", "IncomeFeeID=" & income), texts)
        ' DisplayReport2 takes the id in the query string with no body, and must print the same
        ' texts as the posted form.
        AssertPdf(Encoding.UTF8.GetString(Site.FetchBytes(Site.Cookies, "/Reports/IncomeCalculationSheetReport/DisplayReport2?incomeFeeID=" & income, Nothing)), texts)
    End Sub

    ''' <summary>The sheet shows the fee of the family's fee type (1 full time, 2 part time) under the family fee panel (income assessment 1) and under both panels (0).</summary>
    <Theory>
    <InlineData(1, 1, "Full Time Fee:", "Part Time Fee:")>
    <InlineData(2, 0, "Part Time Fee:", "Full Time Fee:")>
    Public Sub IncomeCalculationSheetShowsTheFeeOfTheFeeType(feeType As Integer, assessment As Integer, shown As String, hidden As String)
        ' The newest record is updated before the sheet is fetched. feeType decides which fee
        ' label is expected, and assessment decides which panels print.
        Dim income = Sql("SELECT max(""IncomeFeeID"") FROM ""tblFamilyIncomeFeeHistory"" WHERE ""FamilyID"" = " & Fam).ToString()
        Sql("UPDATE ""tblFamilyIncomeFeeHistory"" SET ""FamilyFeeType"" = " & feeType & ", ""IncomeAssessment"" = " & assessment & " WHERE ""IncomeFeeID"" = " & income)
        Dim file = Report("/Reports/IncomeCalculationSheetReport/DisplayReport", "IncomeFeeID=" & income)
        AssertPdf(file, shown)
        ' The other fee type's label must not appear as a string of its own.
        Assert.DoesNotContain("(" & hidden & ")", file)
    End Sub

    <Fact>
    Public Sub TheIncomeRecordsPageLinksItsCalculationSheet()
        Dim income = Sql("SELECT max(""IncomeFeeID"") FROM ""tblFamilyIncomeFeeHistory"" WHERE ""FamilyID"" = " & Fam).ToString()
        ' The link is read from the income record's page. HtmlDecode turns "&amp;" in the href
        ' back into "&", so the query string arrives as the page meant it.
        Dim link = System.Text.RegularExpressions.Regex.Match(Site.GetPage("/CaseManagement/FamilyIncomeFeeHistory/Show/" & income), "href=""([^""]+DisplayReport2[^""]+)""").Groups(1).Value
        AssertPdf(Encoding.UTF8.GetString(Site.FetchBytes(Site.Cookies, Net.WebUtility.HtmlDecode(link), Nothing)), "Pat Fam{T}|Wages {T}")
    End Sub

    <Fact>
    Public Sub SavedApplicationSignedAndFiledInTheFamilyDocuments()
        Dim criteria = "FamilyID={F}&EffectiveDate=03/02/2026&ApplicationType=1&PrintAddress=1"
        ' The page calls the saves in place (a number, nothing), as the signature's page its save (JSON).
        Dim page = Site.GetPage("/Reports/MELRATIA9600Report")
        ' The report page must post both of its saves in place.
        Assert.Contains("<form data-call method=""post"" action=""/Reports/MELRATIA9600Report/Save9600Report""", page)
        Assert.Contains("<form data-call method=""post"" action=""/Reports/MELRATIA9600Report/SaveToDocument""", page)
        Assert.Contains("<form data-call method=""post"" action=""/Reports/MELRATIA9600Report/SaveSignature""", Site.GetPage("/Reports/MELRATIA9600Report/SignatureCriteriaForm"))
        ' Save9600Report answers with the saved report's id as bare text, which is used below as
        ' ReportID.
        Dim id = Report("/Reports/MELRATIA9600Report/Save9600Report", criteria)
        ' With a ReportID the report prints the case number and today's date in M/d/yyyy form, by
        ' the clock of the machine running the test.
        AssertPdf(Report("/Reports/MELRATIA9600Report/DisplayReport", criteria & "&ReportID=" & id), "CASE{T}|" & Date.Today.ToString("M/d/yyyy"))
        ' The signature form must carry a field named Signature.
        Assert.Contains("name=""Signature""", Site.GetPage("/Reports/MELRATIA9600Report/SignatureCriteriaForm"))
        ' A PNG image as a data URI, posted as the Signature field and compared back verbatim.
        Dim png = "data:image/png;base64,iVBORw0KGgoAAAANSUhEUgAAAAEAAAABCAAAAAA6fptVAAAACklEQVR4nGNgAAAAAgABSK+kcQAAAABJRU5ErkJggg=="
        ' The post names no report, yet the next line expects the image under the saved id. This
        ' step therefore depends on Save9600Report having run first.
        Assert.Contains("Success", Site.Post("/Reports/MELRATIA9600Report/SaveSignature", "Signature", png))
        ' The stored Image column must equal the posted string exactly, its "data:" prefix
        ' included.
        Assert.Equal(png, Sql("SELECT ""Image"" FROM ""tbl9600ReportImage"" WHERE ""9600ReportID"" = " & id))
        ' SaveToDocument answers with an empty body.
        Assert.Equal("", Report("/Reports/MELRATIA9600Report/SaveToDocument", criteria & "&ReportID=" & id))
        ' The family document is found by its description, which carries the criteria's effective
        ' date. Its first four bytes must decode to "%PDF".
        Assert.Equal("%PDF", Sql("SELECT convert_from(substr(""DocumentData"", 1, 4), 'UTF8') FROM ""tblFamilyDocument"" WHERE ""FamilyID"" = " & Fam &
                                 " AND ""DocumentDescription"" = 'Signed 9600 Report 03/02/2026'"))
    End Sub

    <Fact>
    Public Sub PreviewAReportClassByName()
        ' The preview page must offer a ReportName field.
        Assert.Contains("name=""ReportName""", Site.GetPage("/Reports/PreviewReport"))
        ' A report class is named directly, and the calendar attendance sheet prints its agreement
        ' heading.
        AssertPdf(Report("/Reports/PreviewReport/DisplayReport", "ReportName=AttendanceSheetReport_Calendar"), "ENROLLMENT/ATTENDANCE AGREEMENT")
        ' An unknown name answers with a message naming it, not a PDF.
        Assert.Contains("NoSuchReport not found!", Report("/Reports/PreviewReport/DisplayReport", "ReportName=NoSuchReport"))
    End Sub

    ''' <summary>
    ''' ReportFormat picks the DisplayReport layout, while the duplicate and error actions take no
    ''' format. 300.0000 is the waiting line's 5 units at 60.
    ''' </summary>
    <Theory>
    <InlineData("DisplayReport", "&ReportFormat=1", "Payee {T}|Kid{T}, Kim|CASE{T}|Sam Spec{T}|300.0000")>
    <InlineData("DisplayReport", "&ReportFormat=3", "Payee {T}|Kid{T}, Kim|Q{T}|60.0000")>
    <InlineData("DisplayReport", "&ReportFormat=4", "Q{T}|300.0000")>
    <InlineData("DisplayReport", "&ReportFormat=5", "300.0000|1")>
    <InlineData("DisplayPreVoucherDuplicateReport", "", "Provider {T}|Kid{T}, Kim|7002|3/1/2026")>
    <InlineData("PrintPreVoucherErrorReport", "", "Provider {T}|AP{T}|MISSING")>
    Public Sub PreVoucherReportsOfTheQueue(action As String, format As String, texts As String)
        ' One payment of 5 units at 60 waits for March, which voucher 7002 pays already; its program has no GL data.
        AssertPdf(Report("/Reports/PreVoucherReport/" & action, "DivisionID=0&ProviderID_Criteria={P}&MethodOfPayment=0&PayFamily=2&fixedPayments=2" &
                         "&OnHold=2&SortBy=0&ProviderPageBreak=false" & format), texts)
    End Sub

    ''' <summary>
    ''' The insert copies the Q{T} line once for each VALUES row, under control number R{T}, with 2
    ''' units and a total of rate × 2: 60 × 2 = 120 and 35 × 2 = 70.
    ''' </summary>
    <Fact>
    Public Sub ChildAndRateLinesTotalTheirGroup()
        ' A second queued line of the child at the same rate (120 for March 20-25) and one at 35 between them (70 for March
        ' 10-15): the summary's child line prints the three lines' 490, the detail summary's rate line the 60 group's 7 units
        ' and 420 as one row (not split by the 35 row), neither line's own.
        Sql($"INSERT INTO ""tblProviderPaymentQueue"" (""QueueSubmissionDate"", ""ControlNumber"", ""UserID"", ""FamilyID"", ""ChildID"", ""ProgramID"", ""ScheduleID"", ""ProviderID"",
              ""StartDate"", ""StopDate"", ""PaymentTypeID"", ""RateTypeID"", ""CareTimeID"", ""Rate"", ""Units"", ""Total"", ""InExcessOfMonthlyRMR"", ""OnHold"", ""PayFamily"", ""Breakfast"", ""Lunch"", ""Snack"", ""Dinner"")
              SELECT ""QueueSubmissionDate"", 'R{T}', 1, ""FamilyID"", ""ChildID"", ""ProgramID"", ""ScheduleID"", ""ProviderID"", v.s, v.e, ""PaymentTypeID"", ""RateTypeID"", ""CareTimeID"",
                     v.r, 2, v.r * 2, false, false, false, false, false, false, false FROM ""tblProviderPaymentQueue"",
                     (VALUES (timestamp '2026-03-20', timestamp '2026-03-25', 60), ('2026-03-10', '2026-03-15', 35)) v(s, e, r) WHERE ""ControlNumber"" = 'Q{T}'")
        ' Each layout string holds the format in its first character and the expected numbers
        ' after it. "1|490.0000" posts ReportFormat=1, and Substring(1) keeps the leading "|" to
        ' check "Kid{T}, Kim|490.0000". 490 is 300 + 120 + 70; 420 is 300 + 120 over 5 + 2 = 7
        ' units.
        For Each layout In {"1|490.0000", "2|7.0000|420.0000|70.0000"}
            Dim file = Report("/Reports/PreVoucherReport/DisplayReport", "DivisionID=0&ProviderID_Criteria={P}&MethodOfPayment=0&PayFamily=2&fixedPayments=2" &
                              "&OnHold=2&SortBy=0&ProviderPageBreak=false&ReportFormat=" & layout(0))
            AssertPdf(file, "Kid{T}, Kim" & layout.Substring(1))
            Assert.DoesNotContain("(300.0000)", file)
            Assert.DoesNotContain("(120.0000)", file)
        Next
    End Sub

    ''' <summary>
    ''' Each lines value becomes the VALUES list as (rate, units, pay family, target). 'Z' moves a
    ''' line to the new program, 'Second' to the new provider, and anything else keeps the
    ''' original's. In the first row the provider gets 300 + 30 × 2 = 360, and Second {T} gets 40 ×
    ''' 5 = 200. In the second row the family gets 35 × 2 = 70.
    ''' </summary>
    <Theory>
    <InlineData("(30, 2, false, 'Z'), (40, 5, false, 'Second')", "Payee {T}|360.0000|Second {T}|200.0000")>
    <InlineData("(30, 2, false, ''), (35, 2, true, '')", "Payee {T}|360.0000|Pat Fam{T}|70.0000")>
    Public Sub EachPayeePrintsOnceWithItsTotal(lines As String, totals As String)
        ' Beside the provider's 300 (Q{T}, 60 x 5) a line of its 60 (30 x 2), in a second program (Z) with a second provider's
        ' 200 in the first, or with the family's 70 paid to it: each payee prints once with its total, in every layout.
        Sql($"DO $$ DECLARE pay int := (SELECT max(""ProviderID"") + 1 FROM ""tblProvider""); z int; BEGIN
              INSERT INTO ""tblProvider"" SELECT (jsonb_populate_record(NULL::""tblProvider"", to_jsonb(p) || jsonb_build_object('ProviderID', pay, 'ProviderName', 'Second {T}', 'PayeeName', NULL))).* FROM ""tblProvider"" p WHERE ""ProviderID"" = {Prov};
              INSERT INTO ""tblProgram"" (""ProgramName"", ""ProgramCode"", ""Inactive"", ""RMRDescriptionID"", ""UseProviderRMR"") VALUES ('Program {T} Z', 'Z{T}', false, 0, false) RETURNING ""ProgramID"" INTO z;
              INSERT INTO ""tblProviderPaymentQueue"" (""QueueSubmissionDate"", ""ControlNumber"", ""UserID"", ""FamilyID"", ""ChildID"", ""ProgramID"", ""ScheduleID"", ""ProviderID"",
              ""StartDate"", ""StopDate"", ""PaymentTypeID"", ""RateTypeID"", ""CareTimeID"", ""Rate"", ""Units"", ""Total"", ""InExcessOfMonthlyRMR"", ""OnHold"", ""PayFamily"", ""Breakfast"", ""Lunch"", ""Snack"", ""Dinner"")
              SELECT ""QueueSubmissionDate"", ""ControlNumber"", 1, ""FamilyID"", ""ChildID"", CASE v.o WHEN 'Z' THEN z ELSE ""ProgramID"" END, ""ScheduleID"", CASE v.o WHEN 'Second' THEN pay ELSE ""ProviderID"" END,
                     ""StartDate"", ""StopDate"", ""PaymentTypeID"", ""RateTypeID"", ""CareTimeID"", v.r, v.u, v.r * v.u, false, false, v.f, false, false, false, false
              FROM ""tblProviderPaymentQueue"", (VALUES {lines}) v(r, u, f, o) WHERE ""ControlNumber"" = 'Q{T}'; END $$")
        ' Layouts 1 to 3 are asked for control number Q{T} alone. The inserted lines share it,
        ' because they copy its ControlNumber.
        For Each layout In {1, 2, 3}
            Dim file = Report("/Reports/PreVoucherReport/DisplayReport", "DivisionID=0&ControlNumberFrom=Q{T}&ControlNumberTo=Q{T}&MethodOfPayment=0&PayFamily=2&fixedPayments=2" &
                              "&OnHold=2&SortBy=0&ProviderPageBreak=false&ReportFormat=" & layout)
            ' The expected string alternates payee name and total: part(0) and part(1) are the
            ' first payee and its total, part(2) and part(3) the second.
            Dim part = totals.Replace("{T}", T).Split("|"c)
            ' i takes only the values 0 and 2.
            For i = 0 To 2 Step 2
                ' The pattern finds each "(name Total:)" label and captures the string drawn just
                ' before it, with no parenthesis in between. A payee labelled twice, or not at
                ' all, fails the count.
                Dim printed = RegularExpressions.Regex.Matches(file, "\(([^()]*)\) Tj[^(]*\(" & part(i) & " Total:\)")
                Assert.Equal(1, printed.Count)
                ' The captured string must be that payee's total, for example 360.0000 for Payee
                ' {T}.
                Assert.Equal(part(i + 1), printed(0).Groups(1).Value)
            Next
        Next
    End Sub

    <Fact>
    Public Sub PaymentEntryPreVoucherAndErrorCheck()
        ' The payment entry's pre-voucher takes only a date window.
        AssertPdf(Report("/Reports/PreVoucherReport/DisplayReport_ProviderPaymentEntry", "StartDate=03/01/2026&StopDate=03/31/2026"), "Kim Kid{T}|CASE{T}")
        ' Asked with a division alone, the check's JSON reports error false.
        Assert.Contains("""error"":false", Report("/Reports/PreVoucherReport/CheckPreVoucherErrorReport", "DivisionID=0"))
    End Sub

    <Fact>
    Public Sub TheQueuesPagesPrintTheErrorsAndDuplicatesAndCheckBeforePosting()
        ' Each button on the queue's criteria form is found by its label, and its formaction is
        ' posted with the pre-voucher criteria.
        Dim print = Site.GetPage("/ProviderPayment/ProviderPaymentQueue/ShowCriteriaForm")
        Dim criteria = "DivisionID=0&ProviderID_Criteria={P}&MethodOfPayment=0&PayFamily=2&fixedPayments=2&OnHold=2&SortBy=0&ProviderPageBreak=false"
        ' Each entry is a button label followed by the texts its report must print. Split(0) takes
        ' the label, and Substring after the first "|" the texts.
        For Each b In {"Print pre-voucher errors|Provider {T}|AP{T}|MISSING", "Print duplicate payments|Provider {T}|Kid{T}, Kim|7002"}
            Dim action = System.Text.RegularExpressions.Regex.Match(print, "value=""" & b.Split("|"c)(0) & """ formaction=""([^""]+)""").Groups(1).Value
            AssertPdf(Report(action, criteria), b.Substring(b.IndexOf("|"c) + 1))
        Next
        ' The check's URL is read from a JSON "url" value in the queue page, so the test calls
        ' what that page names.
        Dim check = System.Text.RegularExpressions.Regex.Match(Site.GetPage("/ProviderPayment/ProviderPaymentQueue"), """url"":""([^""]+CheckPreVoucherErrorReport)""").Groups(1).Value
        ' The option row is not tagged and every test shares it, so Finally sets it back whether
        ' or not the assertion passes.
        Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '1' WHERE ""OptionName"" = 'PreVoucherErrorReport'")
        Try
            ' This request goes through GetPage with the criteria as a query string, so {P} is
            ' replaced by hand. With the option on, the check must report an error.
            Assert.Contains("""error"":true", Site.GetPage(check & "?" & criteria.Replace("{P}", Prov.ToString())))
        Finally
            Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = 'False' WHERE ""OptionName"" = 'PreVoucherErrorReport'")
        End Try
    End Sub

    ''' <summary>The pre-voucher layouts that an option picks: NorreZa (PreVoucherReportFormat 2), the DradeRen detail summary
    ''' (4) and the payment entry's GARNEVIA layout (PreVoucherTSReportFormat 2), each printing the queued payment; the
    ''' nine data elements' TALREVAN layout (NineDataElementsFormat 2) with its children's hours and income.</summary>
    <Theory>
    <InlineData("PreVoucherReportFormat", "2", "DisplayReport", "DivisionID=0&ProviderID_Criteria={P}&PayFamily=2&fixedPayments=2&OnHold=2", "Provider {T}|Kid{T}, Kim|03/2026|300.0000")>
    <InlineData("PreVoucherReportFormat", "4", "DisplayReport", "DivisionID=0&ProviderID_Criteria={P}&PayFamily=2&fixedPayments=2&OnHold=2&ReportFormat=2", "Fam{T}, Pat|Kid{T}, Kim|Q{T}|03/2026|AP{T}|300.0000")>
    <InlineData("PreVoucherTSReportFormat", "2", "DisplayReport_ProviderPaymentEntry", "StartDate=04/01/2026&StopDate=04/30/2026", "04/2026|Provider {T}|AP{T}|Kid{T}, Kim|Program {T}|03/2026|300.0000")>
    <InlineData("NineDataElementsFormat", "2", "/Reports/NineDataElementsReport/DisplayReport", "FamilyID={F}&EffectiveDate=03/02/2026&Excludefrom9600=false", "Pat Fam{T}|Kim Kid{T}|8.0000|Wages {T}|2400.0000|Acme {T}|Provider {T}|50.0000")>
    Public Sub PreVoucherAndNineDataElementsLayoutsOfTheOption(optionName As String, value As String, action As String, criteria As String, texts As String)
        ' The option's current value is kept so that Finally can write it back, leaving the shared
        ' option table as the test found it.
        Dim before = Sql($"SELECT ""OptionValue"" FROM ""tlkpOption"" WHERE ""OptionName"" = '{optionName}'")
        Sql($"UPDATE ""tlkpOption"" SET ""OptionValue"" = '{value}' WHERE ""OptionName"" = '{optionName}'")
        Try
            ' An action starting with "/" is used as given, as in the nine data elements row. Any
            ' other action goes under /Reports/PreVoucherReport/.
            AssertPdf(Report(If(action.StartsWith("/"), action, "/Reports/PreVoucherReport/" & action), criteria), texts)
        Finally
            Sql($"UPDATE ""tlkpOption"" SET ""OptionValue"" = '{before}' WHERE ""OptionName"" = '{optionName}'")
        End Try
    End Sub

    ''' <summary>
    ''' All six formats post the same April voucher window. Each must print 550.0000 paid, and those
    ''' that show the fee also show 600.0000 less 50.0000.
    ''' </summary>
    <Theory>
    <InlineData("0", "Payee {T}|AP{T}|April 2026|550.0000")>
    <InlineData("1", "Payee {T}|99-{T}|Program {T}|600.0000|50.0000|550.0000")>
    <InlineData("2", "Fam{T}, Pat|Kid{T}, Kim|5.0000|600.0000|50.0000|550.0000")>
    <InlineData("3", "Payee {T}|Fam{T}, Pat|Kid{T}, Kim|550.0000|50.0000")>
    <InlineData("4", "April 2026|600.0000|50.0000|550.0000")>
    <InlineData("5", "Program {T}|600.0000|50.0000|550.0000")>
    Public Sub PaymentInvoiceVoucherLayouts_FeesTakenOffTheCost(format As String, texts As String)
        ' April's voucher pays 550 for March, whose family fee is 50: the cost of care is 600.
        AssertPdf(Report("/Reports/PaymentInvoice_VoucherReport/DisplayReport", "ReportFormat=" & format &
                         "&DivisionID=0&ProviderID={P}&VoucherStartDate=04/01/2026&VoucherStopDate=04/30/2026"), texts)
    End Sub

    ''' <summary>
    ''' Format 0 must print each month once with 2 providers, and its totals are doubled by the
    ''' copied ledger: 2 × 1234.56 = 2469.12 and 2 × 550 = 1100. Format 2 must print each program
    ''' once.
    ''' </summary>
    <Theory>
    <InlineData("0", "March 2026 Month of Payment: 2 Number of Providers: 2469.1200 Provider Total:.*April 2026 Month of Payment: 2 Number of Providers: 1100.0000 Provider Total:")>
    <InlineData("2", "^(?!.*LIST P{T}b .*LIST P{T} ).*LIST P{T} .*LIST P{T}b ")>
    Public Sub TwoProvidersInTwoMonthsPrintEachGroupOnce(format As String, pattern As String)
        ' Provider {T}b paid as ours in March and April, in program P{T}b; both programs in one group: the pay voucher prints each month
        ' once with both providers, the payment list each program once with both months.
        Sql("DO $$ DECLARE p2 int := (SELECT max(""ProviderID"") + 1 FROM ""tblProvider""); g2 int := (SELECT max(""ProgramID"") + 1 FROM ""tblProgram""); " &
            "pg int := (SELECT coalesce(max(""ProgramGroupID""), 0) + 1 FROM ""tlkpProgramGroup""); BEGIN " &
            "INSERT INTO ""tblProvider"" SELECT (jsonb_populate_record(x, jsonb_build_object('ProviderID', p2, 'ProviderName', 'Provider " & T & "b'))).* FROM ""tblProvider"" x WHERE ""ProviderID"" = " & Prov & "; " &
            "INSERT INTO ""tblProgram"" SELECT (jsonb_populate_record(x, jsonb_build_object('ProgramID', g2, 'ProgramName', 'Program " & T & "b', 'ProgramCode', 'P" & T & "b'))).* FROM ""tblProgram"" x WHERE ""ProgramID"" = " & Prog & "; " &
            "INSERT INTO ""tlkpProgramGroup"" (""ProgramGroupID"", ""ProgramGroup"", ""TSEPreventPresentMonth"", ""TSEPreventFutureMonth"", ""TSEPreventPriorFiscalStart"") VALUES (pg, 'Group " & T & "', false, false, false); " &
            "INSERT INTO ""tlnkProgramGroupProgram"" (""ProgramGroupID"", ""ProgramID"") VALUES (pg, " & Prog & "), (pg, g2); " &
            "INSERT INTO ""tblAPLedger"" SELECT (jsonb_populate_record(x, jsonb_build_object('LedgerID', (SELECT max(""LedgerID"") FROM ""tblAPLedger"") + row_number() OVER (), " &
            "'ProviderID', p2, 'ProgramID', g2))).* FROM ""tblAPLedger"" x WHERE ""ProviderID"" = " & Prov & "; END $$")
        ' The new group's id is read back by its name, since the DO block gives ExecuteScalar
        ' nothing to return.
        Dim group = Sql("SELECT ""ProgramGroupID"" FROM ""tlkpProgramGroup"" WHERE ""ProgramGroup"" = 'Group " & T & "'")
        ' The request selects by the new ProgramGroupID, so both programs fall under it.
        Dim texts = ReportsATests.Texts(Report("/Reports/PaymentInvoice_VoucherReport/DisplayReport", "ReportFormat=" & format &
                                               "&DivisionID=0&ProgramGroupID=" & group.ToString() & "&VoucherStartDate=03/01/2026&VoucherStopDate=04/30/2026"))
        ' "(?s)" lets "." cross line breaks. In format 2's pattern, the lookahead at "^" fails if
        ' "LIST P{T}b " is ever followed by "LIST P{T} ". P{T} must therefore print before P{T}b
        ' and never after it. The trailing spaces keep "P{T} " from matching inside "P{T}b".
        Assert.Matches("(?s)" & pattern.Replace("{T}", T), texts)
    End Sub

    ''' <summary>
    ''' The provider is copied under the next free id, and then voucher 7002's ledger rows are
    ''' copied to it. The second statement's max(ProviderID) finds the provider just inserted, so
    ''' the two statements must stay in this order.
    ''' </summary>
    <Theory>
    <InlineData("0")>
    <InlineData("1")>
    Public Sub MonthFooterCountsThatMonthsProviders(format As String)
        ' Provider {T}b is paid only April's voucher, in our program: March's footer counts one provider, April's two.
        Sql("INSERT INTO ""tblProvider"" SELECT (jsonb_populate_record(x, jsonb_build_object('ProviderID', (SELECT max(""ProviderID"") + 1 FROM ""tblProvider""), " &
            "'ProviderName', 'Provider " & T & "b'))).* FROM ""tblProvider"" x WHERE ""ProviderID"" = " & Prov & "; " &
            "INSERT INTO ""tblAPLedger"" SELECT (jsonb_populate_record(x, jsonb_build_object('LedgerID', (SELECT max(""LedgerID"") + 1 FROM ""tblAPLedger""), " &
            "'ProviderID', (SELECT max(""ProviderID"") FROM ""tblProvider"")))).* FROM ""tblAPLedger"" x WHERE ""ProviderID"" = " & Prov & " AND ""VoucherID"" = 7002")
        ' March keeps one provider and 1234.56. April counts two, 550 each, for 1100. Formats 0
        ' and 1 must print the same footers.
        Assert.Matches("(?s)March 2026 Month of Payment: 1 Number of Providers: 1234.5600 Provider Total:.*April 2026 Month of Payment: 2 Number of Providers: 1100.0000 Provider Total:",
                       ReportsATests.Texts(Report("/Reports/PaymentInvoice_VoucherReport/DisplayReport", "ReportFormat=" & format &
                                                  "&DivisionID=0&ProgramID={G}&VoucherStartDate=03/01/2026&VoucherStopDate=04/30/2026")))
    End Sub

    ''' <summary>
    ''' The DO block copies the family and child, then every ledger row of voucher 7002 under the
    ''' new family and child.
    ''' </summary>
    <Fact>
    Public Sub PaymentStatementSumsEachFamilysSubTotalFeesAndTotal()
        ' A second family at the provider, paid April's 550 with no fee: the provider and the month print 600 + 550 less 50 = 1100.
        Sql("DO $$ DECLARE f2 int := (SELECT max(""FamilyID"") + 1 FROM ""tblFamily""); k2 int := (SELECT max(""ChildID"") + 1 FROM ""tblChild""); BEGIN " &
            "INSERT INTO ""tblFamily"" SELECT (jsonb_populate_record(x, jsonb_build_object('FamilyID', f2, 'PrimaryLastName', 'Fam" & T & "b'))).* FROM ""tblFamily"" x WHERE ""FamilyID"" = " & Fam & "; " &
            "INSERT INTO ""tblChild"" SELECT (jsonb_populate_record(x, jsonb_build_object('ChildID', k2, 'FamilyID', f2))).* FROM ""tblChild"" x WHERE ""ChildID"" = " & Kid & "; " &
            "INSERT INTO ""tblAPLedger"" SELECT (jsonb_populate_record(x, jsonb_build_object('LedgerID', (SELECT max(""LedgerID"") FROM ""tblAPLedger"") + row_number() OVER (), " &
            "'FamilyID', f2, 'ChildID', k2))).* FROM ""tblAPLedger"" x WHERE ""ProviderID"" = " & Prov & " AND ""VoucherID"" = 7002; END $$")
        ' The same three figures must appear twice, once for the provider and once for the month.
        ' The escaped dots match only a literal decimal point.
        Assert.Matches("(?s)1100\.0000 -50\.0000 1150\.0000 .*1100\.0000 -50\.0000 1150\.0000", ReportsATests.Texts(Report("/Reports/PaymentInvoice_VoucherReport/DisplayReport",
                       "ReportFormat=3&DivisionID=0&ProviderID={P}&VoucherStartDate=04/01/2026&VoucherStopDate=04/30/2026")))
    End Sub

    ''' <summary>
    ''' CallForm posts the page's ModifyHeader with id 1, and the header form it returns is the one
    ''' SaveHeader is posted from.
    ''' </summary>
    <Fact>
    Public Sub PersonalRightsHeaderPrintsOnTheForm()
        ' The division's header is opened from the report's page and saved with its form.
        Dim header = CallForm(Site, Site.GetPage("/Reports/PersonalRightsReport"), "ModifyHeader", "id", "1")
        ' The save answers with a confirmation message.
        Assert.Contains("Header was successfully updated.", CallForm(Site, header, "SaveHeader",
                        "AgencyName", "Licensing " & T, "Address", "5 Gov St", "City", "Capital", "Zip", "95814", "PhoneNumber", "9165551234"))
        ' Reopening the header shows the saved agency name, so the save persisted.
        Assert.Contains("Licensing " & T, CallForm(Site, Site.GetPage("/Reports/PersonalRightsReport"), "ModifyHeader", "id", "1"))
        ' Posted with DivisionID=1, the report must print the saved name, street and city beside
        ' the child.
        AssertPdf(Report("/Reports/PersonalRightsReport/DisplayReport", "DivisionID=1&ProviderID={P}&AgencyOwnedCenter=2&StartDate=02/02/2026&StopDate=02/13/2026"),
                  "Licensing {T}|5 Gov St|Capital|Kim Kid{T}")
    End Sub

    <Fact>
    Public Sub EnrollmentShareOfMaximum()
        ' One child scheduled against a maximum of 4.
        AssertPdf(Report("/Reports/providerEnrollmentCountReport/DisplayReport", "DivisionID=0&ProviderID={P}&Year=2026&Month=3"), "Provider {T}|4|0.2500|0.25")
        ' The criteria form marks Year as required.
        Assert.Contains("name=""Year"" data-required=""data-required""", Site.GetPage("/Reports/providerEnrollmentCountReport"))
    End Sub

    <Fact>
    Public Sub ProviderNoticesInBulkAndOneCertificatesRequestForDocumentation()
        ' The criteria end at ReportFormat=, so each call appends its own format and effective
        ' date.
        Dim criteria = "DivisionID=0&FamilyID=0&ChildID=0&ProviderID_Criteria={P}&Address=1&ReportFormat="
        ' Format 0 prints the schedule's day and the effective date.
        AssertPdf(Report("/Reports/ProviderNOAReport/DisplayReport", criteria & "0&EffectiveDate=03/02/2026"), "Kim Kid{T}|Provider {T}|Monday|3/2/2026")
        ' Format 1, with the later effective date, also prints the parent's name.
        AssertPdf(Report("/Reports/ProviderNOAReport/DisplayReport", criteria & "1&EffectiveDate=12/31/2026"), "Kim Kid{T}|Pat Fam{T}|Provider {T}")
        ' The certificate is found by its notes, which carry the tag.
        Dim cert = Sql("SELECT max(""CertificateID"") FROM ""tcertCertificate"" WHERE ""Notes"" = 'Docs " & T & "'").ToString()
        ' The provider's single-certificate criteria page must carry a CertificateID field.
        Assert.Contains("name=""CertificateID""", Site.GetPage("/Reports/ProviderNOAReport/Criteria/" & Prov))
        ' The single report prints the W-9 item, the child and the notes of that certificate.
        AssertPdf(Report("/Reports/ProviderNOAReport/DisplayReportSingle", "CertificateID=" & cert), "W-9 {T}|Kim Kid{T}|Docs {T}")
    End Sub

    ''' <summary>The termination notices in bulk in the GARNOBEX layout (ProviderNOAFormat 7), which reads its certificate's children.</summary>
    <Fact>
    Public Sub ProviderTerminationNoticesInBulkInTheGARNOBEXLayout()
        ' WithOption is handed the option name, the value "7" and the assertion. The option holds
        ' only while that report runs.
        ChildProviderData.WithOption("ProviderNOAFormat", "7", Sub() AssertPdf(Report("/Reports/ProviderNOAReport/DisplayReport",
            "DivisionID=0&FamilyID=0&ChildID=0&ProviderID_Criteria={P}&Address=1&ReportFormat=1&EffectiveDate=12/31/2026"), "Pat Fam{T}|Kim Kid{T}"))
    End Sub

    ''' <summary>A Spanish-speaking provider's notices in bulk in the TALREVAN layout (ProviderNOAFormat 4) take the Spanish top margin
    ''' (0.25 in), not the English 0.05 in: the notice's "Sch ID:" lies 14.4 pt lower, below 680 pt from the page's foot.</summary>
    <Fact>
    Public Sub SpanishProviderNoticesInBulkTakeTheSpanishMargins()
        ' The provider is marked Spanish-speaking before the notice is fetched.
        Sql("UPDATE ""tblProvider"" SET ""SpanishSpeaking"" = true WHERE ""ProviderID"" = " & Prov)
        Dim file As String = Nothing
        ' file is assigned inside the lambda and read once WithOption has returned.
        ChildProviderData.WithOption("ProviderNOAFormat", "4", Sub() file = Report("/Reports/ProviderNOAReport/DisplayReport",
            "DivisionID=0&FamilyID=0&ChildID=0&ProviderID_Criteria={P}&Address=1&ReportFormat=0&EffectiveDate=03/02/2026"))
        ' "Notas" shows that the Spanish text was chosen.
        AssertPdf(file, "Notas|Kim Kid{T}")
        ' The regex captures the second number of the Td operator just before "(Sch ID:)", which
        ' is the vertical position. It is parsed with the invariant culture so "." is the decimal
        ' point on any machine. InRange accepts 670 to 680 inclusive.
        Assert.InRange(Double.Parse(RegularExpressions.Regex.Match(file, "[\d.]+ ([\d.]+) Td \(Sch ID:\) Tj").Groups(1).Value, Globalization.CultureInfo.InvariantCulture), 670, 680)
    End Sub

    <Fact>
    Public Sub NonOperationalDays_CountedPerProvider()
        ' The window covers January to March.
        Dim file = Report("/Reports/ProviderNonOpDaysReport/DisplayReport", "ProviderID={P}&StartDate=01/01/2026&StopDate=03/31/2026")
        ' The provider's tagged closure and holiday print with a count of 1.
        AssertPdf(file, "Closed {T}|Holiday {T}|1")
        ' No text containing "Memorial" may appear anywhere in the answer.
        Assert.DoesNotContain("Memorial", file)
    End Sub
End Class

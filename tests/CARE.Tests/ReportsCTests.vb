Imports System.IO
Imports System.Text
Imports CAREData
Imports OfficeOpenXml

''' <summary>
''' Reports over HTTP on the started site: each test posts a report's criteria form and reads its own
''' rows (ReportsCData.sql, under a unique tag) back from the file that comes back (the PDF stand-in writes each text
''' as "(text) Tj"); then the calculations that the report procedures carry.
''' </summary>
<Collection("Site")>
Public Class ReportsCTests
    Private ReadOnly Site As SiteFixture
    Private ReadOnly T As String = "C" & Guid.NewGuid().ToString("N").Substring(0, 7)
    Private ReadOnly Prov, Fam, Kid, Grp, Voucher As Integer

    Public Sub New(site As SiteFixture)
        Me.Site = site
        Sql(File.ReadAllText(Path.Combine(site.Root, "tests", "CARE.Tests", "ReportsCData.sql")).Replace("__T__", T))
        Prov = Sql("SELECT ""ProviderID"" FROM ""tblProvider"" WHERE ""ProviderName"" = 'Provider " & T & "'")
        Fam = Sql("SELECT ""FamilyID"" FROM ""tblFamily"" WHERE ""PrimaryLastName"" = 'Fam" & T & "'")
        Kid = Sql("SELECT ""ChildID"" FROM ""tblChild"" WHERE ""LastName"" = 'Kid" & T & "'")
        Grp = Sql("SELECT ""GroupID"" FROM ""tlkpGroup"" WHERE ""GroupName"" = 'Group " & T & "'")
        Voucher = Sql("SELECT ""VoucherID"" FROM ""tblAPLedger"" WHERE ""ControlNumber"" = 'CN" & T & "'")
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

    ''' <summary>Opens a report's criteria form, posts it; the file's text.</summary>
    Private Function Report(path As String, ParamArray fields As String()) As String
        Assert.Contains("<form", Site.GetPage(path.Substring(0, path.LastIndexOf("/"c))))
        Return Encoding.UTF8.GetString(Site.FetchBytes(Site.Cookies, path, SiteFixture.Form(fields)))
    End Function

    ''' <summary>Posts a report's criteria with no criteria page before it (reached from another screen, or a page that sets no security object).</summary>
    Private Function Post(path As String, ParamArray fields As String()) As String
        Return Encoding.UTF8.GetString(Site.FetchBytes(Site.Cookies, path, SiteFixture.Form(fields)))
    End Function

    Private Shared Sub AssertPdf(file As String, ParamArray texts As String())
        Assert.Contains("%PDF", file)
        For Each s In texts
            Assert.Contains("(" & s & ")", file)
        Next
    End Sub

    <Fact>
    Public Sub DivisionListingsPrintTheDivisionsRows()
        AssertPdf(Report("/Reports/FamilyTANFReport/DisplayReport", "DivisionID", "1"), "Fam" & T & ", Pat", "Program " & T)
        ' The division criterion is passed on: no family of ours in division 2.
        Assert.DoesNotContain("Fam" & T, Report("/Reports/FamilyTANFReport/DisplayReport", "DivisionID", "2"))
        AssertPdf(Report("/Reports/HourlyFTRateReport/DisplayReport", "DivisionID", "1"), "Pat Fam" & T, "987.6500")
    End Sub

    <Fact>
    Public Sub GroupRightsPrintTheGroupAndItsUsers()
        AssertPdf(Report("/Reports/GroupRightsReport/DisplayReport", "SecurityGroup", Grp.ToString(), "ActiveInactive", "0"), "Group " & T, "Yes", "No")
        AssertPdf(Report("/Reports/GroupRightsReport/DisplayReport", "SecurityGroup", Grp.ToString(), "ShowUsers", "true", "ActiveInactive", "2"),
                  "User" & T & ", Una", "u" & T, "Inactive")
        Assert.DoesNotContain("u" & T, Post("/Reports/GroupRightsReport/DisplayReport", "SecurityGroup", Grp.ToString(), "ShowUsers", "true", "ActiveInactive", "1"))
    End Sub

    <Fact>
    Public Sub FixedPaymentSummaryPrintsThePaymentsInForce()
        AssertPdf(Report("/Reports/FixedPaymentSummaryReport/DisplayReport", "Year", "2026", "Month", "3", "ProgramGroupID", "0", "ProgramID", "0"),
                  "Kid" & T & ", Kim", "AP" & T, "Monthly", "321.4500")
        ' Ended in June: not in force in July.
        Assert.DoesNotContain("AP" & T, Report("/Reports/FixedPaymentSummaryReport/DisplayReport", "Year", "2026", "Month", "7"))
    End Sub

    <Fact>
    Public Sub FiscalExportAndTransferPrintTheVoucherByMonth()
        Dim v = Voucher.ToString()
        AssertPdf(Report("/Reports/FiscalVoucherExportAndTransferReport/DisplayReport", "DivisionID", "1", "DataSource", "1", "VoucherIDFrom", v,
                         "VoucherIDTo", v, "StartDate", "03/01/2026", "StopDate", "03/31/2026"),
                  "March, 2026 for FY 2026", "Provider " & T, "Kid" & T & ", Kim", "Moved " & T, "300.0000", "1234.5600", v)
        Assert.Contains("Stop date must be on or after start date.", Report("/Reports/FiscalVoucherExportAndTransferReport/DisplayReport", "DivisionID", "1",
                        "StartDate", "03/31/2026", "StopDate", "03/01/2026"))
        ' The transfer total is the voucher less February's family fees (billed twice): 1234.56 - 300.
        AssertPdf(Report("/Reports/FiscalTransferByVoucherExportMonthSummaryReport/DisplayReport", "DivisionID", "1", "DataSource", "1", "VoucherIDFrom", v,
                         "VoucherIDTo", v, "TransferDateFrom", "04/01/2026", "TransferDateTo", "04/30/2026"),
                  "Program " & T, "Moved " & T, "934.5600")
        ' A line of 55.55 exported in April: over the year March's page reads March over its transferred line, April's April over
        ' its exported line, and no page holds headers only (the month footer's NewPage After waits for the band that prints).
        Sql("INSERT INTO ""tblAPLedger"" SELECT (jsonb_populate_record(l, jsonb_build_object('LedgerID', (SELECT max(""LedgerID"") + 1 FROM ""tblAPLedger""), " &
            "'Total', 55.55, 'ExportDate', '2026-04-10', 'TransferDate', null))).* FROM ""tblAPLedger"" l WHERE ""VoucherID"" = " & v)
        Dim pages = Report("/Reports/FiscalVoucherExportAndTransferReport/DisplayReport", "DivisionID", "1", "DataSource", "1", "VoucherIDFrom", v,
                           "VoucherIDTo", v, "StartDate", "01/01/2026", "StopDate", "12/31/2026").Split({"/Type /Page /"}, StringSplitOptions.None).Skip(1).ToList()
        Assert.Equal(2, pages.Count)
        Assert.Single(pages, Function(p) System.Text.RegularExpressions.Regex.IsMatch(p, "(?s)^(?!.*(April|EXPORTED\))).*\(March, 2026.*\(VOUCHERS TRANSFERRED\).*\(1234.5600\)"))
        Assert.Single(pages, Function(p) System.Text.RegularExpressions.Regex.IsMatch(p, "(?s)^(?!.*(March|TRANSFERRED\))).*\(April, 2026.*\(VOUCHERS EXPORTED\).*\(55.5500\)"))
    End Sub

    <Fact>
    Public Sub TwoExportMonthsPrintEachMonthOnce()
        ' Our voucher's line again as the next voucher, exported in April, and as the one after, exported in March: March prints once, both its vouchers under it.
        Sql("INSERT INTO ""tblAPLedger"" SELECT (jsonb_populate_record(l, jsonb_build_object('LedgerID', (SELECT max(""LedgerID"") FROM ""tblAPLedger"") + i, " &
            "'VoucherID', l.""VoucherID"" + i, 'ExportDate', CASE i WHEN 1 THEN '2026-04-10' ELSE '2026-03-20' END))).* FROM ""tblAPLedger"" l, generate_series(1, 2) i WHERE ""VoucherID"" = " & Voucher)
        Dim texts = ReportsATests.Texts(Report("/Reports/FiscalVoucherExportAndTransferReport/DisplayReport", "DivisionID", "1", "DataSource", "1", "VoucherIDFrom", Voucher.ToString(),
            "VoucherIDTo", (Voucher + 2).ToString(), "ProgramID", Sql("SELECT ""ProgramID"" FROM ""tblProgram"" WHERE ""ProgramName"" = 'Program " & T & "'").ToString(),
            "StartDate", "01/01/2026", "StopDate", "12/31/2026"))
        Assert.Single(System.Text.RegularExpressions.Regex.Matches(texts, "March, 2026 for FY 2026"))
        Assert.Matches("March, 2026 .*" & Voucher & " .*" & (Voucher + 2) & " .*April, 2026 .*" & (Voucher + 1) & " ", texts)
    End Sub

    <Fact>
    Public Sub FoodProgramSnackSheetPrintsTheChild()
        AssertPdf(Report("/Reports/FoodProgramSnackReport/DisplayReport", "DivisionID", "1", "ProviderID", Prov.ToString(), "AgencyOwnedCenter", "1",
                         "StartDate", "03/02/2026", "StopDate", "03/06/2026", "SortBy", "0"), "Spring 2026", "Room " & T, "Kid" & T & ", Kim", "Pat Fam" & T)
    End Sub
    <Fact>
    Public Sub NOATemplateListingPrintsTheTemplate()
        AssertPdf(Report("/Reports/FamilyNOATemplateReport/DisplayReport"), "Type " & T, "Text " & T, "Yes")
    End Sub

    <Fact>
    Public Sub FeeReceiptsAndRegisterPrintTheFamilysLines()
        ' A payment plan of two installments (sfrmFamily_subPaymentPlan_InvoiceBalance, as the plan screens post it).
        Sql("SELECT ""sfrmFamily_subPaymentPlan_InvoiceBalance""(" & Fam & ", " & Fam & ", '2026-05-01', '2026-05-01', '', 2, 60, 1)")
        Dim receipts = Report("/Reports/FamilyFeePaymentReceiptReport/DisplayReport", "DivisionID", "1", "FamilyID", Fam.ToString(), "TransactionStartDate", "01/01/2026",
                         "TransactionStopDate", "12/31/2026")
        AssertPdf(receipts, "Pat Fam" & T, "R" & T, "RECEIPT", "61.0000", "62.0000")
        Assert.DoesNotContain("(PP" & Fam & ")", receipts)
        ' The register is printed from the fee queue's criteria (Print register): the fees of February and March, 150 twice and 75.50.
        ' It takes no invoice date: only the invoice date's rules (the Post's) are left out for it, those of its start and stop dates are kept.
        Dim register = System.Text.RegularExpressions.Regex.Match(Site.GetPage("/FamilyFee/FamilyFeeQueue"), "data-novalidate=""InvoiceDate"" formaction=""([^""]+)"">Print register").Groups(1).Value
        AssertPdf(Post(register, "DivisionID", "1", "FamilyID", Fam.ToString(), "StartDate", "02/01/2026",
                       "StopDate", "03/31/2026", "InvoiceDate", ""),
                  "Kid" & T & ", Kim", "Fam" & T & ", Pat", "P" & T, "75.5000", "375.5000")
    End Sub

    <Fact>
    Public Sub EnteredAndPostedReceiptsOfTheSameNumberPrintApart()
        ' The family's receipts posted (in a division of its own, which the administrator is given), then 10.10 entered on 20 April under the ledger ID of the posted 61.
        Dim div = Sql("INSERT INTO ""tlkpDivision"" (""DivisionCode"", ""Division"", ""ReferenceNumberRequired"", ""Inactive"") VALUES ('D', 'Div " & T & "', false, false) RETURNING ""DivisionID""")
        Sql("UPDATE ""tblFamily"" SET ""DivisionID"" = " & div & " WHERE ""FamilyID"" = " & Fam & "; INSERT INTO ""tlnkUserDivision"" (""UserID"", ""DivisionID"") VALUES (1, " & div & ")")
        Site.Post("/FamilyFee/CashReceiptEntry/Post", "DivisionID", div.ToString(), "UserID", "1")
        Dim id = Sql("INSERT INTO ""tblCashReceiptResult"" (""CashReceiptID"", ""InvoiceID"", ""FamilyID"", ""ProgramID"", ""TransactionDate"", ""TransactionTypeID"", " &
                     """ReferenceNo"", ""PaymentAmount"", ""AppliedAmount"", ""UserID"") SELECT ""LedgerID"", ""InvoiceID"", ""FamilyID"", coalesce(""ProgramID"", 0), '2026-04-20', " &
                     """TransactionTypeID"", ""ReferenceNo"", 10.10, -10.10, 1 FROM ""tblARLedger"" WHERE ""FamilyID"" = " & Fam & " AND ""Total"" = -61 RETURNING ""CashReceiptID""")
        Dim texts = ReportsATests.Texts(Report("/Reports/FamilyFeePaymentReceiptReport/DisplayReport", "DivisionID", div.ToString(), "FamilyID", Fam.ToString(),
                                               "TransactionStartDate", "01/01/2026", "TransactionStopDate", "12/31/2026"))
        Assert.Contains("RECEIPT " & id & " No. 4/20/2026 12:00:00 DATE 10.1000 ", texts)
        Assert.Contains("RECEIPT -" & id & " No. 3/10/2026 12:00:00 DATE 61.0000 ", texts)
    End Sub

    <Theory>
    <InlineData("FamilyFeesByClassroomReport")>
    <InlineData("FamilyFeeSummaryByClassroomReport")>
    Public Sub FeesByClassroomMarkAndTakeOutDuplicates(controller As String)
        ' February billed on two invoices: both marked, the repeat taken back out (375.50 less 150).
        AssertPdf(Report("/Reports/" & controller & "/DisplayReport", "DivisionID", "1", "FamilyID", Fam.ToString(), "DataSource", "1",
                         "StartDate", "01/01/2026", "StopDate", "12/31/2026"),
                  "Room " & T, "Kid" & T & ", Kim", "*", "375.5000", "-150.0000", "225.5000")
    End Sub

    <Fact>
    Public Sub FeeTaxCertificatePrintsTheYearsReceipts()
        ' The receipts applied in the year: 61 and 62.
        AssertPdf(Report("/Reports/FamilyFeeTaxCertificateReport/DisplayReport", "DivisionID", "1", "FamilyID", Fam.ToString(), "StartDate", "01/01/2026",
                         "StopDate", "12/31/2026", "FamilyTermShow", "2"), "Pat Fam" & T, "2 Oak St", "123.0000")
        Assert.Contains("The effective stop date cannot occur before the effective start date.", Report("/Reports/FamilyFeeTaxCertificateReport/DisplayReport",
                        "DivisionID", "1", "StartDate", "12/31/2026", "StopDate", "01/01/2026", "FamilyTermShow", "2"))
    End Sub

    <Fact>
    Public Sub TaxCertificateCountsThePaymentsPosted()
        ' The family in a division of its own (which the administrator is given), its receipts (61 on 10 March, 62 on 10 April) posted from cash receipt entry.
        Dim div = Sql("INSERT INTO ""tlkpDivision"" (""DivisionCode"", ""Division"", ""ReferenceNumberRequired"", ""Inactive"") VALUES ('D', 'Div " & T & "', false, false) RETURNING ""DivisionID""")
        Sql("UPDATE ""tblFamily"" SET ""DivisionID"" = " & div & " WHERE ""FamilyID"" = " & Fam & "; INSERT INTO ""tlnkUserDivision"" (""UserID"", ""DivisionID"") VALUES (1, " & div & ")")
        Site.Post("/FamilyFee/CashReceiptEntry/Post", "DivisionID", div.ToString(), "UserID", "1")
        Assert.Equal(0L, Sql("SELECT count(*) FROM ""tblCashReceiptResult"" WHERE ""FamilyID"" = " & Fam))
        For Each run In {"12/31/2026 123.0000", "03/31/2026 61.0000"}
            AssertPdf(Report("/Reports/FamilyFeeTaxCertificateReport/DisplayReport", "DivisionID", div.ToString(), "FamilyID", Fam.ToString(), "StartDate", "01/01/2026",
                             "StopDate", run.Split(" "c)(0), "FamilyTermShow", "2"), "Pat Fam" & T, run.Split(" "c)(1))
        Next
    End Sub

    <Fact>
    Public Sub HourlyChildCountCountsTheScheduledHalfHours()
        ' Scheduled 8:00 to 16:00: counted in the half hours from 8:00 through 15:30 of each weekday.
        Dim file = Report("/Reports/HourlyChildCountReport/DisplayReport", "DivisionID", "1", "ProviderID", Prov.ToString(), "AgencyOwnedCenter", "1",
                          "StartDate", "03/02/2026", "StopDate", "03/03/2026", "ReportFormat", "0", "SortBy", "0")
        AssertPdf(file, "Monday 03/02/2026", "Tuesday 03/03/2026", "Room " & T, "Kid" & T & ", Kim")
        ' The rows are children (TypeID 0): the child headings and the classroom footer (its texts in the order drawn).
        Dim texts = ReportsATests.Texts(file)
        Assert.Contains("Children Child Name ", texts)
        Assert.Contains("Maximum Enrollment 12 Children Enrolled Difference 1 11", texts)
        Assert.DoesNotContain("Teachers Available", texts)
        Assert.Equal(16, Sql("SELECT ""_800"" + ""_830"" + ""_900"" + ""_930"" + ""_1000"" + ""_1030"" + ""_1100"" + ""_1130"" + ""_1200"" + ""_1230"" + ""_1300"" + ""_1330"" + ""_1400"" + ""_1430"" + ""_1500"" + ""_1530"" " &
                                 "FROM ""srptHourlyChildCount_Default""(1, " & Prov & ", 0, 1, '2026-03-02', '2026-03-02', 0)"))
    End Sub

    <Fact>
    Public Sub HourlySubtotalsCountTheChildrenOfEachHalfHour()
        ' Scheduled 8:00 to 16:00: the subtotals from 7:30 to 22:00 count the child from 8:00 through 15:30 only.
        Dim file = Report("/Reports/HourlyChildCountReport/DisplayReport", "DivisionID", "1", "ProviderID", Prov.ToString(), "AgencyOwnedCenter", "1",
                          "StartDate", "03/02/2026", "StopDate", "03/02/2026", "ReportFormat", "0", "SortBy", "0")
        Dim texts = ReportsATests.Texts(file)
        Assert.Contains("Hourly Subtotals 0 " & String.Join(" ", Enumerable.Repeat("1", 16)) & " " & String.Join(" ", Enumerable.Repeat("0", 13)) & " ", texts)
    End Sub

    <Fact>
    Public Sub HourlyChildCountTakesTheDaysOfTheSchedule()
        ' Scheduled Monday, Wednesday and Friday: counted on Monday 2 March, not on Tuesday 3 March.
        Sql("DELETE FROM ""tlnkScheduleDetailDay"" dd USING ""tblScheduleDetail"" d, ""tblSchedule"" s WHERE dd.""ScheduleDetailID"" = d.""ScheduleDetailID"" " &
            "AND d.""ScheduleID"" = s.""ScheduleID"" AND s.""ChildID"" = " & Kid & " AND dd.""DayID"" IN (3, 5)")
        Dim file = Report("/Reports/HourlyChildCountReport/DisplayReport", "DivisionID", "1", "ProviderID", Prov.ToString(), "AgencyOwnedCenter", "1",
                          "StartDate", "03/02/2026", "StopDate", "03/03/2026", "ReportFormat", "0", "SortBy", "0")
        AssertPdf(file, "Monday 03/02/2026", "Kid" & T & ", Kim")
        Assert.DoesNotContain("(Tuesday 03/03/2026)", file)
    End Sub

    <Fact>
    Public Sub HourlyChildCountOfAClassroomWithoutAMaximumEnrollment()
        Sql("UPDATE ""tblClassroom"" SET ""MaximumEnrollment"" = NULL WHERE ""ProviderID"" = " & Prov)
        AssertPdf(Report("/Reports/HourlyChildCountReport/DisplayReport", "DivisionID", "1", "ProviderID", Prov.ToString(), "AgencyOwnedCenter", "1",
                         "StartDate", "03/02/2026", "StopDate", "03/02/2026", "ReportFormat", "0", "SortBy", "0"), "Room " & T, "Kid" & T & ", Kim")
    End Sub
    <Fact>
    Public Sub SelvaVexClassroomFooterCoversItsWriteInNames()
        ' The SelvaVex layout's classroom footer covers each write-in row's name with a white box: our child's name prints once, in its row.
        Dim file = WithOption("HourlyChildCountFormat", "2", Function() Report("/Reports/HourlyChildCountReport/DisplayReport", "DivisionID", "1", "ProviderID", Prov.ToString(),
                              "AgencyOwnedCenter", "1", "StartDate", "03/02/2026", "StopDate", "03/02/2026", "ReportFormat", "0", "SortBy", "0"))
        Assert.Single(RegularExpressions.Regex.Matches(file, "\(Kid" & T & ", Kim\) Tj"))
    End Sub

    <Fact>
    Public Sub TwoProvidersOnOneDayPrintUnderThatDay()
        ' Provider {T}b's classroom has our child on the same days: the standard layout prints Monday's classrooms of both providers, then Tuesday's.
        Sql("DO $$ DECLARE s int := (SELECT ""ScheduleID"" FROM ""tblSchedule"" WHERE ""ProviderID"" = " & Prov & "); p2 int := (SELECT max(""ProviderID"") + 1 FROM ""tblProvider""); " &
            "c2 int := (SELECT max(""ClassroomID"") + 1 FROM ""tblClassroom""); s2 int := (SELECT max(""ScheduleID"") + 1 FROM ""tblSchedule""); " &
            "d2 int := (SELECT max(""ScheduleDetailID"") + 1 FROM ""tblScheduleDetail""); BEGIN " &
            "INSERT INTO ""tblProvider"" SELECT (jsonb_populate_record(x, jsonb_build_object('ProviderID', p2, 'ProviderName', 'Provider " & T & "b'))).* FROM ""tblProvider"" x WHERE ""ProviderID"" = " & Prov & "; " &
            "INSERT INTO ""tblClassroom"" SELECT (jsonb_populate_record(x, jsonb_build_object('ClassroomID', c2, 'ProviderID', p2))).* FROM ""tblClassroom"" x WHERE ""ProviderID"" = " & Prov & "; " &
            "INSERT INTO ""tblSchedule"" SELECT (jsonb_populate_record(x, jsonb_build_object('ScheduleID', s2, 'ProviderID', p2, 'ClassroomID', c2))).* FROM ""tblSchedule"" x WHERE ""ScheduleID"" = s; " &
            "INSERT INTO ""tblScheduleDetail"" SELECT (jsonb_populate_record(x, jsonb_build_object('ScheduleDetailID', d2, 'ScheduleID', s2))).* FROM ""tblScheduleDetail"" x WHERE ""ScheduleID"" = s; " &
            "INSERT INTO ""tlnkScheduleDetailDay"" (""ScheduleDetailID"", ""DayID"") SELECT d2, dd.""DayID"" FROM ""tlnkScheduleDetailDay"" dd JOIN ""tblScheduleDetail"" d ON d.""ScheduleDetailID"" = dd.""ScheduleDetailID"" WHERE d.""ScheduleID"" = s; END $$")
        Dim texts = ReportsATests.Texts(Report("/Reports/HourlyChildCountReport/DisplayReport", "DivisionID", "1", "ProviderID", "", "AgencyOwnedCenter", "1",
                                               "StartDate", "03/02/2026", "StopDate", "03/03/2026", "ReportFormat", "0", "SortBy", "0"))
        Assert.Matches("Monday 03/02/2026 HOURLY COUNT OF CHILDREN Provider " & T & " .*Monday 03/02/2026 HOURLY COUNT OF CHILDREN Provider " & T & "b .*Tuesday 03/03/2026 HOURLY COUNT OF CHILDREN Provider " & T & " ", texts)
        Assert.DoesNotMatch("Tuesday \S+ HOURLY.*Monday \S+ HOURLY", texts)
    End Sub

    <Fact>
    Public Sub TwoWeeksPrintEachDateAlone()
        ' Each day prints its date: the standard layout's two Mondays, and the SelvaVex summary (option 2, ReportFormat 1)
        ' a page for each date in turn, each with our one child against the capacity of 12.
        Dim fields = {"DivisionID", "1", "ProviderID", Prov.ToString(), "AgencyOwnedCenter", "1", "StartDate", "03/02/2026", "StopDate", "03/13/2026", "SortBy", "0", "ReportFormat"}
        AssertPdf(Report("/Reports/HourlyChildCountReport/DisplayReport", fields.Concat({"0"}).ToArray()), "Monday 03/02/2026", "Monday 03/09/2026")
        Dim pages = RegularExpressions.Regex.Split(ReportsATests.Texts(WithOption("HourlyChildCountFormat", "2",
            Function() Report("/Reports/HourlyChildCountReport/DisplayReport", fields.Concat({"1"}).ToArray()))), "Page \d+ of \d+").Where(Function(p) p.Contains("Slots Available")).ToArray()
        Assert.Equal(10, pages.Length)
        For i = 0 To 9
            Assert.Contains(New Date(2026, 3, 2).AddDays((i \ 5) * 7 + i Mod 5).ToString("dddd MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture), pages(i))
            Assert.Contains(" 12 11 11 ", pages(i))
            Assert.DoesNotContain(" 10 ", pages(i))
        Next
    End Sub

    <Fact>
    Public Sub PaymentPlanQueuePrintsTheRequest()
        Dim plan = Sql("SELECT ""PaymentPlanQueueID"" FROM ""tblFamilyPaymentPlanQueue"" WHERE ""Description"" = 'Plan " & T & "'")
        AssertPdf(Report("/Reports/FamilyPaymentPlanReport/DisplayReport", "ID", plan.ToString()), "PAYMENT PLAN REQUEST", "Pat Fam" & T, "225.5000",
                  "02/01/2026 - 02/28/2026", "150.0000")
    End Sub
    <Fact>
    Public Sub FeeListingPrintsAndExportsTheFamily()
        Dim criteria = {"DivisionID", "1", "StartDate", "01/01/2026", "StopDate", "01/31/2026", "FamilyFeeBillingStatus", "0", "FamilyStatusID", "0"}
        ' A household of 13 with 4321 of income falls on the schedule's row from 4000: 12.34 full time.
        AssertPdf(Report("/Reports/FamilyFeeListingReport/DisplayReport", criteria.Concat({"ShowScheduleData", "true"}).ToArray()),
                  "Pat Fam" & T, "$4,321.00", "$12.34", "Not billed", "Provider " & T, "P" & T)
        ' Only the billed families: ours has no fee in January.
        Assert.DoesNotContain("Pat Fam" & T, Report("/Reports/FamilyFeeListingReport/DisplayReport", "DivisionID", "1", "StartDate", "01/01/2026",
                              "StopDate", "01/31/2026", "FamilyFeeBillingStatus", "1", "FamilyStatusID", "0"))
        ' A second family listed: the footer counts the families, not one family's lines.
        Sql(File.ReadAllText(Path.Combine(Site.Root, "tests", "CARE.Tests", "ReportsCData.sql")).Replace("__T__", "D" & T.Substring(1)))
        Dim families = Sql("SELECT count(DISTINCT ""FamilyID"") FROM ""srptFamilyFeeListing""(1, 0, 0, 0, 0, 0, '2026-01-01', '2026-01-31')")
        Assert.Contains(" " & families & " Total Families:", ReportsATests.Texts(Report("/Reports/FamilyFeeListingReport/DisplayReport", criteria)))
        Dim export = System.Text.RegularExpressions.Regex.Match(Site.GetPage("/Reports/FamilyFeeListingReport"), "formaction=""([^""]+)"" value=""Export""").Groups(1).Value
        Using book As New ExcelPackage(New MemoryStream(Site.FetchBytes(Site.Cookies, export, SiteFixture.Form(criteria))))
            Dim cells = book.Workbook.Worksheets.First().Cells.Select(Function(c) c.Text).ToList()
            Assert.Contains("Pat Fam" & T, cells)
            Assert.Contains("$12.34", cells)
        End Using
    End Sub
    <Fact>
    Public Sub RecertificationDueListsTheFamiliesNotTerminated()
        Dim criteria = {"DivisionID", "1", "StartDate", "12/01/2026", "StopDate", "12/31/2026", "SortBy", "1", "ChildTerminationStatus", "0",
                        "AgencyOwnedCenter", "2", "Language", "2", "ShowChildren", "true", "ShowSchedules", "true", "ShowPrimarySpecialist", "1"}
        ' Certified to December 31st; form status 0 asks for the families not terminated.
        AssertPdf(Report("/Reports/FamilyRecertificationReport/DisplayReport", criteria.Concat({"FamilyTerminationStatus", "0"}).ToArray()),
                  Fam & " - Fam" & T & ", Pat", Kid & " - Kid" & T & ", Kim", "Provider " & T)
        Assert.DoesNotContain("Fam" & T, Report("/Reports/FamilyRecertificationReport/DisplayReport", criteria.Concat({"FamilyTerminationStatus", "1"}).ToArray()))
    End Sub
    ''' <summary>The Language choice goes by the family's document language, as its notice prints: a Spanish family is listed, marked Spanish, for Spanish only.</summary>
    <Fact>
    Public Sub RecertificationLanguageIsTheDocumentLanguage()
        Sql("UPDATE ""tblFamily"" SET ""DocumentLanguageID"" = (SELECT ""NativeLanguageID"" FROM ""tlkpNativeLanguage"" WHERE ""NativeLanguage"" = 'Spanish' LIMIT 1) WHERE ""FamilyID"" = " & Fam)
        Dim criteria = {"DivisionID", "1", "ProviderID", Prov.ToString(), "StartDate", "12/01/2026", "StopDate", "12/31/2026", "SortBy", "1", "FamilyTerminationStatus", "0", "ChildTerminationStatus", "0"}
        AssertPdf(Report("/Reports/FamilyRecertificationReport/DisplayReport", criteria.Concat({"Language", "1"}).ToArray()), Fam & " - Fam" & T & ", Pat", "[X] Spanish")
        Assert.DoesNotContain("Fam" & T, Report("/Reports/FamilyRecertificationReport/DisplayReport", criteria.Concat({"Language", "0"}).ToArray()))
    End Sub
    <Fact>
    Public Sub FamilyIntakePrintsTheChildsAgeOnTheIntakeDate()
        Dim type = Sql("SELECT ""IntakeTransactionTypeID"" FROM ""tlkpIntakeTransactionType"" WHERE ""IntakeTransactionType"" = 'Intake " & T & "'")
        Assert.Contains("Intake " & T, Site.GetPage("/Reports/FamilyIntakeReport/Criteria/" & Fam))
        ' Born March 1st 2022: four on the intake date, three the day before.
        Dim file = Post("/Reports/FamilyIntakeReport/DisplayReport", "FamilyID", Fam.ToString(), "ProviderID", Prov.ToString(), "TransactionTypeID", type.ToString(),
                        "IntakeDate", "03/01/2026", "AuthorizationDueDate", "03/15/2026")
        AssertPdf(file, "Intake " & T, "Pat Fam" & T, "Provider " & T, "Kid" & T & ", Kim", "4")
        Assert.Equal(3, Sql("SELECT ""ChildAge"" FROM ""srptFamilyIntake""(" & Prov & ", " & Fam & ", 0, false, false, '2026-02-28')"))
    End Sub
    <Fact>
    Public Sub FoodProgramEligibilityPrintsTheBandsAndItsHeader()
        Dim criteria = {"DivisionID", "1", "ProviderID", Prov.ToString(), "Year", "2026", "Month", "3", "AgencyOwnedCenter", "1", "SortBy", "1",
                        "AgencyName_Report", "Sponsor " & T}
        ' The family is on cash aid: categorically free. The one provider's rows print from page 1 (its header breaks the page only after another's).
        AssertPdf(Report("/Reports/FoodProgramEligibilityReport/DisplayReport", criteria.Concat({"ReportFormat", "1"}).ToArray()), "Kim Kid" & T, "F", "3/1/2026 - 3/31/2026", "Page 1 of 1")
        AssertPdf(Report("/Reports/FoodProgramEligibilityReport/DisplayReport", criteria.Concat({"ReportFormat", "2"}).ToArray()), "Sponsor " & T, "March", "2026", "Page 1 of 1")
        ' The Extended format's form (its layout parses the month) refuses Year and Month empty; the Standard's does not.
        Assert.Matches("^(?s)(?:(?!data-required).)*name=""Year"" data-required(?:(?!</form>).)*name=""Month"" data-required(?:(?!</form>).)*<option value=""2"">Extended", Site.GetPage("/Reports/FoodProgramEligibilityReport"))
        ' Year and Month empty, as the page comes: no month range.
        AssertPdf(Report("/Reports/FoodProgramEligibilityReport/DisplayReport", "DivisionID", "1", "ProviderID", Prov.ToString(), "Year", "", "Month", "", "AgencyOwnedCenter", "1",
                         "SortBy", "1", "ReportFormat", "1"), "Kim Kid" & T)
        ' Off cash aid, 4321 for a household of 13 falls in the reduced band.
        Sql("UPDATE ""tblFamily"" SET ""OnAid"" = false WHERE ""FamilyID"" = " & Fam)
        Assert.Equal(1, Sql("SELECT ""Reduced"" FROM ""srptFoodProgramEligibility""(1, " & Prov & ", 0, '2026-03-01', '2026-03-31', 1, 1, 1)"))
        CallForm(Site, CallForm(Site, Site.GetPage("/Reports/FoodProgramEligibilityReport"), "ModifyHeader", "id", "0"), "SaveHeader", "AgencyName", "Header " & T)
        Assert.Contains("value=""Header " & T & """", CallForm(Site, Site.GetPage("/Reports/FoodProgramEligibilityReport"), "ModifyHeader", "id", "0"))
    End Sub
    ''' <summary>A family that no eligibility band matches (off cash aid, its food program eligibility waived) prints on the standard layout.</summary>
    <Fact>
    Public Sub AFamilyNoBandMatchesIsPrintedOnTheStandardLayout()
        Sql("UPDATE ""tblFamily"" SET ""OnAid"" = false WHERE ""FamilyID"" = " & Fam & "; UPDATE ""tblFamilyIncomeFeeHistory"" SET ""WaiveFoodProgramEligibility"" = true WHERE ""FamilyID"" = " & Fam)
        AssertPdf(Report("/Reports/FoodProgramEligibilityReport/DisplayReport", "DivisionID", "1", "ProviderID", Prov.ToString(), "Year", "2026", "Month", "3",
                         "AgencyOwnedCenter", "1", "SortBy", "1", "ReportFormat", "1"), "Kim Kid" & T, "3/1/2026 - 3/31/2026")
    End Sub
    <Fact>
    Public Sub FeeProjectionProcessAndReport()
        Dim criteria = {"StartDate", "07/01/2025", "StopDate", "06/30/2026", "DivisionID", "1", "FamilyID", Fam.ToString()}
        ' The page calls the process in place (its answer is JSON).
        Assert.Contains("<form data-call method=""post"" action=""/Reports/FamilyFeeProjectionReport/ProcessProjection""", Site.GetPage("/Reports/FamilyFeeProjectionReport"))
        Site.Post("/Reports/FamilyFeeProjectionReport/ProcessProjection", criteria)
        ' January to June 2026 at 12.34 a weekday (22, 20, 22, 22, 21 and 22 days); February and March were billed
        ' (300 and 75.50), so the revised projection is those plus January, April, May and June projected.
        AssertPdf(Report("/Reports/FamilyFeeProjectionReport/DisplayReport", criteria), "Program " & T, "Fam" & T & ", Pat", "$271.48", "$246.80",
                  "$1,591.86", "$375.50", "$1,449.08")
        Assert.Contains("""success"":0", Site.GetPage("/Reports/FamilyFeeProjectionReport/ProjectionProcessCancel"))
    End Sub
    <Fact>
    Public Sub FENVARIO9516DPrintsItsDaysWithTheHeader()
        Dim division = Sql("SELECT min(""DivisionID"") FROM ""tlkpDivision""").ToString()
        ' The division's header is opened from the report's page and saved with its form.
        CallForm(Site, CallForm(Site, Site.GetPage("/Reports/FENVARIO9516DReport"), "ModifyHeader", "id", division), "SaveHeader", "AgencyName", "Agency " & T,
                 "County", "County " & T, "VendorCode", "V1", "FENVARIOAnalyst", "Ann", "ContractNumber", "K1")
        Assert.Contains("value=""County " & T & """", CallForm(Site, Site.GetPage("/Reports/FENVARIO9516DReport"), "ModifyHeader", "id", division))
        ' March: 22 weekdays of enrollment, 2 attended (on 2 days of operation) and 1 excused; before it in the fiscal
        ' year, January and February's 42 weekdays with 1 attended.
        Dim file = Report("/Reports/FENVARIO9516DReport/DisplayReport", "DataSource", "1", "DivisionID", division, "StartDate", "03/01/2026",
                          "StopDate", "03/31/2026", "ProgramGroupID", "0", "ProgramID", "0", "ProviderID", Prov.ToString(), "AgencyOwnedCenter", "1")
        AssertPdf(file, "Program " & T, "Agency " & T, "County " & T, "42", "22", "3")
        Assert.Equal("1,2,1,2,42,22,1,3", Sql("SELECT concat_ws(',', ""PriorDaysOfOperation"", ""CurrentDaysOfOperation"", ""PriorPeriodDaysOfAttendance"", " &
            """CurrentDaysOfAttendance"", ""DaysOfEnrollmentPrior"", ""DaysOfEnrollmentCurrent"", ""DaysOfEnrollmentPriorAdjusted"", ""DaysOfEnrollmentCurrentAdjusted"") " &
            "FROM ""srptFENVARIO9516D""(true, 0, '2026-03-01', '2026-03-31', 0, 0, " & Prov & ", 1)"))
    End Sub
    <Theory>
    <InlineData("1", "Fam{0}, Pat")>
    <InlineData("2", "Pat Fam{0}")>
    <InlineData("3", "Provider {0}")>
    Public Sub FamilyReportAndMailingLabels(format As String, name As String)
        Dim file = Report("/Reports/FamilyReport/DisplayReport", "ReportFormat", format, "UseMainAddress", "1", "DivisionID", "1", "FamilyID", Fam.ToString(),
                          "FamilyTermShow", "2", "ChildTermShow", "2", "ZipCodeTo", "", "ShowChildren", "true", "ShowSchedules", "true")
        Assert.Contains("%PDF", file)
        Assert.Contains(String.Format(name, T), file)
        Assert.Contains(If(format = "3", "1 Main St", "2 Oak St"), file)
    End Sub
    <Fact>
    Public Sub AFamilyWithTwoChildrenPrintsOnceWithBoth()
        Sql("INSERT INTO ""tblChild"" (""FamilyID"", ""ChildID"", ""FirstName"", ""LastName"", ""BirthDate"", ""FirstEnrolled"", ""ConcurrentCare"", ""LOA"", ""FosterChild"", " &
            """GuardianChild"", ""Exclude9600"", ""CD9608OnFile"", ""EntryDate"", ""ExcludeFromFoodProgram"") SELECT " & Fam & ", max(""ChildID"") + 1, 'Lee', 'Kid" & T & "', " &
            "'2023-03-01', '2026-01-01', false, false, false, false, false, false, now(), false FROM ""tblChild""")
        Dim file = ReportsATests.Texts(Report("/Reports/FamilyReport/DisplayReport", "ReportFormat", "1", "UseMainAddress", "1", "DivisionID", "1",
                                              "FamilyID", Fam.ToString(), "FamilyTermShow", "2", "ChildTermShow", "2", "ZipCodeTo", "", "ShowChildren", "true"))
        Assert.Single(System.Text.RegularExpressions.Regex.Matches(file, "Fam" & T & ", Pat"))
        Assert.Equal(2, System.Text.RegularExpressions.Regex.Matches(file, " - Kid" & T).Count)
        ' Each child's line is ChildID - LastName.Trim(), FirstName.
        Assert.Contains(" - Kid" & T & ", Lee", file)
    End Sub
    <Fact>
    Public Sub TheFamilyReportsExportFormExportsTheFamily()
        Assert.Contains("Fam" & T, CallForm(Site, Site.GetPage("/Reports/FamilyReport"), "FamilyReport/ExportReport", "DivisionID", "1", "FamilyID", Fam.ToString(), "FamilyTermShow", "2", "ChildTermShow", "2"))
    End Sub

    <Fact>
    Public Sub FamilyWithoutIncomeHistoryUnderTheFormsEmptySizeAndIncome()
        Sql("DELETE FROM ""tlnkFamilyIncome"" WHERE ""IncomeFeeID"" IN (SELECT ""IncomeFeeID"" FROM ""tblFamilyIncomeFeeHistory"" WHERE ""FamilyID"" = " & Fam & "); " &
            "DELETE FROM ""tblFamilyIncomeFeeHistory"" WHERE ""FamilyID"" = " & Fam)
        Dim file = Report("/Reports/FamilyReport/DisplayReport", "ReportFormat", "2", "UseMainAddress", "1", "DivisionID", "1", "FamilyID", Fam.ToString(),
                          "FamilyTermShow", "2", "ChildTermShow", "2", "ZipCodeTo", "", "SizeFrom", "", "SizeTo", "", "IncomeTotalFrom", "", "IncomeTotalTo", "")
        AssertPdf(file, "Pat Fam" & T)
    End Sub

    <Fact>
    Public Sub TheSchoolsTracksFillTheTrackList()
        Sql("INSERT INTO ""tlkpSchoolDistrict"" (""SchoolDistrictID"", ""SchoolDistrict"") SELECT coalesce(max(""SchoolDistrictID""), 0) + 1, 'D" & T & "' FROM ""tlkpSchoolDistrict""")
        Dim school = Sql("INSERT INTO ""tblSchool"" (""SchoolID"", ""SchoolName"", ""SchoolDistrictID"", ""Inactive"") SELECT coalesce(max(""SchoolID""), 0) + 1, 'S" & T & "', " &
                         "(SELECT ""SchoolDistrictID"" FROM ""tlkpSchoolDistrict"" WHERE ""SchoolDistrict"" = 'D" & T & "'), false FROM ""tblSchool"" RETURNING ""SchoolID""")
        Sql("INSERT INTO ""tlkpSchoolTrack"" (""SchoolTrackID"", ""SchoolTrack"", ""SchoolID"", ""Inactive"") SELECT coalesce(max(""SchoolTrackID""), 0) + 1, 'Track " & T & "', " & school & ", false FROM ""tlkpSchoolTrack""")
        Dim fill = System.Text.RegularExpressions.Regex.Match(Site.GetPage("/Reports/FamilyReport"), "data-fill=""([^""]+)""[^>]*data-on=""SchoolID""").Groups(1).Value
        Assert.Contains(""":""Track " & T & """", Site.GetPage(fill & "?SchoolId=" & school))
    End Sub

    <Fact>
    Public Sub FoodProgramApplicationHeaderAndHousehold()
        Dim division = Sql("SELECT ""DivisionID"" FROM ""tblFamily"" WHERE ""FamilyID"" = " & Fam).ToString()
        ' The division's header is opened from the report's page and saved with its form.
        CallForm(Site, CallForm(Site, Site.GetPage("/Reports/FoodProgramApplicationReport"), "ModifyHeader", "id", division), "SaveHeader", "CenterName", "Center " & T,
                 "Address", "5 Elm", "City", "Town", "ZipCode", "95000", "PhoneNumber", "5305551212")
        Assert.Contains("value=""Center " & T & """", CallForm(Site, Site.GetPage("/Reports/FoodProgramApplicationReport"), "ModifyHeader", "id", division))
        AssertPdf(Report("/Reports/FoodProgramApplicationReport/DisplayReport", "EffectiveDate", "03/01/2026", "DivisionID", division, "FamilyID", Fam.ToString()),
                  "Center " & T, "5 Elm Town 95000", "Kid" & T, "Kim")
        ' A child row and a parent row with the month's 4321 of wages, in the reduced band for 13.
        Assert.Equal("1:Kim Kid" & T & ":1;2:Pat Fam" & T & ":4321.0000:1", Sql("SELECT string_agg(concat_ws(':', ""DetailType"", ""MemberName"", ""WorkerIncome"", ""FoodProgramReduced""), ';') " &
                     "FROM ""srptFoodProgramApplication""('2026-03-01', 1, 0, " & Fam & ")"))
        ' A header posted for another division is kept under that division, not under the next number of the table.
        Dim other = Sql("INSERT INTO ""tlkpDivision"" (""DivisionID"", ""Division"", ""DivisionCode"", ""ReferenceNumberRequired"", ""Inactive"") " &
                        "SELECT max(""DivisionID"") + 7, 'Div " & T & "', 'D" & T & "', false, false FROM ""tlkpDivision"" RETURNING ""DivisionID""").ToString()
        Site.Post("/Reports/FoodProgramApplicationReport/SaveHeader/" & other, "CenterName", "Other " & T, "Address", "6 Elm", "City", "Town", "ZipCode", "95000", "PhoneNumber", "")
        Assert.Equal("Other " & T, Sql("SELECT ""CenterName"" FROM ""tblFoodProgramApplicationReport_Header"" WHERE ""DivisionID"" = " & other))
    End Sub
    <Fact>
    Public Sub FeeStatementStandardLayoutPrintsTheAmountDue()
        ' March: February's 150 brought forward, then 150 (billed again) and 75.50: 375.50 due.
        AssertPdf(Post("/Reports/FamilyFeeStatementReport/DisplayReport", "DivisionID", "1", "FamilyID", Fam.ToString(), "Year", "2026", "Month", "3",
                       "FamilyTerminationStatus", "1"), "Pat Fam" & T, "From 3/1/2026 To 3/31/2026", "Fee March " & T, "150.0000", "225.5000", "375.5000")
    End Sub
    <Fact>
    Public Sub FamilyNoticesOfActionPrintTheScheduleFeeAndProjection()
        Dim noa = CInt(Sql("SELECT ""FamilyNOAID"" FROM ""tlnkFamilyNOA"" WHERE ""TrackingNumber"" = 'NOA" & T & "' AND ""ReportFormat"" = 1"))
        Assert.Contains("name=""ID"" data-required=""data-required""", Site.GetPage("/Reports/FamilyNOAReport"))
        ' The approval in the staff layout (ZENROVEX 4): the schedule it names (8 hours Monday to Friday) and the fee in force (12.34).
        AssertPdf(WithOption("FamilyNOAFormatZENROVEX", "4", Function() Report("/Reports/FamilyNOAReport/DisplayReport", "ID", noa.ToString())), "[X] Services Approved to Begin:", "Pat Fam" & T,
                  "Kim Kid" & T, "Program " & T, "8.0000", "12.3400", "NOA" & T)
        ' With the fee projection on, the twelve months from the effective month (March 2026) and the family's projected fee in each.
        Sql("INSERT INTO ""tblFamilyFeeProjectionResult"" (""FamilyID"", ""ChildID"", ""StartDate"", ""StopDate"", ""PaymentTypeID"", ""RateTypeID"", ""CareTimeID"", ""Rate"", ""Units"", ""Total"") " &
            "VALUES (" & Fam & ", " & Kid & ", '2026-03-02', '2026-03-06', 1, 1, 1, 4, 5, 20), (" & Fam & ", " & Kid & ", '2026-04-06', '2026-04-10', 1, 1, 1, 4, 5, 20), (" & Fam & ", " & Kid & ", '2026-04-13', '2026-04-17', 1, 1, 1, 2.5, 5, 12.5)")
        AssertPdf(WithOption("FamilyNOAFormatZENROVEX", "4", Function() WithOption("EnableNOAFamilyFeeProjection", "1", Function() Post("/Reports/FamilyNOAReport/DisplayReport", "ID", noa.ToString()))),
                  "Mar 2026", "Feb 2027", "20.00", "32.50", "0.00")
        ' The same under the state layout (notice type 5) with its own option.
        Sql("UPDATE ""tlnkFamilyNOA"" SET ""ReportFormat"" = 5 WHERE ""FamilyNOAID"" = " & noa)
        AssertPdf(WithOption("EnableCDSSNOAFamilyFeeProjection", "1", Function() Post("/Reports/FamilyNOAReport/DisplayReport", "ID", noa.ToString())), "Mar 2026", "32.50")
        ' The letter (type 6) from its specialist.
        AssertPdf(Post("/Reports/FamilyNOAReport/DisplayReport", "ID", (noa + 1).ToString()), "Dear Pat Fam" & T & ":", "Letter " & T, "Sam Spec" & T)
    End Sub
    ''' <summary>The window layout (ZENROVEX 6) prints the notice's action justification.</summary>
    <Fact>
    Public Sub WindowNoticePrintsTheActionJustification()
        Dim noa = Sql("SELECT ""FamilyNOAID"" FROM ""tlnkFamilyNOA"" WHERE ""TrackingNumber"" = 'NOA" & T & "' AND ""ReportFormat"" = 1").ToString()
        Sql("UPDATE ""tlnkFamilyNOA"" SET ""ActionJustification"" = 'Reason " & T & "' WHERE ""FamilyNOAID"" = " & noa)
        AssertPdf(WithOption("FamilyNOAFormatZENROVEX", "6", Function() Post("/Reports/FamilyNOAReport/DisplayReport", "ID", noa)), "Action Justification", "Reason " & T)
    End Sub
    ''' <summary>Saves a FENVARIO report's header and accounting over HTTP (division 1, program group 0, the fiscal year of March 2026).</summary>
    Private Sub SaveHeaderAndAccounting(controller As String, ParamArray accounting As String())
        Site.Post("/Reports/" & controller & "/SaveHeader/1", "ProgramGroupID", "0", "AgencyName", "Agency " & T, "County", "County " & T)
        ' The page's header form: its division refused empty, the header opened by it.
        Dim page = Site.GetPage("/Reports/" & controller)
        Assert.Contains("name=""id"" data-required=""data-required""", page)
        Assert.Contains("Agency " & T, CallForm(Site, page, "ModifyHeader", "id", "1"))
        Assert.Contains("name=""FiscalYear"" value=""07/01/2025""", Site.Post("/Reports/" & controller & "/AccountingEntry", "DivisionID", "1",
                        "StartDate", "03/01/2026", "StopDate", "03/31/2026", "ProgramGroupID", "0"))
        Site.Post("/Reports/" & controller & "/SaveAccounting/1", {"FiscalYear", "07/01/2025", "ProgramGroupID", "0"}.Concat(accounting).ToArray())
    End Sub

    ''' <summary>The criteria of the FENVARIO reports for our provider (in March 2026 unless dates are given); DataSource 0 counts the days scheduled, 1 those attended.</summary>
    Private Function Fenvario(controller As String, action As String, dataSource As String, Optional startDate As String = "03/01/2026", Optional stopDate As String = "03/31/2026") As String
        Return Report("/Reports/" & controller & "/" & action, "DivisionID", "1", "StartDate", startDate, "StopDate", stopDate, "AgencyOwnedCenter", "1",
                      "ProgramGroupID", "0", "ProgramID", "0", "ProviderID", Prov.ToString(), "ClassroomID", "0", "DataSource", dataSource, "ChildID", "0",
                      "Certified", "2", "TANF", "2", "SortBy", "0", "GroupByClassroom", "0")
    End Function

    <Fact>
    Public Sub FENVARIO8501DortanorWithHeaderAndAccounting()
        SaveHeaderAndAccounting("FENVARIO8501DORTANORReport", "SectionIIIHeadStartPrior", "100", "SectionIIIHeadStartCurrent", "25.5",
                                "SectionIVCertificatedSalariesCurrent", "1000", "SectionIVClassifiedSalariesCurrent", "500", "SectionIVIndirectCostsPercentage", "12.5")
        ' Scheduled: 42 weekdays in January and February (the fiscal year before March), 22 in March; Head Start 100 + 25.50.
        AssertPdf(Fenvario("FENVARIO8501DORTANORReport", "DisplayReport", "0"), "Agency " & T, "County " & T, "42", "22", "100.0000", "125.5000")
        ' Attended in March: a full-time day (8 hours) and a three-quarter day (5 hours).
        AssertPdf(Fenvario("FENVARIO8501DORTANORReport", "DisplayDetailReport", "1"), "Kid" & T & ", Kim", "8.0000", "5.0000", "Attended")
        Assert.Equal("125.5000,1500.0000,0.1250", Sql("SELECT concat_ws(',', ""SectionIIITotalRevenueTotal"", ""SectionIVTotalStaffCostCurrent"", ""SectionIVIndirectCostsPercentage"") " &
                     "FROM ""srptFENVARIO8501DORTANOR""('2026-03-01', '2026-03-31', 1, 1, 0, 0, " & Prov & ", 0, false, false)"))
        ' The county layouts (FENVARIO8501Format 2 to 4) run the county procedures on the same rows.
        For Each county In {"2", "3", "4"}
            AssertPdf(WithOption("FENVARIO8501Format", county, Function() Fenvario("FENVARIO8501DORTANORReport", "DisplayReport", "0")), "42", "22")
        Next
        Assert.Contains("Stop date must be on or after start date.", Report("/Reports/FENVARIO8501DORTANORReport/DisplayReport", "DivisionID", "1",
                        "StartDate", "03/31/2026", "StopDate", "03/01/2026", "AgencyOwnedCenter", "1", "DataSource", "0"))
    End Sub

    ''' <summary>April submitted on the attendance screen, an absence on the 8th: the fiscal report and its detail listing
    ''' count its attended days, for the month and to the 10th.</summary>
    <Fact>
    Public Sub FENVARIO8501CountsSubmittedAttendance()
        Dim ill = Sql("SELECT min(""AbsenceTypeID"") FROM ""tlkpAbsenceType"" WHERE ""AbsenceType"" = 'Ill (reports-c)'")
        AttendanceFeeScreenTests.EnterAttendance(Site, Kid, Prov, "04/01/2026", "04/30/2026", "04/08/2026", ill, 0)
        ' Attended: 3 days before April in the fiscal year (working), 21 of April's 22 weekdays (submitted, 8 hours each), 7 to the 10th.
        For Each c In {"FENVARIO8501DORTANORReport", "FENVARIO8501Report"}
            For Each period In {({"04/30/2026", "1 3 21 24 24", " 168.0000 0 0 0 21 0 0 21 "}), ({"04/10/2026", "1 3 7 10 10", " 56.0000 0 0 0 7 0 0 7 "})}
                Assert.Contains(period(1), ReportsATests.Texts(Fenvario(c, "DisplayReport", "1", "04/01/2026", period(0))))
                Assert.Contains("Kid" & T & ", Kim" & period(2), ReportsATests.Texts(Fenvario(c, "DisplayDetailReport", "1", "04/01/2026", period(0))))
            Next
        Next
    End Sub

    <Fact>
    Public Sub FENVARIO8501PrintsItsHeaderAndScheduledDays()
        SaveHeaderAndAccounting("FENVARIO8501Report", "SectionIIITransferFromReserveGeneralCurrent", "40", "SectionIIITransferFromReserveProfessionalDevelopmentCurrent", "2")
        AssertPdf(Fenvario("FENVARIO8501Report", "DisplayReport", "0"), "Agency " & T, "42", "22", "40.0000", "42.0000")
        ' Scheduled in March: 21 full-time days and the three-quarter one attended.
        AssertPdf(Fenvario("FENVARIO8501Report", "DisplayDetailReport", "0"), "Kid" & T & ", Kim", "21")
    End Sub

    <Fact>
    Public Sub FENVARIO9500APPrintsTheStage2Payments()
        ' Our family alone in a division of its own, in Stage 2 from Stage 1, its Stage 2 ending in May.
        Dim division = Sql("INSERT INTO ""tlkpDivision"" (""Division"", ""ReferenceNumberRequired"", ""Inactive"") VALUES ('Div " & T & "', false, false) RETURNING ""DivisionID""")
        Sql("UPDATE ""tblFamily"" SET ""DivisionID"" = " & division & ", ""Stage1Date"" = '2024-01-01', ""Stage2Date"" = '2025-01-01', ""Stage2Stop"" = '2026-05-31' WHERE ""FamilyID"" = " & Fam)
        ' February's payment (1234.56, one child) is in the fiscal year before March; the child's Stage 2 times out in the third month.
        Dim file = Report("/Reports/FENVARIO9500APReport/DisplayReport", "DivisionID", division.ToString(), "Month", "3", "Year", "2026", "DataSource", "1")
        AssertPdf(file, "3/31", "1234.5600")
        ' The cumulative boxes add this record's prior and current: 1234.56 prints as the services and payment priors and as their cumulatives.
        Assert.Equal(4, RegularExpressions.Regex.Matches(file, "\(1234\.5600\)").Count)
        ' The report's page opens the division's accounting entry.
        Assert.Contains("<h2>Accounting Entry</h2>", CallForm(Site, Site.GetPage("/Reports/FENVARIO9500APReport"), "AccountingEntry", "DivisionID", division.ToString()))
        Assert.Equal("1234.5600,0,1,1,1", Sql("SELECT concat_ws(',', ""Stage2PaymentPrior"", ""Stage2PaymentCurrent"", ""Stage2TransferFromStage1Prior"", " &
                     """Stage2PaymentChildrenPrior"", ""Stage2ChildrenTimeOutMonth3"") FROM ""srptFENVARIO9500AP""(" & division & ", '2026-03-01', '2026-03-31', 1, false)"))
    End Sub

    <Theory>
    <InlineData("FENVARIO9500AttendanceReport")>
    <InlineData("FENVARIO9500DORTANORReport")>
    Public Sub FENVARIO9500PrintsItsHeaderAndDays(controller As String)
        SaveHeaderAndAccounting(controller, "SectionIIIHeadStartCurrent", "7.25")
        AssertPdf(Fenvario(controller, "DisplayReport", "0"), "Agency " & T, "42", "22", "7.2500")
        AssertPdf(Fenvario(controller, "DisplayDetailReport", "1"), "Kid" & T & ", Kim", "8.0000")
        AssertPdf(WithOption("FENVARIO9500Format", "2", Function() Fenvario(controller, "DisplayReport", "0")), "42", "22")
    End Sub
    ''' <summary>Sets a system option (made when missing) while a report runs, then puts it back (or removes it).</summary>
    Private Function WithOption(name As String, value As String, run As Func(Of String)) As String
        Dim old = Sql("SELECT ""OptionValue"" FROM ""tlkpOption"" WHERE ""OptionName"" = '" & name & "'")
        Sql("INSERT INTO ""tlkpOption"" (""OptionName"", ""OptionValue"") SELECT '" & name & "', '" & value & "' WHERE NOT EXISTS (SELECT 1 FROM ""tlkpOption"" WHERE ""OptionName"" = '" & name & "')")
        Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '" & value & "' WHERE ""OptionName"" = '" & name & "'")
        Try
            Return run()
        Finally
            If old Is Nothing Then Sql("DELETE FROM ""tlkpOption"" WHERE ""OptionName"" = '" & name & "'") Else Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '" & old.ToString() & "' WHERE ""OptionName"" = '" & name & "'")
        End Try
    End Function

    <Fact>
    Public Sub FeeStatementAgencyLayouts()
        ' Every layout the option FamilyFeeStatement names (1 to 23) prints our family's March statement.
        For layout = 1 To 23
            Dim file = WithOption("FamilyFeeStatement", layout.ToString(), Function() Post("/Reports/FamilyFeeStatementReport/DisplayReport", "DivisionID", "1",
                "DivisionID_SubForm", "1", "FamilyID", Fam.ToString(), "Year", "2026", "Month", "3", "StartDate", "03/01/2026", "StopDate", "03/31/2026",
                "FamilyTerminationStatus", "1", "ReportHeaderVal", "1", "DueDate", "04/15/2026"))
            Assert.True(file.StartsWith("%PDF") AndAlso file.ToUpper().Contains(("Fam" & T).ToUpper()), "layout " & layout)
        Next
    End Sub

    <Fact>
    Public Sub EachFeeStatementFormatsFooterShowsTheFamilysFigures()
        ' A payment of 50 on March 15th, the family's last line: each footer shows February's 150, the 50 and March's 225.50
        ' (net of the payment 175.50, where the layout adds it to the prior charges) and the family's balance, 325.50.
        Sql("INSERT INTO ""tblARLedger"" (""LedgerID"", ""LedgerDate"", ""BatchID"", ""InvoiceID"", ""InvoiceDate"", ""FamilyID"", ""Total"", ""TransactionTypeID"", ""UserID"", ""Void"") " &
            "SELECT max(""LedgerID"") + 1, '2026-03-15', 1, min(""InvoiceID"") FILTER (WHERE ""FamilyID"" = " & Fam & "), '2026-03-15', " & Fam & ", -50, 2, 1, false FROM ""tblARLedger""")
        Dim footers As New Dictionary(Of String, String) From {
            {"0", "150.0000 175.5000 Current Charges: 325.5000 Total Amount Due:"}, {"1", "150.0000 Current Charges: 175.5000 Total Amount Due: 325.5000"},
            {"2", "150.0000 Prior Charges: 175.5000 Current Charges: 325.5000 Total Amount Due:"}, {"3", "150.0000 Prior Charges: 175.5000 Current Charges: 325.5000"},
            {"4", "100.0000 Prior charges/adjustments/payments Total Amount Due: 325.5000"}, {"5", "150.0000 Prior Charges: 175.5000 Current Charges: 325.5000"},
            {"6", "150.0000 175.5000 Current Charges: 325.5000"}, {"7", "150.0000 Prior Charges: 50.0000 - Payments: 0 Adjustments: Comments: 225.5000 + Current Charges: 325.5000"},
            {"8", "100.0000 Prior charges/adjustments/payments 325.5000 Total Amount Due:"}, {"9", "150.0000 Past Due Amount: 175.5000 Current Charges: 325.5000"},
            {"11", "150.0000 Prior Charges: 175.5000 Current Charges: 325.5000"}, {"12", "175.5000 Current Charges: 325.5000 Total Amount Due:"},
            {"13", "+ 225.5 Current Charges: 325.5 Total Amount Due:"}, {"14", "325.5000 325.5000 Total Amount Due:"}, {"17", "325.5000 325.5000 Total Amount Due:"},
            {"15", "150.0000 Prior Charges: 175.5000 Current Charges: 325.5000"}, {"16", "150 Prior Charges: - 50 Payments: 0 Adjustments: Comments: + 225.5000 Current Charges: 325.5 Total"},
            {"18", "150.0000 Prior Charges: Current Charges: 175.5000 325.5000 Total Amount Due:"}, {"20", "- 50 Payments: 0 Adjustments: Comments: + 225.5000 Current Charges: 325.5 Total"},
            {"23", "$100.00 Prior charges/adjustments/payments Total Amount Due: $325.50"}}
        For Each layout In footers
            Dim file = WithOption("FamilyFeeStatement", layout.Key, Function() Post("/Reports/FamilyFeeStatementReport/DisplayReport", "DivisionID", "1",
                "DivisionID_SubForm", "1", "FamilyID", Fam.ToString(), "Year", "2026", "Month", "3", "StartDate", "03/01/2026", "StopDate", "03/31/2026",
                "ReportHeaderVal", "1", "DueDate", "04/15/2026"))
            Assert.True(ReportsATests.Texts(file).Contains(layout.Value), "format " & layout.Key & ": " & ReportsATests.Texts(file))
        Next
        ' Beanstalk (7): each line's Balance runs on within the family, 150 prior + 150 + 75.50 = 375.50 on the Fee March line.
        Dim beanstalk = ReportsATests.Texts(WithOption("FamilyFeeStatement", "7", Function() Post("/Reports/FamilyFeeStatementReport/DisplayReport", "DivisionID", "1",
            "DivisionID_SubForm", "1", "FamilyID", Fam.ToString(), "StartDate", "03/01/2026", "StopDate", "03/31/2026", "ReportHeaderVal", "1", "DueDate", "04/15/2026")))
        Assert.True(beanstalk.Contains("375.5000"), beanstalk)
        ' ZenvoTra (19) after a previous statement of March 10th: April's statement lists the lines since (the payment, not March's fees).
        Dim since = ReportsATests.Texts(WithOption("FamilyFeeStatement", "19", Function() Post("/Reports/FamilyFeeStatementReport/DisplayReport",
            "DivisionID_SubForm", "1", "FamilyID", Fam.ToString(), "StartDate", "04/01/2026", "StopDate", "04/30/2026", "DueDate", "04/15/2026",
            "PreviousStatementDate", "03/10/2026")))
        Assert.True(since.Contains("Invoice Date 4/1/2026") AndAlso since.Contains("03/15/2026") AndAlso Not since.Contains("Fee March"), since)
        ' ValnoTia_RenroRio (20): the slip prints the comments typed on the print form.
        Assert.Contains("(Slip note)", WithOption("FamilyFeeStatement", "20", Function() Post("/Reports/FamilyFeeStatementReport/DisplayReport",
            "DivisionID_SubForm", "1", "FamilyID", Fam.ToString(), "StartDate", "03/01/2026", "StopDate", "03/31/2026", "Comments", "Slip note")))
    End Sub

    <Fact>
    Public Sub FeeStatementsPrintTheAgencysCityStateZip()
        ' The WellaTec (23), TALREVAN (4) and SELVITOR (8) layouts put the agency's city, state and ZIP+4 together as the other layouts do.
        Dim old = Sql("SELECT json_build_array(""City"", ""State"", ""ZipCode"")::text FROM ""tblAgency"" WHERE ""AgencyID"" = 1").ToString()
        Sql("UPDATE ""tblAgency"" SET ""City"" = 'Town" & T & "', ""State"" = 'CA', ""ZipCode"" = '958141234' WHERE ""AgencyID"" = 1")
        Try
            For Each layout In {"23", "4", "8"}
                AssertPdf(WithOption("FamilyFeeStatement", layout, Function() Post("/Reports/FamilyFeeStatementReport/DisplayReport", "DivisionID_SubForm", "1",
                    "FamilyID", Fam.ToString(), "StartDate", "03/01/2026", "StopDate", "03/31/2026", "DueDate", "04/15/2026", "ReportHeaderVal", "1")), "Town" & T & ", CA 95814-1234")
            Next
        Finally
            Sql("UPDATE ""tblAgency"" SET ""City"" = j->>0, ""State"" = j->>1, ""ZipCode"" = j->>2 FROM (SELECT '" & old & "'::json j) o WHERE ""AgencyID"" = 1")
        End Try
    End Sub

    <Fact>
    Public Sub ReceiptAndHourlyCountAgencyLayouts()
        AssertPdf(WithOption("FamilyFeeReceiptFormat", "2", Function() Report("/Reports/FamilyFeePaymentReceiptReport/DisplayReport", "DivisionID", "1",
                  "FamilyID", Fam.ToString(), "TransactionStartDate", "01/01/2026", "TransactionStopDate", "12/31/2026")), "Pat Fam" & T, "99-" & T, "RECEIPT")
        For Each layout In {"1", "2", "3"}
            AssertPdf(WithOption("HourlyChildCountFormat", layout, Function() Report("/Reports/HourlyChildCountReport/DisplayReport", "DivisionID", "1",
                      "ProviderID", Prov.ToString(), "AgencyOwnedCenter", "1", "StartDate", "03/02/2026", "StopDate", "03/02/2026", "ReportFormat", "0", "SortBy", "0")),
                      "Room " & T, "Kid" & T & ", Kim", "Monday 03/02/2026")
        Next
        ' The SelvaVex summary (ReportFormat 1): the classroom's children in each half hour, 1 from 8:00 to 15:30.
        Assert.Equal("0,1,1,0", Sql("SELECT concat_ws(',', ""_730"", ""_800"", ""_1530"", ""_1600"") FROM ""srptHourlyChildCount_SelvaVex_Summary""(1, " & Prov &
                     ", 0, 1, '2026-03-02', '2026-03-02', 0)"))
    End Sub
    <Fact>
    Public Sub NoticeLayoutsByTypeAndOption()
        Dim noa = CInt(Sql("SELECT ""FamilyNOAID"" FROM ""tlnkFamilyNOA"" WHERE ""TrackingNumber"" = 'NOA" & T & "' AND ""ReportFormat"" = 1"))
        ' The DALLAFEN default determination (ST110) prints the form's own fields, kept in its table.
        Sql("INSERT INTO ""tlnkFamilyNOA_DALLAFEN_Default_ST110"" (""FamilyNOAID"", ""EnclosedCalWORKsAgreement"", ""RequestReffered"", ""RequestHandlerName"", " &
            """RequestAdditionInformation"") VALUES (" & noa & ", false, true, 'Handler " & T & "', false)")
        Dim flags = {"InitialApproval", "Denied", "Change", "Recertification", "Determination", "Terminated", "PaymentChange", "DelinquentFee", "Referral",
                     "Ineligibility", "ReqRcpt", "ReqChange", "Checklist"}
        ' Notice type, the option that picks its layout, the option's value, the flag the notice carries.
        Dim cases As New List(Of String())
        For Each f In {"7", "2", "1", "6"} : cases.Add({"1", "FamilyNOAFormatZENROVEX", f, "InitialApproval"}) : Next
        For Each f In {"InitialApproval", "Change", "DelinquentFee", "Denied", "Recertification", "Terminated"} : cases.Add({"1", "FamilyNOAFormatZENROVEX", "10", f}) : Next
        For Each f In {"Change", "Denied", "InitialApproval", "Terminated", "ReqRcpt", "ReqChange", "Checklist", "PaymentChange", "Referral", "Ineligibility"}
            cases.Add({"2", "FamilyNOAFormatDALLAFEN", "8", f})
        Next
        For Each d In {"9", "5"}
            For Each f In {"Change", "Denied", "InitialApproval", "Terminated", "Determination", "PaymentChange", "Referral", "Ineligibility"}
                cases.Add({"2", "FamilyNOAFormatDALLAFEN", d, f})
            Next
        Next
        cases.AddRange({({"2", "FamilyNOAFormatDALLAFEN", "11", "InitialApproval"}), ({"2", "FamilyNOAFormatDALLAFEN", "3", "Change"}),
                        ({"3", "FamilyNOAFormatDALLAFEN", "0", "InitialApproval"}), ({"4", "FamilyNOAFormatDALLAFEN", "9", "InitialApproval"}),
                        ({"4", "FamilyNOAFormatDALLAFEN", "11", "InitialApproval"}), ({"4", "FamilyNOAFormatDALLAFEN", "0", "InitialApproval"}),
                        ({"5", "FamilyNOAFormatDALLAFEN", "0", "InitialApproval"})})
        For Each c In cases
            Sql("UPDATE ""tlnkFamilyNOA"" SET ""ReportFormat"" = " & c(0) & ", " & String.Join(", ", flags.Select(Function(f) """" & f & """ = " & (f = c(3)).ToString())) &
                " WHERE ""FamilyNOAID"" = " & noa)
            Dim file = WithOption(c(1), c(2), Function() Post("/Reports/FamilyNOAReport/DisplayReport", "ID", noa.ToString()))
            Assert.True(file.StartsWith("%PDF"), String.Join(" ", c) & ": " & file.Substring(0, Math.Min(300, file.Length)))
            If c(2) = "5" AndAlso c(3) = "Determination" Then Assert.Contains("(Handler " & T & ")", file)
        Next
    End Sub
    ''' <summary>Bulk DALLAFEN notices (type 2) in the layouts the option FamilyNOAFormatDALLAFEN picks: the Consortium layout (3),
    ''' the standard layouts (5) of a denial (ST111) and a change (ST114) and VALSATRO's approval (11, ST112), each printing the family's notice.</summary>
    <Theory>
    <InlineData("3", "Change")>
    <InlineData("5", "Denied")>
    <InlineData("5", "Change")>
    <InlineData("11", "InitialApproval")>
    Public Sub BulkNoticesInTheDALLAFENLayouts(format As String, action As String)
        Dim file = WithOption("FamilyNOAFormatDALLAFEN", format, Function() Post("/Reports/FamilyNOAReport/DisplayNOABulk", "CalledFrom", "ARAging",
            "FamilyNOATypeID", "2", "EffectiveDate", "03/31/2026", "AppealDate", "04/20/2026", "PrintAddress", "1", "DivisionID", "1", "FamilyID", Fam.ToString(),
            "ShowTerminated", "0", "NOADate", "03/31/2026", "GivenDate", "03/31/2026", "NOAText", "Notice " & T, action, "true", "Mailed", "true"))
        AssertPdf(file, "Pat Fam" & T)
    End Sub

    ''' <summary>Bulk family letters (type 6) print the family's ID in the page footer, for the external distributors.</summary>
    <Fact>
    Public Sub BulkFamilyLettersShowTheFamilyID()
        Dim file = Post("/Reports/FamilyNOAReport/DisplayNOABulk", "CalledFrom", "ARAging", "FamilyNOATypeID", "6", "EffectiveDate", "03/31/2026",
            "AppealDate", "04/20/2026", "PrintAddress", "1", "DivisionID", "1", "FamilyID", Fam.ToString(), "ShowTerminated", "0", "NOADate", "03/31/2026",
            "GivenDate", "03/31/2026", "NOAText", "Letter " & T, "Mailed", "true")
        AssertPdf(file, "Family ID:")
    End Sub

    ''' <summary>The standard DALLAFEN referral (ST1-09) and ineligibility (ST1-16) letters greet the parent by name.</summary>
    <Theory>
    <InlineData("Referral", "\(Dear\) Tj ET\s+BT [^(]*\(Pat Fam{T}\) Tj")>
    <InlineData("Ineligibility", "\(Dear Pat Fam{T}, \) Tj")>
    Public Sub DALLAFENLettersGreetTheParent(action As String, greeting As String)
        Dim noa = Sql("SELECT ""FamilyNOAID"" FROM ""tlnkFamilyNOA"" WHERE ""TrackingNumber"" = 'NOA" & T & "' AND ""ReportFormat"" = 1").ToString()
        Sql("UPDATE ""tlnkFamilyNOA"" SET ""ReportFormat"" = 2, ""InitialApproval"" = false, """ & action & """ = true WHERE ""FamilyNOAID"" = " & noa)
        Assert.Matches(greeting.Replace("{T}", T), WithOption("FamilyNOAFormatDALLAFEN", "5", Function() Post("/Reports/FamilyNOAReport/DisplayReport", "ID", noa)))
    End Sub

    ''' <summary>A bulk notice of a family whose document language is Spanish prints in Spanish and keeps the language, as the Add screen does.</summary>
    <Fact>
    Public Sub BulkNoticeInTheFamilysDocumentLanguage()
        Dim spanish = Sql("INSERT INTO ""tlkpNativeLanguage"" (""NativeLanguage"") VALUES ('Spanish') RETURNING ""NativeLanguageID""").ToString()
        Sql("UPDATE ""tblFamily"" SET ""DocumentLanguageID"" = " & spanish & " WHERE ""FamilyID"" = " & Fam)
        AssertPdf(WithOption("FamilyNOAFormatZENROVEX", "7", Function() Post("/Reports/FamilyNOAReport/DisplayNOABulk", "CalledFrom", "ARAging",
            "FamilyNOATypeID", "1", "EffectiveDate", "03/31/2026", "AppealDate", "04/20/2026", "PrintAddress", "1", "DivisionID", "1", "FamilyID", Fam.ToString(),
            "ShowTerminated", "0", "NOADate", "03/31/2026", "GivenDate", "03/31/2026", "NOAText", "Lang " & T, "InitialApproval", "true", "Mailed", "true")),
            "1.A. Solicitud de servicios")
        Assert.Equal(spanish, Sql("SELECT ""DocumentLanguageID"" FROM ""tlnkFamilyNOA"" WHERE ""NOAText"" = 'Lang " & T & "'").ToString())
    End Sub

    ''' <summary>An eligibility notice (type 4) in ELRATIA's layout (DALLAFEN format 9) for a family whose document language is Spanish prints in Spanish.</summary>
    <Fact>
    Public Sub ELRATIAEligibilityNoticeInSpanish()
        Dim noa = Sql("SELECT ""FamilyNOAID"" FROM ""tlnkFamilyNOA"" WHERE ""TrackingNumber"" = 'NOA" & T & "' AND ""ReportFormat"" = 1").ToString()
        Dim spanish = Sql("INSERT INTO ""tlkpNativeLanguage"" (""NativeLanguage"") VALUES ('Spanish') RETURNING ""NativeLanguageID""").ToString()
        Sql("UPDATE ""tlnkFamilyNOA"" SET ""ReportFormat"" = 4, ""DocumentLanguageID"" = " & spanish & " WHERE ""FamilyNOAID"" = " & noa)
        AssertPdf(WithOption("FamilyNOAFormatDALLAFEN", "9", Function() Post("/Reports/FamilyNOAReport/DisplayReport", "ID", noa)), "CalWORKs Cuidado Infantil - Stage 1", "Kim Kid" & T)
    End Sub

    ''' <summary>A notice in the state's layout (type 5) for a family added on its screen, with no fee on record, prints from the notices page.</summary>
    <Fact>
    Public Sub ANewFamilysNoticeWithoutAFeePrints()
        Dim family = System.Text.RegularExpressions.Regex.Match(Site.Post("/CaseManagement/Family/Create", "PrimaryFirstName", "Ann", "PrimaryLastName", "New" & T), "<h2>Family (\d+):").Groups(1).Value
        Site.Post("/CaseManagement/FamilyNOA/Create", "FamilyID", family, "NOADate", "03/01/2026", "EffectiveDate", "03/15/2026", "AppealDate", "03/20/2026",
                  "NOAText", "Fresh " & T, "FamilyNOATypeID", "5")
        Dim noa = Sql("SELECT ""FamilyNOAID"" FROM ""tlnkFamilyNOA"" WHERE ""FamilyID"" = " & family).ToString()
        Dim file = CallForm(Site, Site.GetPage("/Reports/FamilyNOAReport"), "FamilyNOAReport/DisplayReport", "ID", noa)
        Assert.Contains("%PDF", file)
        Assert.Contains("Fresh " & T, file)
    End Sub

    <Fact>
    Public Sub BulkNoticesAndSignature()
        ' Delinquent fee notices for the families owing at the end of March (ours alone, by its ID): made and printed together.
        Dim bulk = Site.GetPage("/Reports/FamilyNOAReport/Bulk?calledFrom=ARAging")
        Assert.Contains("name=""CalledFrom"" value=""ARAging""", bulk)
        ' The termination filters come with one of the values that Bulk converts (0 both, 1 active, 2 terminated).
        Assert.Contains("<select id=""ShowTerminated"" name=""ShowTerminated""><option value=""0"">Both</option><option value=""1"">Active</option>", bulk)
        AssertPdf(Post("/Reports/FamilyNOAReport/DisplayNOABulk", "CalledFrom", "ARAging", "FamilyNOATypeID", "1", "EffectiveDate", "03/31/2026",
                       "AppealDate", "04/20/2026", "PrintAddress", "1", "DivisionID", "1", "FamilyID", Fam.ToString(), "ShowTerminated", "0", "NOADate", "03/31/2026",
                       "GivenDate", "03/31/2026", "NOAText", "Owed " & T, "DelinquentFee", "true", "Mailed", "true"), "Pat Fam" & T, "Owed " & T)
        Assert.Equal(1, CInt(Sql("SELECT count(*) FROM ""tlnkFamilyNOA"" WHERE ""FamilyID"" = " & Fam & " AND ""NOAText"" = 'Owed " & T & "' AND ""DelinquentFee""")))
        ' The signature is kept for the notice printed last in the session.
        Dim noa = Sql("SELECT ""FamilyNOAID"" FROM ""tlnkFamilyNOA"" WHERE ""TrackingNumber"" = 'NOA" & T & "' AND ""ReportFormat"" = 1")
        Dim notices = Site.GetPage("/Reports/FamilyNOAReport")
        CallForm(Site, notices, "FamilyNOAReport/DisplayReport", "ID", noa.ToString())
        Dim sign = Site.GetPage(System.Text.RegularExpressions.Regex.Match(notices, "href=""([^""]+/SignatureCriteriaForm)""").Groups(1).Value)
        Assert.Contains("Success", CallForm(Site, sign, "SaveSignature", "Signature", "data:image/png;base64,iVBORw0KGgo" & T))
        Assert.Equal("data:image/png;base64,iVBORw0KGgo" & T, Sql("SELECT ""Image"" FROM ""tlnkFamilyNOAImage"" WHERE ""FamilyNOAID"" = " & noa))
    End Sub
End Class

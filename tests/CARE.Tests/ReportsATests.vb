Imports System.Data.SqlClient
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports CAREData

''' <summary>
''' Reports over HTTP on the started site: each test posts a report's criteria form and reads its own
''' rows (ReportsAData.sql, under a unique tag) back from the file that comes back (the PDF stand-in writes each text
''' as "(text) Tj"); then the calculations that the report procedures carry.
''' </summary>
<Collection("Site")>
Public Class ReportsATests
    Private ReadOnly Site As SiteFixture
    Private ReadOnly T As String = "R" & Guid.NewGuid().ToString("N").Substring(0, 7)
    Private ReadOnly Prov, Fam, Kid, Sch, Prog, Ctl As Integer

    Public Sub New(site As SiteFixture)
        Me.Site = site
        Sql(File.ReadAllText(Path.Combine(site.Root, "tests", "CARE.Tests", "ReportsAData.sql")).Replace("__T__", T))
        Prov = Sql("SELECT ""ProviderID"" FROM ""tblProvider"" WHERE ""ProviderName"" = 'Provider " & T & "'")
        Fam = Sql("SELECT ""FamilyID"" FROM ""tblFamily"" WHERE ""PrimaryLastName"" = 'Fam" & T & "'")
        Kid = Sql("SELECT ""ChildID"" FROM ""tblChild"" WHERE ""LastName"" = 'Kid" & T & "'")
        Sch = Sql("SELECT ""ScheduleID"" FROM ""tblSchedule"" WHERE ""ChildID"" = " & Kid)
        Prog = Sql("SELECT ""ProgramID"" FROM ""tblProgram"" WHERE ""ProgramName"" = 'Program " & T & "'")
        Ctl = Sql("SELECT ""ControlNumber"" FROM ""tblTimeSheet"" WHERE ""ChildID"" = " & Kid)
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

    ''' <summary>Posts a report form; the file's text.</summary>
    Private Function Report(path As String, ParamArray fields As String()) As String
        Page(path.Substring(0, path.LastIndexOf("/"c)))
        Return Encoding.UTF8.GetString(Site.FetchBytes(Site.Cookies, path, SiteFixture.Form(fields)))
    End Function

    Private Function Page(path As String) As String
        Return Site.Fetch(Site.Cookies, path, Nothing)
    End Function

    Private Shared Sub AssertPdf(file As String, ParamArray texts As String())
        Assert.Contains("%PDF", file)
        For Each s In texts
            Assert.Contains("(" & s & ")", file)
        Next
    End Sub

    <Fact>
    Public Sub The1099FormsPrintAndExportThePayee()
        Dim criteria = {"DivisionID", "0", "ProviderID", Prov.ToString(), "StartDate", "01/01/2026", "StopDate", "12/31/2026", "PaymentSource", "1", "DataSource", "1", "PrintAddress", "1"}
        AssertPdf(Report("/Reports/_1099MISCReport/DisplayReport", criteria), "Payee " & T, "1234.5600", "99-" & T)
        Assert.Contains("Payee " & T & ",AP" & T, Report("/Reports/_1099NECReport/DisplayReport", criteria.Concat({"isExcelExport", "1"}).ToArray()))
        Assert.Contains("99-" & T.ToUpper() & ",PAYEE " & T.ToUpper() & ",1 MAIN ST", Report("/Reports/_1099MISCReport/Export", criteria))
        ' The minimum payment leaves the provider out.
        Assert.DoesNotContain("Payee " & T, Report("/Reports/_1099NECReport/DisplayReport", criteria.Concat({"MinimumPayment", "5000"}).ToArray()))
    End Sub

    ''' <summary>The 1099 forms as they come (the minimum and the dates empty) print and export the provider: an empty minimum is none;
    ''' the export's empty leading fields keep their commas.</summary>
    <Fact>
    Public Sub The1099FormsAsTheyComePrintAndExport()
        Dim criteria = {"DivisionID", "0", "ProviderID", Prov.ToString(), "MinimumPayment", "", "StartDate", "", "StopDate", "", "PaymentSource", "1", "DataSource", "1", "PrintAddress", "1"}
        AssertPdf(Report("/Reports/_1099MISCReport/DisplayReport", criteria), "Payee " & T)
        AssertPdf(Report("/Reports/_1099NECReport/DisplayReport", criteria), "Payee " & T)
        ' Each row keeps its eight fields where the first are empty (the seed's agency has no federal ID).
        For Each export In {"/Reports/_1099MISCReport/Export", "/Reports/_1099NECReport/Export"}
            Dim row = Report(export, criteria).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Single(Function(l) l.Contains(",PAYEE " & T.ToUpper() & ","))
            Assert.Equal(8, row.Split(","c).Length)
        Next
    End Sub

    <Fact>
    Public Sub ScheduleMaxHoursCountOnlyTheRowsOfTheirPaymentType()
        ' The schedule's working copy has a 12-hour day of its payment type: over a 10-hour day for that type, not for another.
        Sql("INSERT INTO ""tmpScheduleDetail"" (""ScheduleID"", ""PaymentTypeID"", ""Variable"", ""Hours"", ""WeeklyHours"", ""Evening"", ""Weekend"", ""Breakfast"", ""Lunch"", ""Snack"", ""Dinner"", ""FixedFee"") " &
            "SELECT ""ScheduleID"", ""PaymentTypeID"", false, 12, 60, false, false, false, false, false, false, false FROM ""tblScheduleDetail"" WHERE ""ScheduleID"" = " & Sch)
        Dim count = "SELECT ""sfrmSchedule_ValidateMaxHoursPer{0}""(" & Sch & ", {1}, '{2}')"
        Assert.Equal(1, Sql(String.Format(count, "Day", 10, "C" & T)))
        Assert.Equal(0, Sql(String.Format(count, "Day", 10, "X" & T)))
        Assert.Equal(0, Sql(String.Format(count, "Week", 50, "X" & T)))
    End Sub

    <Fact>
    Public Sub AccrualSummaryPrintsTheProgramsPayments()
        AssertPdf(Report("/Reports/AccrualSummaryReport/DisplayReport", "DivisionID", "0", "Year", "2026", "Month", "3", "ProgramID", Prog.ToString()),
                  "Program " & T, "1234.5600")
    End Sub

    <Fact>
    Public Sub ACF700_AndItsDateChecks()
        AssertPdf(Report("/Reports/ACF700Report/DisplayReport", "DivisionID", "1", "StartDate", "01/01/2026", "StopDate", "12/31/2026"), "Children served")
        ' The dates and the division posted select the payments: none in 2019, none in a division that has none.
        AssertPdf(Report("/Reports/ACF700Report/DisplayReport", "DivisionID", "1", "StartDate", "01/01/2019", "StopDate", "12/31/2019"), "There is no data for the criteria you entered for this report.")
        AssertPdf(Report("/Reports/ACF700Report/DisplayReport", "DivisionID", "99", "StartDate", "01/01/2026", "StopDate", "12/31/2026"), "There is no data for the criteria you entered for this report.")
        Assert.Contains("You must enter a start date.", Report("/Reports/ACF700Report/DisplayReport", "DivisionID", "1", "StopDate", "12/31/2026"))
        Assert.Contains("Stop date must be on or after start date.", Report("/Reports/ACF700Report/DisplayReport", "DivisionID", "1", "StartDate", "12/31/2026", "StopDate", "01/01/2026"))
    End Sub

    ''' <summary>The ACF700's hours per child are read from the attendance submitted (moved to the history) as from the working one; row 2b
    ''' counts children, not amounts.</summary>
    <Fact>
    Public Sub ACF700_HoursOfSubmittedAttendance()
        ' The family in a division of its own, its provider a child's home (H); February's 13 hours submitted.
        Dim division = Sql("WITH d AS (INSERT INTO ""tlkpDivision"" (""Division"", ""ReferenceNumberRequired"", ""Inactive"") VALUES ('Div " & T & "', false, false) RETURNING ""DivisionID""), " &
                           "t AS (INSERT INTO ""tlkpProviderType"" (""ProviderType"", ""ProviderTypeCode"", ""ProviderTypeExempt"") VALUES ('Home " & T & "', 'H', false) RETURNING ""ProviderTypeID""), " &
                           "p AS (UPDATE ""tblProvider"" SET ""ProviderTypeID"" = (SELECT ""ProviderTypeID"" FROM t) WHERE ""ProviderID"" = " & Prov & "), " &
                           "f AS (UPDATE ""tblFamily"" SET ""DivisionID"" = (SELECT ""DivisionID"" FROM d) WHERE ""FamilyID"" = " & Fam & ") SELECT ""DivisionID"" FROM d").ToString()
        Sql("SELECT ""sfrmAttendanceEntry_SubmitAttendance""(" & Kid & ", " & Prov & ", '2026-02-01', '2026-02-28')")
        Dim acf700 = Report("/Reports/ACF700Report/DisplayReport", "DivisionID", division, "StartDate", "02/01/2026", "StopDate", "02/28/2026")
        AssertPdf(acf700, "13.00")
        ' Row 2b counts the children of each setting: the amount paid (1234.56) is not among them.
        Assert.DoesNotContain("(1234.5600)", acf700)
    End Sub

    <Fact>
    Public Sub AttendanceReportsPrintTheChildsCounts()
        Dim criteria = {"DivisionID", "0", "StartDate", "02/01/2026", "StopDate", "02/28/2026", "ProviderID", Prov.ToString(), "DataSource", "1"}
        AssertPdf(Report("/Reports/ADAComplianceReport/DisplayReport", criteria), "Kid" & T & ", Kim", "Room " & T, "P" & T)
        AssertPdf(Report("/Reports/AttendanceBreakdownReport/DisplayReport", criteria), "Kid" & T & ", Kim", "Room " & T)
        AssertPdf(Report("/Reports/AttendanceSummaryReport/DisplayReport", criteria), "Kid" & T & ", Kim", "1.75")
        AssertPdf(Report("/Reports/AverageDailyAttendanceReport/DisplayReport", criteria), "Program " & T, "1.00")
        ' The dates that the report converts are refused empty on its page.
        Assert.Contains("name=""StartDate"" data-required=""data-required""", Page("/Reports/AverageDailyAttendanceReport"))
    End Sub

    ''' <summary>Beside the world's Monday–Friday child, a Monday/Wednesday/Friday one made on the child and schedule screens;
    ''' April 2026 entered on the attendance screen: hers submitted with an excused and an unexcused absence, his left
    ''' working with an excused absence whose hours stayed (the logic check keeps it from being submitted).</summary>
    <Fact>
    Public Sub DaysAreTheSchedulesAndAbsencesEnteredOnTheAttendanceScreenCount()
        Dim mia = ChildProviderData.NewChild(Site, Fam, "Mia" & T)
        Dim schedule = ChildProviderData.NewSchedule(Site, mia, Prov, "01/01/2026")
        Dim route = "/CaseManagement/Schedule/" & schedule & "/Enrollment/"
        Site.Post(route & "0/Create/C" & T, "ScheduleID", schedule.ToString(), "PaymentTypeID", Sql("SELECT ""PaymentTypeID"" FROM ""tlkpPaymentType"" WHERE ""PaymentTypeCode"" = 'C" & T & "'").ToString(),
                  "ProgramID", Prog.ToString(), "StartTime", "08:00", "StopTime", "16:00", "Hours", "8", "WeeklyHours", "24", "FullTimeRate", "50", "Monday", "true", "Wednesday", "true", "Friday", "true")
        Site.Fetch(Site.Cookies, route & "SaveScheduleChanges/0", "RegularCertificateNotes=&VacationCertificateNotes=&ScheduleAlerts=")
        Dim ill = Sql("SELECT min(""AbsenceTypeID"") FROM ""tlkpAbsenceType"" WHERE ""AbsenceType"" = 'Ill'")
        Dim unexcused = Sql("SELECT coalesce(min(""AbsenceTypeID""), 0) FROM ""tlkpAbsenceType"" WHERE ""AbsenceType"" = 'No show'")
        If unexcused = 0 Then unexcused = Sql("INSERT INTO ""tlkpAbsenceType"" (""AbsenceType"", ""AbsenceTypeCode"", ""Excused"", ""AbsenceTypeInactive"") VALUES ('No show', 'N', false, false) RETURNING ""AbsenceTypeID""")
        AttendanceFeeScreenTests.EnterAttendance(Site, mia, Prov, "04/01/2026", "04/30/2026", "04/08/2026", ill, 0, "04/15/2026", unexcused, 0)
        Assert.Contains("""success"":""-2""", AttendanceFeeScreenTests.EnterAttendance(Site, Kid, Prov, "04/01/2026", "04/30/2026", "04/07/2026", ill, 8))
        ' April: 22 weekdays and 13 Mondays, Wednesdays and Fridays; each row's enrolled, present, excused and unexcused days
        ' first, its CDEs (full-time days) and the days of the month it was not enrolled last.
        Dim april = Texts(Report("/Reports/AttendanceSummaryReport/DisplayReport", "DivisionID", "0", "StartDate", "04/01/2026", "StopDate", "04/30/2026", "ProviderID", Prov.ToString()))
        Assert.Contains("Kid" & T & ", Kim 22 21 1 P" & T & " 0 22 21 0 0 0 21.00 0 8", april)
        Assert.Contains("Tester, Mia" & T & " 13 11 1 P" & T & " 0 12 11 0 0 1 11.00 1 17", april)
        ' To the 10th: 8 and 5 days, one excused absence each.
        Dim early = Texts(Report("/Reports/ADAComplianceReport/DisplayReport", "DivisionID", "0", "StartDate", "04/01/2026", "StopDate", "04/10/2026", "ProviderID", Prov.ToString(), "DataSource", "1"))
        Assert.Contains("Kid" & T & ", Kim P" & T & " 8 8 7 1 0 8 7 0 0 0 7 0 2 87.5%", early)
        Assert.Contains("Tester, Mia" & T & " P" & T & " 5 5 4 1 0 5 4 0 0 0 4 0 5 80%", early)
    End Sub

    ''' <summary>The texts a PDF shows, in the order it draws them, a space between.</summary>
    Friend Shared Function Texts(file As String) As String
        Assert.Contains("%PDF", file)
        Return String.Join(" ", Regex.Matches(file, "\(([^)]*)\) Tj").Cast(Of Match)().Select(Function(m) m.Groups(1).Value))
    End Function

    <Fact>
    Public Sub AdmissionAgreementPrintsInEachLayout()
        For Each layout In {"1", "2", "3"}
            AssertPdf(Report("/Reports/AdmissionAgreementReport/DisplayReport", "ScheduleID", Sch.ToString(), "ReportFormat", layout), "Kim Kid" & T, "Provider " & T)
        Next
    End Sub

    <Fact>
    Public Sub SetupListingsPrintTheirRows()
        For Each listing In {"AgencyReport", "BankAccountReport", "BillingCategoryReport"}
            Assert.Contains("action=""/Reports/" & listing & "/DisplayReport""", Page("/Reports/" & listing))
        Next
        AssertPdf(Report("/Reports/AgencyReport/DisplayReport"), "Child Care Agency")
        AssertPdf(Report("/Reports/BankAccountReport/DisplayReport"), "Bank " & T, "555" & T)
        AssertPdf(Report("/Reports/BillingCategoryReport/DisplayReport"), "Billing " & T)
    End Sub

    <Fact>
    Public Sub AgencyVoucherSummaryExportHoldsTheProvidersTotals()
        Assert.Contains("name=""FiscalStartDate"" value=""07/01/2026", Page("/Reports/AgencyVoucherSummaryReport"))
        Assert.Contains("Provider " & T & ",1,1,1234.5600,1234.5600", Report("/Reports/AgencyVoucherSummaryReport/Export", "DivisionID", "0", "ProviderID", Prov.ToString(),
            "ReportDate", "06/30/2026", "FiscalStartDate", "07/01/2025", "FiscalStopDate", "06/30/2026", "isExcelExport", "1"))
    End Sub

    <Fact>
    Public Sub AnnualImmunizationPrintsTheProvider()
        AssertPdf(Report("/Reports/AnnualImmunizationReport/DisplayReport", "DivisionID", "0", "ProviderID", Prov.ToString(), "StartDate", "01/01/2026",
                         "StopDate", "12/31/2026", "ReportFormat", "1"), "Provider " & T, "Town" & T)
    End Sub

    <Fact>
    Public Sub FamilyFeeAgingAndLedgerPrintTheFamily()
        ' A payment plan of two installments (sfrmFamily_subPaymentPlan_InvoiceBalance, as the plan screens post it).
        Sql("SELECT ""sfrmFamily_subPaymentPlan_InvoiceBalance""(" & Fam & ", " & Fam & ", '2026-05-01', '2026-05-01', '', 2, 60, 1)")
        AssertPdf(Report("/Reports/ARAgingReport/DisplayReport", "DivisionID", "0", "FamilyID", Fam.ToString(), "EffectiveDate", "06/01/2026"), "Fam" & T & ", Pat")
        AssertPdf(Report("/Reports/ARTransactionReport/DisplayReport", "DivisionID", "0", "FamilyID", Fam.ToString(), "StartDate", "01/01/2026", "StopDate", "12/31/2026",
                         "ShowTotalPaymentsByProgram", "true"), "Kid" & T & ", Kim", "Receipt " & T, "40.0000",
                  "Payment plan " & Fam & ": payment 2 of 2")
    End Sub

    ''' <summary>The aging's Language choice goes by the family's document language, as the bulk notices made from it print.</summary>
    <Fact>
    Public Sub AgingLanguageIsTheDocumentLanguage()
        Sql("UPDATE ""tblFamily"" SET ""DocumentLanguageID"" = (SELECT ""NativeLanguageID"" FROM ""tlkpNativeLanguage"" WHERE ""NativeLanguage"" = 'Spanish' LIMIT 1) WHERE ""FamilyID"" = " & Fam)
        AssertPdf(Report("/Reports/ARAgingReport/DisplayReport", "DivisionID", "0", "FamilyID", Fam.ToString(), "EffectiveDate", "06/01/2026", "Language", "1"), "Fam" & T & ", Pat")
        Assert.DoesNotContain("Fam" & T, Report("/Reports/ARAgingReport/DisplayReport", "DivisionID", "0", "FamilyID", Fam.ToString(), "EffectiveDate", "06/01/2026", "Language", "0"))
    End Sub

    ''' <summary>Loads a second world of ReportsAData.sql (tag T &amp; "b"); its family's ID.</summary>
    Private Function SecondFamily() As Integer
        Sql(File.ReadAllText(Path.Combine(Site.Root, "tests", "CARE.Tests", "ReportsAData.sql")).Replace("__T__", T & "b"))
        Return Sql("SELECT ""FamilyID"" FROM ""tblFamily"" WHERE ""PrimaryLastName"" = 'Fam" & T & "b'")
    End Function

    <Fact>
    Public Sub AgingCountsTheFamiliesThatTheCriteriaSelect()
        ' A second family with an invoice, under our specialist: one family for our family, two for the specialist.
        Dim other = SecondFamily()
        Sql("UPDATE ""tlnkFamilySpecialist"" SET ""SpecialistID"" = (SELECT ""SpecialistID"" FROM ""tlkpSpecialist"" WHERE ""LastName"" = 'Spec" & T & "') WHERE ""FamilyID"" = " & other)
        For Each run In {New With {.Field = "FamilyID", .Value = Fam, .Count = 1},
                         New With {.Field = "SpecialistID", .Value = CInt(Sql("SELECT ""SpecialistID"" FROM ""tlkpSpecialist"" WHERE ""LastName"" = 'Spec" & T & "'")), .Count = 2}}
            Assert.Matches("\(" & run.Count & "\) Tj ET\s+BT [^(]*\(Total Family Count:\) Tj", Report("/Reports/ARAgingReport/DisplayReport", "DivisionID", "0",
                           run.Field, run.Value.ToString(), "EffectiveDate", "06/01/2026"))
        Next
    End Sub

    <Fact>
    Public Sub TheAgingsExportButtonExportsTheFamily()
        Dim export = Regex.Match(Page("/Reports/ARAgingReport"), "formaction=""([^""]+)"" value=""Export""").Groups(1).Value
        Dim file = Site.FetchBytes(Site.Cookies, export, SiteFixture.Form("DivisionID", "0", "FamilyID", Fam.ToString(), "EffectiveDate", "06/01/2026"))
        Using book As New OfficeOpenXml.ExcelPackage(New MemoryStream(file))
            Assert.Contains("Fam" & T & ", Pat", book.Workbook.Worksheets(1).Cells.Select(Function(c) c.Text))
        End Using
    End Sub

    <Fact>
    Public Sub AttendanceEnrollmentAndExceptionsPrintTheChild()
        Dim criteria = {"DivisionID", "0", "StartDate", "02/01/2026", "StopDate", "02/28/2026", "ProviderID", Prov.ToString()}
        AssertPdf(Report("/Reports/AttendanceEnrollmentReport/DisplayReport", criteria), "Kid" & T & ", Kim", "Ill", "-3.0000")
        AssertPdf(Report("/Reports/AttendanceExceptionReport/DisplayReport", criteria.Concat({"ManualEntriesFrom", "1"}).ToArray()), "Kid" & T & ", Kim", "True")
    End Sub

    <Fact>
    Public Sub AttendanceHistoryPrintsItsDaysAndCalculation()
        Dim criteria = {"ChildID", Kid.ToString(), "ProviderID", Prov.ToString(), "StartDate", "02/01/2026", "StopDate", "02/28/2026"}
        AssertPdf(Report("/Reports/AttendanceHistoryReport/DisplayReport", criteria), "Kid" & T & ", Kim", "Room " & T, "5.0000")
        Dim payment = Report("/Reports/AttendanceHistoryReport/DisplayReport_ProviderPayment", criteria)
        AssertPdf(payment, "08:00 AM-04:00 PM", "Ill", "13.0000")
        ' The calculation line prints its payment type (drawn after its total).
        Assert.Contains("1234.5600 Care " & T, Texts(payment))
    End Sub

    ''' <summary>April submitted on the attendance screen, 8 hours a weekday but an absence on the 8th: the payment entry
    ''' calendar shows its hours, for the month and to the 10th.</summary>
    <Fact>
    Public Sub PaymentEntryCalendarShowsSubmittedAttendance()
        Dim ill = Sql("SELECT min(""AbsenceTypeID"") FROM ""tlkpAbsenceType"" WHERE ""AbsenceType"" = 'Ill'")
        AttendanceFeeScreenTests.EnterAttendance(Site, Kid, Prov, "04/01/2026", "04/30/2026", "04/08/2026", ill, 0)
        Dim criteria = {"ChildID", Kid.ToString(), "ProviderID", Prov.ToString(), "StartDate", "04/01/2026", "StopDate", "04/30/2026"}
        Dim april = Texts(Report("/Reports/AttendanceHistoryReport/DisplayReport_ProviderPayment", criteria))
        Assert.Contains("Tue 4/7/2026 12:00:00 AM 8.0000 0 8.0000 0.00 Ill Wed 4/8/2026 12:00:00 AM 0.0000 0 0.0000", april)
        Assert.Contains("168.0000 Calculation Grand Total 168.0000", april)
        criteria(7) = "04/10/2026"
        Assert.Contains("56.0000 Calculation Grand Total 56.0000", Texts(Report("/Reports/AttendanceHistoryReport/DisplayReport_ProviderPayment", criteria)))
    End Sub

    <Fact>
    Public Sub ThePaymentEntrysAttendancePagePrintsItsHistory()
        Dim form = Regex.Match(Page($"/ProviderPayment/ProviderPaymentEntry/Attendance?childID={Kid}&providerID={Prov}&startDate=02/01/2026&stopDate=02/28/2026&setDefault=true"),
                               "<form method=""post"" action=""([^""]+DisplayReport_ProviderPayment)""[\s\S]*?</form>")
        Dim fields = Regex.Matches(form.Value, "name=""(\w+)"" value=""([^""]*)""").Cast(Of Match)().SelectMany(Function(m) {m.Groups(1).Value, Net.WebUtility.HtmlDecode(m.Groups(2).Value)})
        AssertPdf(Encoding.UTF8.GetString(Site.FetchBytes(Site.Cookies, form.Groups(1).Value, SiteFixture.Form(fields.ToArray()))), "08:00 AM-04:00 PM", "Ill", "13.0000")
    End Sub

    <Fact>
    Public Sub TheAttendanceHistoryShownPrintsItsHistory()
        Dim shown = CallForm(Site, Page("/AttendanceTracking/AttendanceHistory?AttendanceView=1"), "ShowDetail", "ChildID", Kid.ToString(), "ProviderID", Prov.ToString(),
                             "StartDate", "02/01/2026", "StopDate", "02/28/2026")
        AssertPdf(CallForm(Site, shown, "AttendanceHistoryReport/DisplayReport"), "Kid" & T & ", Kim", "Room " & T, "5.0000")
    End Sub

    <Fact>
    Public Sub AttendanceHoursByMonthPrintsTheMonthsHours()
        AssertPdf(Report("/Reports/AttendanceHoursByMonthReport/DisplayReport", "StartDate", "01/01/2026", "StopDate", "03/31/2026", "SortGroupBy", "1",
                         "FamilyID", Fam.ToString()), "Fam" & T & ", Pat", "02/2026", "13.0000", "6.50")
    End Sub

    <Fact>
    Public Sub AttendanceSheetBatchesAndStatusPrintTheReceivedSheet()
        AssertPdf(Report("/Reports/AttendanceSheetBatchReport/DisplayReport", "TimeSheetControlNumber", Ctl.ToString(), "DivisionID", "0"), "Kid" & T & ", Kim", "Received " & T)
        AssertPdf(Report("/Reports/AttendanceSheetStatusReport/DisplayReport", "DivisionID", "0", "ProviderID", Prov.ToString()), "Kid" & T & ", Kim", "Received " & T)
    End Sub

    ''' <summary>The provider's payment technician is a specialist (the criteria's list): the status prints the specialist's name.</summary>
    <Fact>
    Public Sub TheStatusPrintsThePaymentTechniciansName()
        Dim spec = Sql("SELECT ""SpecialistID"" FROM ""tlkpSpecialist"" WHERE ""LastName"" = 'Spec" & T & "'").ToString()
        Sql("UPDATE ""tblProvider"" SET ""PaymentTechnician"" = " & spec & " WHERE ""ProviderID"" = " & Prov)
        AssertPdf(Report("/Reports/AttendanceSheetStatusReport/DisplayReport", "DivisionID", "0", "ProviderID", Prov.ToString(), "PaymentTechnicianIDList", spec), "Sam Spec" & T)
    End Sub

    <Fact>
    Public Sub AttendanceSheetsPrintAndCountTheirMonths()
        Dim criteria = {"DivisionID", "0", "ProviderID", Prov.ToString(), "StartDate", "03/01/2026", "StopDate", "04/30/2026", "DueDate", "05/05/2026"}
        AssertPdf(Report("/Reports/AttendanceSheetReport/DisplayReport", criteria), "Kid" & T & ", Kim", "March 2026", "April 2026")
        Assert.Contains("""count"":2", Report("/Reports/AttendanceSheetReport/Count", criteria))
        ' February's sheet was printed already: counted only with the reprints.
        AssertPdf(Report("/Reports/AttendanceSheetReport/PrintCountByProviderReport", "DivisionID", "0", "ProviderID", Prov.ToString(), "StartDate", "02/01/2026",
                         "StopDate", "04/30/2026", "IncludePreviouslyPrintedAttendanceSheets", "true"), "Provider " & T, "3")
    End Sub

    <Fact>
    Public Sub TheSheetsPageOpensTheCountByProviderPage()
        Dim counts = CallForm(Site, Page("/Reports/AttendanceSheetReport"), "/CountByProvider", "TALREVANFormatID", "0")
        AssertPdf(CallForm(Site, counts, "PrintCountByProviderReport", "ProviderID", Prov.ToString(), "StartDate", "02/01/2026", "StopDate", "04/30/2026",
                           "IncludePreviouslyPrintedAttendanceSheets", "true"), "Provider " & T, "3")
    End Sub

    <Fact>
    Public Sub AttendanceSheetAgencyLayoutsAndTextExport()
        Dim criteria = {"DivisionID", "0", "ProviderID", Prov.ToString(), "StartDate", "03/02/2026", "StopDate", "04/30/2026", "DueDate", "05/05/2026"}
        Dim before = Sql("SELECT ""OptionValue"" FROM ""tlkpOption"" WHERE ""OptionName"" = 'TimeSheetReportFormat'")
        Try
            ' LanneNia, Beanstalk, Lordavel (a row a sheet), TALREVAN's daily signature and bridge sheets, daily and weekly by classroom.
            For Each layout In {"8 2", "17 2", "10 2", "2 2", "2 57", "13 2", "40 2"}
                Sql("DELETE FROM ""tlkpOption"" WHERE ""OptionName"" = 'TimeSheetReportFormat'; INSERT INTO ""tlkpOption"" (""OptionName"", ""OptionValue"") VALUES ('TimeSheetReportFormat', '" & layout.Split(" "c)(0) & "')")
                Dim file = Report("/Reports/AttendanceSheetReport/DisplayReport", criteria.Concat({"TALREVANFormat", layout.Split(" "c)(1)}).ToArray())
                Assert.True(file.StartsWith("%PDF") AndAlso file.Contains("Kid" & T), "format " & layout & ": " & file.Substring(0, Math.Min(file.Length, 400)))
            Next
            ' QUADELIO's text export: each sheet's values a line each, upper case, a form feed after each of the two sheets.
            Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '9' WHERE ""OptionName"" = 'TimeSheetReportFormat'")
            Dim text = Report("/Reports/AttendanceSheetReport/DisplayReport", criteria.Concat({"Export", "true"}).ToArray())
            Assert.Contains(vbLf & ("Kid" & T & ", Kim").ToUpper() & vbLf, text.Replace(vbCr, ""))
            Assert.Equal(2, text.Count(Function(c) c = vbFormFeed))
            Assert.Contains("APRIL 2026", text)
        Finally
            Sql("DELETE FROM ""tlkpOption"" WHERE ""OptionName"" = 'TimeSheetReportFormat'" &
                If(before Is Nothing, "", "; INSERT INTO ""tlkpOption"" (""OptionName"", ""OptionValue"") VALUES ('TimeSheetReportFormat', '" & before.ToString() & "')"))
        End Try
    End Sub

    <Fact>
    Public Sub TheClassroomSheetsPrintEachDayOnce()
        ' A second classroom of the provider with Kid's schedule on 30 and 31 December: CCC's layout nests the day outermost.
        Dim room = Sql("INSERT INTO ""tblClassroom"" (""ProviderID"", ""ClassName"", ""MentalHealthCare"") VALUES (" & Prov & ", 'Room " & T & " b', false) RETURNING ""ClassroomID""")
        Sql("INSERT INTO ""tblSchedule"" SELECT (jsonb_populate_record(s, jsonb_build_object('ScheduleID', (SELECT max(""ScheduleID"") + 1 FROM ""tblSchedule""), 'ClassroomID', " & room.ToString() &
            ", 'StartDate', '2026-12-30', 'StopDate', '2026-12-31'))).* FROM ""tblSchedule"" s WHERE ""ScheduleID"" = " & Sch)
        Try
            ChildProviderData.WithOption("TimeSheetReportFormat", "2",
                Sub()
                    Dim text = Texts(Report("/Reports/AttendanceSheetReport/DisplayReport", "DivisionID", "0", "ProviderID", Prov.ToString(), "StartDate", "12/30/2026",
                                            "StopDate", "12/31/2026", "TALREVANFormat", "18"))
                    Assert.True(text.LastIndexOf("12/30/2026") < text.IndexOf("12/31/2026"), text)
                End Sub)
        Finally
            Sql("DELETE FROM ""tblSchedule"" WHERE ""ClassroomID"" = " & room.ToString() & "; DELETE FROM ""tblClassroom"" WHERE ""ClassroomID"" = " & room.ToString())
        End Try
    End Sub

    ''' <summary>The child's March sheets in the layout that TimeSheetReportFormat chooses.</summary>
    Private Function MarchSheets(format As String) As String
        Dim file As String = Nothing
        ChildProviderData.WithOption("TimeSheetReportFormat", format,
            Sub() file = Report("/Reports/AttendanceSheetReport/DisplayReport", "DivisionID", "0", "ProviderID", Prov.ToString(), "StartDate", "03/01/2026",
                                "StopDate", "03/31/2026", "DueDate", "04/05/2026"))
        Return file
    End Function

    ''' <summary>NORRARA takes the logo of the row's agency from the agencies' images: it prints on the seed's agency,
    ''' whose image row the seed holds as the Agency screen saves it.</summary>
    <Fact>
    Public Sub TheLogoLayoutPrintsOnTheSeedsAgency()
        AssertPdf(MarchSheets("49"), "Kid" & T & ", Kim")
    End Sub

    ''' <summary>NORRARA and ZalveVex print after the Agency screen's "Remove logo" (the agency's image row kept without its image).</summary>
    <Fact>
    Public Sub TheLogoLayoutsPrintAfterTheLogoIsRemoved()
        CallForm(Site, Page("/Setup/Agency/Edit/1"), "DeleteLogo?FileName=Filepath")
        Try
            AssertPdf(MarchSheets("49"), "Kid" & T & ", Kim")
            AssertPdf(MarchSheets("54"), "Kim Kid" & T)
        Finally
            Sql("UPDATE ""tblAgencyImage"" SET ""Image"" = '\x00', ""ImageType"" = 'application/octet-stream' WHERE ""AgencyID"" = 1")
        End Try
    End Sub

    ''' <summary>ZENLELIX prints the sheet of a schedule without a stop date, without the line that the referral ends.</summary>
    <Fact>
    Public Sub ZenlelixPrintsAScheduleWithoutAStopDate()
        Sql("UPDATE ""tblSchedule"" SET ""StopDate"" = NULL WHERE ""ScheduleID"" = " & Sch)
        Dim file = MarchSheets("12")
        AssertPdf(file, "Kim Kid" & T)
        Assert.DoesNotContain("THIS REFERRAL WILL END ON", file)
    End Sub

    ''' <summary>The layouts that print a sheet a row get a row a sheet, so the child's March prints once, not once a day:
    ''' ZENLELIX (srptTimeSheet_Calendar, with Calendar and BrileBex) and SELVITOR (srptTimeSheet_SELVITOR, with GARBEMEX).</summary>
    <Theory>
    <InlineData("12", "Kim Kid{T}")>
    <InlineData("4", "Town{T}, CA 95000")>
    Public Sub TheSheetLayoutsPrintEachSheetOnce(format As String, text As String)
        Assert.Equal(1, Regex.Matches(MarchSheets(format), "\(" & Regex.Escape(text.Replace("{T}", T)) & "\) Tj").Count)
    End Sub

    ''' <summary>The standard sheet prints the care times of the schedule's regular (01) and vacation (02) lines under the weekdays
    ''' they cover (the stand-in wraps "7:00 AM - 3:30 PM" in its cell), and SyneTor's the schedule's memo.</summary>
    <Fact>
    Public Sub TheSheetsPrintTheRegularAndVacationTimesAndTheMemo()
        Sql("WITH l AS (INSERT INTO ""tblScheduleDetail"" (""ScheduleID"", ""PaymentTypeID"", ""ProgramID"", ""Hours"", ""StartTime"", ""StopTime"", ""Variable"", ""Evening"", ""Weekend"", " &
            """Breakfast"", ""Lunch"", ""Snack"", ""Dinner"", ""FixedFee"") SELECT " & Sch & ", ""PaymentTypeID"", " & Prog & ", 8, a, b, false, false, false, false, false, false, false, false " &
            "FROM ""tlkpPaymentType"" JOIN (VALUES ('01', timestamp '2026-01-01 07:00', timestamp '2026-01-01 15:30'), ('02', '2026-01-01 08:00', '2026-01-01 17:00')) v(c, a, b) " &
            "ON ""PaymentTypeCode"" = c RETURNING ""ScheduleDetailID"") INSERT INTO ""tlnkScheduleDetailDay"" (""ScheduleDetailID"", ""DayID"") SELECT ""ScheduleDetailID"", g " &
            "FROM l, generate_series(2, 6) g; UPDATE ""tblSchedule"" SET ""Memo"" = 'Bring lunch on Fridays' WHERE ""ScheduleID"" = " & Sch)
        Try
            Dim week = Function(times As String) String.Join(" ", Enumerable.Repeat(times, 5))
            Dim sheet = Texts(MarchSheets("11"))
            Assert.Contains("MON TUES WED THU FRI SAT SUN " & week("7:00 AM - 3:30") & " Regular Schedule " & week("PM") & " " & week("8:00 AM - 5:00") & " Vacation Schedule", sheet)
            Assert.DoesNotContain("True", sheet)
            Assert.Contains("MEMO Bring lunch on Fridays", Texts(MarchSheets("44")))
        Finally
            Sql("DELETE FROM ""tblScheduleDetail"" WHERE ""ScheduleID"" = " & Sch & " AND ""StartTime"" IS NOT NULL; UPDATE ""tblSchedule"" SET ""Memo"" = NULL WHERE ""ScheduleID"" = " & Sch)
        End Try
    End Sub

    <Fact>
    Public Sub TheSheetsCriteriaFillTheDueDateAndTheProgramGroupsFormat()
        Dim screen = Page("/Reports/AttendanceSheetReport")
        Dim fill = Function(field As String) Regex.Match(screen, "data-fill=""([^""]+)""[^>]*data-on=""" & field & """").Groups(1).Value
        Assert.Contains("""dueDate"":""5/5/2026""", Page(fill("StopDate") & "?StopDate=04/30/2026"))
        Assert.Contains("""format"":", Page(fill("ProgramGroupID") & "?ProgramGroupID=0"))
    End Sub

    <Fact>
    Public Sub AuditLogPrintsAndCountsTheProvidersEntry()
        Dim file = Report("/Reports/AuditLogReport/DisplayReport", "DivisionID", "0", "ProviderID", Prov.ToString(), "StartDate", "02/02/2026", "StopDate", "02/02/2026")
        AssertPdf(file, "Changed " & T)
        ' The provider's one entry (of no item) is counted.
        Assert.Matches("\(1\) Tj ET\s+BT [^(]*\(Total Items:\) Tj", file)
    End Sub

    <Fact>
    Public Sub TheItemsListIsTheCategorys()
        Dim fill = Regex.Match(Page("/Reports/AuditLogReport"), "data-fill=""([^""]+)""[^>]*data-on=""AuditLogCategoryID""").Groups(1).Value
        Dim category = Sql("SELECT ""AuditLogCategoryID"" FROM ""tlkpAuditLogCategory"" WHERE ""AuditLogCategory"" = 'Category " & T & "'")
        Assert.Contains("""name"":""Item " & T & """", Page(fill & "?CategoryID=" & category))
    End Sub

    <Fact>
    Public Sub CalWORKsDetailAndExpirationPrintTheFamily()
        AssertPdf(Report("/Reports/CalWORKsCaseloadReport/DisplayDetailReport", "DivisionID", "1", "Year", "2026", "Month", "2", "DetailCheck2", "true"), "Kid" & T & ", Kim", "Stage 3")
        AssertPdf(Report("/Reports/CalWORKsExpirationReport/DisplayReport", "DivisionID", "0", "CalWORKsStageID", "3", "Year", "2026", "Month", "2", "TerminationStatus", "2"),
                  "Fam" & T & ", Pat")
    End Sub

    <Fact>
    Public Sub TheCalWORKsCaseloadsHeaderIsEditedFromItsPage()
        Dim header = CallForm(Site, Page("/Reports/CalWORKsCaseloadReport"), "ModifyHeader", "id", "1")
        Assert.Contains("value=""Analyst " & T & """", CallForm(Site, header, "SaveHeader", "CalWORKsAnalyst", "Analyst " & T, "AgencyName", "Agency " & T))
        Assert.Contains("value=""Analyst " & T & """", CallForm(Site, Page("/Reports/CalWORKsCaseloadReport"), "ModifyHeader", "id", "1"))
    End Sub

    <Fact>
    Public Sub CaseloadPrintsTheChildFamilyAndProgram()
        AssertPdf(Report("/Reports/CaseloadReport/DisplayReport", "DivisionID", "0", "ProviderID", Prov.ToString(), "GroupBy", "2", "ShowChildren", "true"),
                  "Kid" & T & ", Kim", "Fam" & T & ", Pat", "Program " & T)
    End Sub

    <Fact>
    Public Sub CaseloadCountsTheFamiliesOfEachGroupAndOfTheReport()
        ' A second family's child at our provider, in a program of its own: two families in the provider's group, one in each program's.
        Dim other = SecondFamily()
        Sql("UPDATE ""tblSchedule"" SET ""ProviderID"" = " & Prov & " WHERE ""ChildID"" IN (SELECT ""ChildID"" FROM ""tblChild"" WHERE ""FamilyID"" = " & other & ")")
        Dim criteria = {"DivisionID", "0", "ProviderID", Prov.ToString(), "ShowChildren", "true", "GroupBy"}
        AssertPdf(Report("/Reports/CaseloadReport/DisplayReport", criteria.Concat({"2"}).ToArray()), "Provider " & T & " TOTAL FAMILIES: 2", "REPORT TOTAL FAMILIES: 2")
        AssertPdf(Report("/Reports/CaseloadReport/DisplayReport", criteria.Concat({"3"}).ToArray()), "Program " & T & " TOTAL FAMILIES: 1",
                  "Program " & T & "b TOTAL FAMILIES: 1", "Program " & T & "b TOTAL CHILDREN: 1", "REPORT TOTAL FAMILIES: 2", "REPORT TOTAL CHILDREN: 2")
    End Sub

    <Fact>
    Public Sub CashReceiptRegisterPrintsTheReceiptAndItsAmount()
        Dim file = Report("/Reports/CashReceiptRegisterReport/DisplayReport", "DivisionID", "0", "Format", "1")
        AssertPdf(file, "Pat Fam" & T, "Invoice " & Sql("SELECT min(""InvoiceID"") FROM ""tblARLedger"" WHERE ""FamilyID"" = " & Fam) & " Receipt " & T)
        ' The receipt's amount box: the 40 it applied, beside its date.
        Assert.Matches("\(40\.0000\) Tj ET\s+BT [^(]*\(\$\) Tj", file)
        Assert.Equal("True", Report("/Reports/CashReceiptRegisterReport/HasData", "DivisionID", "0"))
    End Sub

    <Fact>
    Public Sub TheReceiptsPagePrintsTheRegisterWhenItHasDataAndItsExceptions()
        Dim screen = Page("/FamilyFee/CashReceiptEntry/Print?UserID=0")
        Dim register = Regex.Match(screen, "action=""([^""]+CashReceiptRegisterReport/DisplayReport)""").Groups(1).Value
        Dim hasData = Regex.Match(screen, """url"":""([^""]+)""[^>]*There are no cash receipts").Groups(1).Value
        Dim form = SiteFixture.Form("UserID", "0", "DivisionID", "0", "Format", "1", "SortBy", "1")
        Assert.Equal("True", Site.Fetch(Site.Cookies, hasData, form))
        AssertPdf(Encoding.UTF8.GetString(Site.FetchBytes(Site.Cookies, register, form)), "Pat Fam" & T)
        Dim exceptions = Regex.Match(screen, "value=""Print exceptions"" formaction=""([^""]+)""").Groups(1).Value
        Assert.Contains("%PDF", Encoding.UTF8.GetString(Site.FetchBytes(Site.Cookies, exceptions, form)))
    End Sub

    <Fact>
    Public Sub CCB18DetailAndCD9400PrintWithTheirHeaders()
        ' The year and month that both forms parse are refused empty on the page.
        Assert.Equal(2, Regex.Matches(Page("/Reports/CCB18Report"), "name=""Month"" data-required=""data-required""").Count)
        AssertPdf(Report("/Reports/CCB18Report/DisplayDetailReport", "DivisionID", "0", "Year", "2026", "Month", "2", "DetailCheck1", "true"), "Kid" & T & ", Kim")
        ' The CCB-18 form itself shows the header values posted with it and the comments of the division's saved header.
        ' Each header is opened from its report's page (the division's ModifyHeader) and saved with that page's form.
        CallForm(Site, CallForm(Site, Page("/Reports/CCB18Report"), "ModifyHeader", "id", "1"), "SaveHeader", "ContactPerson", "Cora", "Comments", "Comment " & T)
        AssertPdf(Report("/Reports/CCB18Report/DisplayReport", "DivisionID", "1", "Year", "2026", "Month", "2", "DateSubmitted", "03/01/2026",
                         "CountyName", "County " & T, "Version", "V" & T), "Comment " & T, "County " & T, "V" & T, "February", "03/01/2026")
        ' The division's header (agency name) saved on its screen heads the CD-9400.
        CallForm(Site, CallForm(Site, Page("/Reports/CD9400Report"), "ModifyHeader", "id", "1"), "SaveHeader", "AgencyName", "Agency " & T, "Site", "Site " & T)
        AssertPdf(Report("/Reports/CD9400Report/DisplayReport", "DivisionID", "1", "ProviderID", Prov.ToString(), "Year", "2026", "Month", "2", "AgencyOwnedCenter", "0"),
                  "Kim Kid" & T, "8", "@", "A", "Agency " & T)
    End Sub

    <Fact>
    Public Sub CCB18PrintsTheMonthsCounts()
        ' The family alone in a division of its own: one child and one family served in February 2026, none a year before.
        Dim division = Sql("INSERT INTO ""tlkpDivision"" (""DivisionID"", ""DivisionCode"", ""Division"", ""ReferenceNumberRequired"", ""Inactive"") " &
                           "SELECT max(""DivisionID"") + 1, 'D', 'Division " & T & "', false, false FROM ""tlkpDivision"" RETURNING ""DivisionID""").ToString()
        Sql("UPDATE ""tblFamily"" SET ""DivisionID"" = " & division & " WHERE ""FamilyID"" = " & Fam)
        Dim form = {"DivisionID", division, "Month", "2", "DateSubmitted", "03/01/2026", "CountyName", "County " & T, "Version", "V" & T}
        Assert.Matches("\(February\) Tj ET\s+BT [^(]*\(03/01/2026\) Tj ET\s+BT [^(]*\(1\) Tj ET\s+BT [^(]*\(1\) Tj",
                       Report("/Reports/CCB18Report/DisplayReport", form.Concat({"Year", "2026"}).ToArray()))
        Assert.Matches("\(03/01/2026\) Tj ET\s+BT [^(]*\(0\) Tj ET\s+BT [^(]*\(0\) Tj",
                       Report("/Reports/CCB18Report/DisplayReport", form.Concat({"Year", "2025"}).ToArray()))
    End Sub

    ''' <summary>A report procedure called the way ReportController.Preview calls it; its rows.</summary>
    Private Shared Function Rows(procedure As String, ParamArray parameters As SqlParameter()) As DataRowCollection
        Return New DatabaseUtilities().ExecuteProcedureReturnDataSet(procedure, parameters).Tables(0).Rows
    End Function

    <Fact>
    Public Sub AttendanceDaysFallInTheirCDECategories()
        ' 8 hours full time, 5 hours three-quarter time, an excused absence and 17 more weekdays without attendance.
        Dim r = Rows("srptAttendanceSummary", New SqlParameter("@criStartDate", #2/1/2026#), New SqlParameter("@criStopDate", #2/28/2026#),
                     New SqlParameter("@criProviderID", Prov))(0)
        Assert.Equal({20, 2, 1, 17, 0, 1, 1, 0}, {"EnrolledDays", "Present", "ExcusedAbsences", "UnexcusedAbsences", "FullTimePlus", "FullTime", "ThreeQuarterTime", "HalfTime"}.Select(Function(c) CInt(r(c))).ToArray())
        Assert.Equal(1.75D, CDec(r("UnadjustedCDEs")))
        Assert.Equal(8, CInt(r("NonEnrollmentDays")))
    End Sub

    <Fact>
    Public Sub AgingPutsTheBalanceInItsAgeBucket()
        ' Invoice of 1 January: 150 charged, 40 paid.
        For Each c In {New With {.Asof = #1/20/2026#, .Col = "Current1"}, New With {.Asof = #3/1/2026#, .Col = "Over30"}, New With {.Asof = #6/1/2026#, .Col = "Over90"}}
            Dim r = Rows("srptARAging", New SqlParameter("@criFamilyID", Fam), New SqlParameter("@criStopDate", c.Asof))(0)
            Assert.Equal(If(c.Asof < #2/10/2026#, 150D, 110D), CDec(r("AmountOwed")))
            Assert.Equal(CDec(r("AmountOwed")), CDec(r(c.Col)))
        Next
    End Sub

    <Fact>
    Public Sub AccrualSplitsCurrentAndPriorServiceMonths()
        ' Paid 5 March for February's care: prior in March, nothing in February (not yet entered).
        Dim march = Rows("srptAccrualSummary", New SqlParameter("@criStartDate", #3/1/2026#), New SqlParameter("@criStopDate", #3/31/2026#), New SqlParameter("@criProgramID", Prog))(0)
        Assert.Equal({0D, 1234.56D, 1234.56D}, {CDec(march("CurrentAmount")), CDec(march("PriorAmount")), CDec(march("YTDAmount"))})
        Assert.Empty(Rows("srptAccrualSummary", New SqlParameter("@criStartDate", #2/1/2026#), New SqlParameter("@criStopDate", #2/28/2026#), New SqlParameter("@criProgramID", Prog)))
    End Sub

    <Fact>
    Public Sub CalWORKsStage2ChildTimesOutAfter24MonthsAndMovesToStage3()
        ' In Stage 2 from June 2024, in a division of its own: its 24 months end in May 2026, the fourth month from February.
        Dim div = Sql("INSERT INTO ""tlkpDivision"" (""DivisionCode"", ""Division"", ""ReferenceNumberRequired"", ""Inactive"") VALUES ('D', 'Div " & T & "', false, false) RETURNING ""DivisionID""")
        Sql("UPDATE ""tblFamily"" SET ""DivisionID"" = " & div & ", ""Stage2Date"" = '2024-06-01', ""Stage3Date"" = NULL, ""Stage3Stop"" = NULL WHERE ""FamilyID"" = " & Fam)
        Dim r = Rows("srptCalWORKsCaseload", New SqlParameter("@criStartDate", #2/1/2026#), New SqlParameter("@criStopDate", #2/28/2026#), New SqlParameter("@criDivisionID", div))(0)
        Assert.Equal({1, 1, 0, 1, 1}, {"Stage2ServicesCurrent", "Month4", "Month5", "TransferToStage3Jun", "TotalTransferToStage3"}.Select(Function(c) CInt(r(c))).ToArray())
        Assert.Equal(1234.56D, CDec(r("TotalStage2Payments")))
        Assert.Equal(0, CInt(r("Stage3ServicesCurrent")))
    End Sub

    <Fact>
    Public Sub AttendanceSheetsAreOnePerScheduleMonth()
        Dim count = New DatabaseUtilities().ExecuteProcedureReturnField("srptTimeSheet_Count", New SqlParameter("@criProviderID", Prov),
            New SqlParameter("@criStartDate", #1/1/2026#), New SqlParameter("@criStopDate", #12/31/2026#))
        ' Twelve months of 2026, less February's sheet already printed.
        Assert.Equal(11, CInt(count))
    End Sub

    ''' <summary>ReportsCData.sql's world under the same tag beside ours: a second provider, family and child of the same
    ''' names. Each report prints each group once, its name once a provider, family or sheet: the procedures give their
    ''' rows in the order of their layouts' groups (before, the other provider's rows came between and a group began again).</summary>
    <Theory>
    <InlineData("AttendanceEnrollmentReport/DisplayReport", "StartDate|02/01/2026|StopDate|03/31/2026", "Provider {T} Total:", 2)>
    <InlineData("AttendanceSheetReport/DisplayReport", "StartDate|03/01/2026|StopDate|04/30/2026|DueDate|05/05/2026", "Fam{T}, Pat", 4)>
    <InlineData("FamilyFeeAdjustmentReport/PrintExceptionReport", "StartDate|01/01/2026|StopDate|06/30/2026", "Fam{T}, Pat", 2)>
    <InlineData("ProviderPaymentRequestReport/DisplayReport", "StartYear|2026|StartMonth|1|StopYear|2026|StopMonth|6", "Provider {T}", 11)>
    Public Sub TwoProvidersOfOneNamePrintEachGroupOnce(path As String, fields As String, text As String, count As Integer)
        Sql(IO.File.ReadAllText(IO.Path.Combine(Site.Root, "tests", "CARE.Tests", "ReportsCData.sql")).Replace("__T__", T))
        Dim pdf = Report("/Reports/" & path, {"DivisionID", "0"}.Concat(fields.Split("|"c)).ToArray())
        Assert.Equal(count, Regex.Matches(pdf, "\(" & Regex.Escape(text.Replace("{T}", T)) & "\) Tj").Count)
    End Sub
End Class

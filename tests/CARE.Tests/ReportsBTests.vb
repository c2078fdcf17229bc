' Integration tests that post report criteria to the running site over HTTP and check the returned
' files, and call the report procedures directly in the PostgreSQL test database. The constructor
' prepares a world of rows: tagged family, child and provider rows loaded from two SQL scripts.
' Tests then use Report to fetch a file and AssertPdf to look for texts written as "(text)". Sql
' runs raw statements on the same database the site's entity model uses, to set up rows or read a
' procedure's columns. T, Fam, Kid and Prov are shared by every helper, so a call to Own switches
' all later Fill substitutions to the new world.
Imports System.IO
Imports System.Text
Imports CAREData

''' <summary>
''' Reports over HTTP on the started site: each test posts a report's criteria form and reads its own rows
''' (ReportsAData.sql and ReportsBData.sql under a unique tag) back from the file that comes back (the PDF stand-in writes
''' each text as "(text) Tj"); then the calculations that the report procedures carry.
''' </summary>
<Collection("Site")>
Public Class ReportsBTests
    ''' <summary>
    ''' Fixture shared through the "Site" collection; it supplies Root, GetPage, FetchBytes and the
    ''' Cookies that Report and the form helpers pass along.
    ''' </summary>
    Private ReadOnly Site As SiteFixture
    ' The rows that the tests only read are made once for the class (each world takes an absence type, whose key is a byte);
    ' a test that changes its rows makes a world of its own (Own).
    Private Shared SharedTag As String
    ''' <summary>
    ''' Tag of the world this instance works in; Own and Find overwrite it, and Fill, AssertPdf and
    ''' the name lookups in Find all read it.
    ''' </summary>
    Private T As String
    ''' <summary>
    ''' Keys of the tagged family, child and provider, found by names that carry T, so every query
    ''' and form aims only at this world's rows.
    ''' </summary>
    Private Fam, Kid, Prov As Integer

    ''' <summary>
    ''' xUnit builds a fresh instance for each test. Only the first one loads the scripts and
    ''' records the tag in the Shared field; later instances just look up the keys of that same
    ''' world.
    ''' </summary>
    Public Sub New(site As SiteFixture)
        Me.Site = site
        If SharedTag Is Nothing Then
            Own()
            SharedTag = T
        Else
            Find(SharedTag)
        End If
    End Sub

    Private Sub Own()
        ' Turns the first 7 hex digits of a new GUID into letters by adding each digit's value to
        ' "a"; digits 3, f and 0 become d, p and a. The tag is therefore "b" followed by seven
        ' letters from a to p, with no digits.
        Dim tag = "b" & New String(Guid.NewGuid().ToString("N").Substring(0, 7).Select(Function(c) ChrW(AscW("a"c) + Convert.ToInt32(c.ToString(), 16))).ToArray())
        ' The two scripts run in this order, each with its __T__ placeholder replaced by the tag,
        ' so every name they insert carries it.
        For Each dataFile In {"ReportsAData.sql", "ReportsBData.sql"}
            Sql(File.ReadAllText(Path.Combine(Site.Root, "tests", "CARE.Tests", dataFile)).Replace("__T__", tag))
        Next
        ' Reads back the keys of the rows just inserted and makes this world the current one.
        Find(tag)
    End Sub

    Private Sub Find(tag As String)
        T = tag
        ' The scalar comes back as Object and is assigned to an Integer field through Visual
        ' Basic's implicit conversion.
        Fam = Sql("SELECT ""FamilyID"" FROM ""tblFamily"" WHERE ""PrimaryLastName"" = 'Fam" & T & "'")
        Kid = Sql("SELECT ""ChildID"" FROM ""tblChild"" WHERE ""LastName"" = 'Kid" & T & "'")
        Prov = Sql("SELECT ""ProviderID"" FROM ""tblProvider"" WHERE ""ProviderName"" = 'Provider " & T & "'")
    End Sub

    ''' <summary>Runs SQL on the test database; the first column of the first row.</summary>
    Private Shared Function Sql(text As String) As Object
        ' The connection string is read from the entity context's store connection, so raw SQL
        ' reaches the same database as the site's data layer; the context is disposed once it has
        ' been read.
        Dim connection As String
        Using e As New CAREEntities()
            connection = CType(e.Connection, System.Data.Entity.Core.EntityClient.EntityConnection).StoreConnection.ConnectionString
        End Using
        ' Each call opens its own connection. Several statements joined by semicolons go in one
        ' command, as in ScheduleMondayWednesdayFriday and OwnFees.
        Using cn As New Npgsql.NpgsqlConnection(connection), cmd As New Npgsql.NpgsqlCommand(text, cn)
            cn.Open()
            ' Gives the first column of the first row; a query with no rows gives Nothing, which
            ' AbsenceDaysAreCountedWithinTheDates checks with Assert.Null.
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Opens the form, then posts it ("A=1&amp;B=2", with {T}, {Fam}, {Kid}, {Prov} filled in); the file's text.</summary>
    Private Function Report(path As String, form As String) As String
        ' Requests the criteria page first by cutting the last segment off the action path, so
        ' "/Reports/CertificateStatusReport/DisplayReport" opens
        ' "/Reports/CertificateStatusReport" before the post.
        Site.GetPage(path.Substring(0, path.LastIndexOf("/"c)))
        ' Posts the filled form with the site's cookies and decodes the bytes as UTF-8, so PDF,
        ' RTF, CSV and text exports can all be searched as strings.
        Return Encoding.UTF8.GetString(Site.FetchBytes(Site.Cookies, path, Fill(form)))
    End Function

    Private Function Fill(s As String) As String
        ' Placeholders take the current world's values; after a second Own, "{Kid}" becomes the
        ' newer child's key.
        Return s.Replace("{T}", T).Replace("{Fam}", Fam.ToString()).Replace("{Kid}", Kid.ToString()).Replace("{Prov}", Prov.ToString())
    End Function

    ''' <summary>
    ''' Checks for the PDF header, then for each "|"-separated text in parentheses. PDF string
    ''' literals escape parentheses, so a text that holds them must be given as "\(" and "\)", as in
    ''' the food program row.
    ''' </summary>
    Private Sub AssertPdf(file As String, texts As String)
        Assert.Contains("%PDF", file)
        ' Fill runs on the expected texts too, so "Kid{T}, Kim" becomes the tagged surname
        ' followed by ", Kim".
        For Each s In Fill(texts).Split("|"c)
            Assert.Contains("(" & s & ")", file)
        Next
    End Sub

    ''' <summary>
    ''' Each row is a report action, its posted criteria and the texts its rows must print; the
    ''' dates fall in 2026, where the scripts put their rows, and fields left out of a form keep the
    ''' site's defaults.
    ''' </summary>
    <Theory>
    <InlineData("CertificateStatusReport/DisplayReport", "DivisionID=1&StartDate=1/1/2026&StopDate=12/31/2026", "Mailed {T}|Kid{T}, Kim|Provider {T}")>
    <InlineData("FamilyCorrespondenceReport/DisplayReport", "FamilyID={Fam}&StartDate=1/1/2026&StopDate=12/31/2026", "Fam{T}, Pat|Called about {T}|Call {T}")>
    <InlineData("EnhancedReferralListingReport/DisplayReport", "Month=2&Year=2026", "Fam{T}|C{T}")>
    <InlineData("ChildAgingReport/DisplayReport", "DivisionID=1&ChildAge=4&StartDate=1/1/2026&StopDate=12/31/2026&FamilyTerminationStatus=2&ChildTerminationStatus=2", "Kim Kid{T}|3/1/2022")>
    <InlineData("ChildAbsenceReport/DisplayReport", "DivisionID=1&AbsenceTypeID=0&SortBy=1&StartDate=2/1/2026&StopDate=2/28/2026&AbsenceNumberFrom=1&AbsenceNumberTo=1&TerminationStatus=2", "Kim Kid{T}|Ill|Sam Spec{T}")>
    <InlineData("EveningWeekendSchedulesReport/DisplayReport", "DivisionID=1&EffectiveDate=3/1/2026&SortBy=1", "Kid{T}, Kim|Provider {T}|Evening|31.5000")>
    <InlineData("ComplianceReport/DisplayReport", "DivisionID=1&SpecialistID=0&ComplianceType=1&ComplianceTaskID=0&CompletedStatus=2&SortBy=1", "Pat Fam{T}|Recertify {T}|Memo {T}")>
    <InlineData("ConsentForEmergencyMedicalTreatmentReport/DisplayReport", "DivisionID=1&AgencyOwnedCenter=0&FamilyID={Fam}&ScheduleDateFrom=1/1/2026&ScheduleDateTo=12/31/2026", "Provider {T}|Kim Kid{T}")>
    <InlineData("ChildEmergencyContactReport/DisplayReport", "ChildID={Kid}", "Kim Kid{T}|Grandma {T}|Dr {T}")>
    <InlineData("ChildEmergencyContactReport/DisplayReport_Info", "ChildID={Kid}&OtherReason=x&Time=10", "Kid{T}|Grandma {T}|Dr {T}")>
    <InlineData("FamilyFeeHistoryReport/DisplayReport", "DivisionID=1&FamilyID={Fam}&Void=false&DataSource=false", "Fee {T}|Receipt {T}|-40.0000|110.0000")>
    <InlineData("FamilyFeeActivityStatementReport/DisplayReport", "DivisionID=1&FamilyID={Fam}&LimitToProgram=false&StartDate=2/1/2026&StopDate=2/28/2026", "Balance forward|Receipt {T}|150.0000|40.0000|110.0000")>
    <InlineData("EnrollmentActivityReport/DisplayReport", "DivisionID=1&ProviderID={Prov}&StartDate=1/1/2026&StopDate=3/31/2026", "Provider {T}|Program {T}")>
    <InlineData("FamilyCountReport/DisplayReport", "DivisionID=1&ProviderID={Prov}&SingleParent=2&ActiveFamily=2&NeedStatus=0&GroupBy=1&ReportFormat=2&ScheduleDateFrom=1/1/2026&ScheduleDateTo=12/31/2026", "Town{T}|Provider {T}|Kid{T}, Kim|Program {T}")>
    <InlineData("FamilyContactStatusReport/DisplayReport", "DivisionID=1&FamilyID={Fam}&GroupBy=1&ReferralDateFrom=1/1/2026&ReferralDateTo=12/31/2026", "Pat Fam{T}|Sam Spec{T}|9")>
    <InlineData("FamilyContactStatusReport/DisplayReport", "DivisionID=1&FamilyID={Fam}&GroupBy=1&ReferralDateFrom=1/1/2026&ReferralDateTo=12/31/2026&Summary=true", "Sam Spec{T}|Total Referrals|1")>
    <InlineData("CheckRegisterReport/DisplayReport", "DivisionID=1&ProviderID={Prov}&CheckType=2&Void=2&Reconciled=2&DataSource=1&PrintDetail=true", "Payee {T}|Kim Kid{T}|1234.5600")>
    <InlineData("ChildCareServiceAgreementReport/DisplayReport", "", "Template Only|Child Care Agency")>
    <InlineData("ContractingDataFormReport/DisplayReport", "ChildIDList={Kid}&ProviderID=0&CalledFrom=1&Blank=false", "Fam{T}, Pat|Town{T}")>
    <InlineData("CDD801BReport/DisplayReport", "FamilyID={Fam}&Month=2&Year=2026&UseCDD801AHeader=false&PopulateProviderPaymentData=true", "Kid{T}|Kim|160.00|1234.5600|P{T}")>
    <InlineData("DailyMealCountReport/DisplayReport", "DivisionID=1&AgencyOwnedCenter=0&ProviderID={Prov}&StartDate=2/2/2026&StopDate=2/6/2026", "Provider {T}|Room {T}|Kid{T}, Kim")>
    <InlineData("CDD801AReport/DisplayReport", "DivisionID=1&ProgramGroupID=0&Month=2&Year=2026&DataSource=1&ExcludePrivateFamilies=false", "Inc > 85%|Kid{T}|P{T}|160.00")>
    <InlineData("ChildAndAdultCareFoodProgramReport/DisplayDetailReport", "DivisionID=1&Month=2&Year=2026&ProviderID={Prov}&DataSource=1&ClaimingMethod=1", "Kid{T}, Kim \({Kid}\)|Lunch Base|2/3/2026")>
    <InlineData("EnrollmentAttendanceRegisterReport/DisplayReport", "DivisionID=1&Month=2&Year=2026&ProviderID={Prov}&DataSource=1&ShowTotalPaymentsByDivision=true&ShowCriteria=true", "Provider {T}|Room {T}|February 2026")>
    <InlineData("CW115Report/DisplayDetailReport", "DivisionID=1&StartDate=2/1/2026&StopDate=2/28/2026&DataSource=1&ReportVersion=3&InitialRevised=1&DetailCheck1=true&DetailCheck9=true", "Families: WelfareWork|Fam{T}, Pat|Expenditures: WelfareWork|Kid{T}, Kim")>
    Public Sub ReportsPrintTheirRows(path As String, form As String, texts As String)
        ' All actions in the theory are under /Reports, so only the controller/action part is
        ' listed in each row.
        AssertPdf(Report("/Reports/" & path, form), texts)
    End Sub

    ''' <summary>
    ''' Builds its own world, because submitting the month moves the attendance rows it would
    ''' otherwise share with other tests.
    ''' </summary>
    <Fact>
    Public Sub FoodProgramDetailPrintsCurrentDataOfASubmittedMonth()
        ' February submitted (moved to the history): its current data has no lines and prints, its history the child's.
        ' Entry submits every day of the month: a Saturday without meals is no day meals were served (claim item 8), the site is item 6.
        Own()
        ' The 7th of February 2026 is a Saturday (the 1st is a Sunday). Its attendance row has
        ' every meal false, so it adds a submitted day with no meals.
        Sql("INSERT INTO ""tblAttendance"" (""ChildID"", ""ProviderID"", ""AttendanceDate"", ""Breakfast"", ""Lunch"", ""Snack"", ""Dinner"") VALUES (" & Kid & ", " & Prov & ", '2026-02-07', false, false, false, false)")
        ' Submits the child's attendance at the provider for the whole of February by calling the
        ' database function directly.
        Sql("SELECT ""sfrmAttendanceEntry_SubmitAttendance""(" & Kid & ", " & Prov & ", '2026-02-01', '2026-02-28')")
        ' Ends with "DataSource=" so each request adds 1 (current data) or 2 (history).
        Const criteria = "DivisionID=1&Month=2&Year=2026&ProviderID={Prov}&ClaimingMethod=1&DataSource="
        ' The current data is empty after submission, so only the title and the totals line can be
        ' checked.
        AssertPdf(Report("/Reports/ChildAndAdultCareFoodProgramReport/DisplayDetailReport", criteria & "1"), "Child & Adult Care Food Program Detail Report|Total:")
        ' The history holds the child's lunch line and the claim's section headings.
        AssertPdf(Report("/Reports/ChildAndAdultCareFoodProgramReport/DisplayDetailReport", criteria & "2"), "Kid{T}, Kim \({Kid}\)|Lunch Base|Section 6. Approved sites|Section 8. Days meals were served")
        ' The procedure reports two days served for the history data: the Saturday's row has no
        ' meals, so it adds no day.
        Assert.Equal(2L, Sql("SELECT ""NumberOfDaysServiced"" FROM ""srptChildAndAdultCareFoodProgram""('2026-02-01', '2026-02-28', 1, " & Prov & ", 0, 0, 2)"))
    End Sub

    <Fact>
    Public Sub AttendanceRegisterMarksDaysWithTheLettersOfItsKey()
        ' Own world, because the test moves an attendance detail of the 3rd into a new program.
        Own()
        ' The criteria leave out isExcelExport, so the first two requests return PDF and the third
        ' adds it to get RTF.
        Const register = "/Reports/EnrollmentAttendanceRegisterReport/DisplayReport", criteria = "DivisionID=1&Month=2&Year=2026&ProviderID={Prov}&DataSource=1"
        ' February: present 2 and 3, excused (Ill) on the 4th, the other scheduled weekdays unexcused.
        Assert.Contains("Kid" & T & " Kim 1 1 A U U ", ReportsATests.Texts(Report(register, criteria)))
        ' The 3rd attended in a second program: its row opens page 2 (the program footer's NewPage After), numbered 1 there as on page 1.
        Sql("WITH p AS (INSERT INTO ""tblProgram"" (""ProgramName"", ""ProgramCode"", ""Inactive"", ""RMRDescriptionID"", ""UseProviderRMR"") VALUES ('Second " & T &
            "', 'S', false, 0, false) RETURNING ""ProgramID"") UPDATE ""tblAttendanceDetail"" d SET ""ProgramID"" = p.""ProgramID"" FROM p, ""tblAttendance"" a " &
            "WHERE a.""AttendanceID"" = d.""AttendanceID"" AND a.""ChildID"" = " & Kid & " AND a.""AttendanceDate"" = '2026-02-03'")
        ' Splitting at each page object's dictionary and dropping the text before the first leaves
        ' one element per page.
        Dim pdf = Report(register, criteria).Split({"/Type /Page /"}, StringSplitOptions.None).Skip(1).ToList()
        ' The RTF version is split at its page breaks, so one break gives two pieces.
        Dim rtf = Report(register, criteria & "&isExcelExport=2").Split({"\page"}, StringSplitOptions.None)
        Assert.Equal(2, pdf.Count)
        ' Each page must show the row number 1 in the text object just before the child's surname,
        ' so numbering restarts on the second program's page.
        Assert.All(pdf, Sub(page) Assert.Matches("\(1\) Tj ET[^(]*\(Kid" & T & "\)", page))
        Assert.Equal(2, rtf.Length)
        ' Visual Basic strings have no escape sequences, so "\tab" here is the literal RTF control
        ' word that separates the cells.
        Assert.All(rtf, Sub(page) Assert.Contains(vbLf & "1\tab Kid" & T & "\tab Kim", page))
    End Sub

    <Fact>
    Public Sub CriteriaFormsOpen()
        ' Some criteria pages take a key in the path or a query string; those entries add the
        ' shared world's child or family key.
        For Each form In {"CD9608BReport", "CD9608Report", "CDD801AReport", "CDD801BReport", "CertificateReport", "CertificateStatusReport", "CheckRegisterReport",
                          "ChildAbsenceReport", "ChildAgingReport", "ChildAndAdultCareFoodProgramReport", "ChildCareServiceAgreementReport",
                          "ChildEmergencyContactReport", "ChildEmergencyContactReport/Criteria/" & Kid, "ComplianceReport", "ConsecutiveAbsenceReport",
                          "ConsentForEmergencyMedicalTreatmentReport/Criteria/" & Kid, "ContractingDataFormReport/Criteria/" & Kid & "?CallerForm=2", "CW115Report",
                          "CW115Report/ModifyHeader/1", "DailyMealCountReport", "DemographicDataExportReport", "EnhancedReferralListingReport",
                          "EnrollmentActivityReport", "EnrollmentAttendanceRegisterReport", "EveningWeekendSchedulesReport", "FamilyContactStatusReport",
                          "FamilyCorrespondenceReport/Criteria/" & Fam, "FamilyCountReport", "FamilyFeeActivityStatementReport", "FamilyFeeHistoryReport"}
            ' A page counts as open when its HTML carries a submit button.
            Assert.Contains("<input type=""submit""", Site.GetPage("/Reports/" & form))
        Next
    End Sub

    <Fact>
    Public Sub CD9608ListsOnlyElevenAndTwelveYearOldChildren()
        ' Own world, because the test changes the child's birth date.
        Own()
        Const detail = "/Reports/CD9608BReport/DetailReport"
        Const period = "DivisionID=1&StartDate=1/1/2026&StopDate=12/31/2026"
        ' Kim, four years old, is not on the forms of eleven- and twelve-year-olds; at twelve she is.
        Assert.DoesNotContain("Kim Kid" & T, Report(detail, period))
        ' Born 1 June 2014, she turns 12 on 1 June 2026, inside the report period, and the detail
        ' report then lists her.
        Sql("UPDATE ""tblChild"" SET ""BirthDate"" = '2014-06-01' WHERE ""ChildID"" = " & Kid)
        AssertPdf(Report(detail, period), "Kim Kid{T}|Transferred|Estimated savings")
        ' The family report is posted with fixed format, language and copy options and must print
        ' the family's name and street address.
        AssertPdf(Report("/Reports/CD9608Report/DisplayReport", period & "&ExceptionalNeeds=2&ReportFormat=4&Language=0&NumberOfCopies=1"), "Pat Fam{T}|2 Oak St")
    End Sub

    <Fact>
    Public Sub CompliancePrintsTheFamilysID()
        ' Reads the shared world's rows; the criteria ask for every specialist and task of
        ' compliance type 1.
        Dim file = Report("/Reports/ComplianceReport/DisplayReport", "DivisionID=1&SpecialistID=0&ComplianceType=1&ComplianceTaskID=0&CompletedStatus=2&SortBy=1")
        ' Between text objects, "Tj ET\s+BT [^(]*" skips the positioning operators, so the name,
        ' the "Family ID:" label and the key must be three text objects in a row.
        Assert.Matches("\(Pat Fam" & T & "\) Tj ET\s+BT [^(]*\(Family ID:\) Tj ET\s+BT [^(]*\(" & Fam & "\) Tj", file)
    End Sub

    <Fact>
    Public Sub TheTasksListIsTheComplianceTypes()
        ' Reads the compliance criteria page as it first comes up, before any type is picked.
        Dim page = Site.GetPage("/Reports/ComplianceReport")
        ' As the page comes (type All), the task is 0: all tasks, which the report's rule lets through.
        Assert.Matches("<select id=""ComplianceTaskID"" name=""ComplianceTaskID""[^>]*><option value=""0"">", page)
        ' Finds the URL that refills the tasks list whenever ComplianceType changes, taken from
        ' the element's data-fill attribute.
        Dim fill = System.Text.RegularExpressions.Regex.Match(page, "data-fill=""([^""]+)""[^>]*data-on=""ComplianceType""").Groups(1).Value
        ' For type 1 the JSON list holds the world's task by name; type 3 leaves it out.
        Assert.Contains("""name"":""Recertify " & T & """", Site.GetPage(fill & "?ComplianceTypeID=1"))
        Assert.DoesNotContain("Recertify " & T, Site.GetPage(fill & "?ComplianceTypeID=3"))
    End Sub

    <Fact>
    Public Sub CD9608BSummaryPrintsTheHeaderSavedForTheDivision()
        ' The division's header is opened from the report's page and saved with its form.
        Dim header = CallForm(Site, CallForm(Site, Site.GetPage("/Reports/CD9608BReport"), "ModifyHeader", "id", "1"), "SaveHeader",
                              "VendorNumber", "V" & T, "AgencyContact", "Ann", "TelephoneNumber", "555-0199")
        ' The page returned after saving shows the saved vendor number in its field.
        Assert.Contains("value=""V" & T & """", header)
        ' The summary report must print the saved vendor number and telephone.
        AssertPdf(Report("/Reports/CD9608BReport/DisplayReport", "DivisionID=1&StartDate=1/1/2026&StopDate=12/31/2026"), "V{T}|555-0199")
    End Sub

    <Theory>
    <InlineData("CDD801AReport", "VendorNumber")>
    <InlineData("CW115Report", "ContactPerson")>
    Public Sub TheHeaderIsEditedFromTheReportsPage(report As String, field As String)
        ' Saves field H{T} in division 1's header, then opens the header form again from the
        ' report page to see it kept.
        CallForm(Site, CallForm(Site, Site.GetPage("/Reports/" & report), "ModifyHeader", "id", "1"), "SaveHeader", field, "H" & T)
        Assert.Contains("value=""H" & T & """", CallForm(Site, Site.GetPage("/Reports/" & report), "ModifyHeader", "id", "1"))
    End Sub

    <Fact>
    Public Sub FamilyCertificatesInBothLayoutsAndTheSignature()
        ' Own world, because printing and signing change its certificate rows.
        Own()
        ' Layout 1 and layout 2 of the family certificate must both print the child, parent, payee
        ' and the rate written to four decimals.
        For Each layout In {"1", "2"}
            AssertPdf(Report("/Reports/CertificateReport/PrintFamilyCertificate", "EffectiveDate=3/1/2026&DivisionID=1&FamilyID={Fam}&PrintAddress=1&SortBy=4&CalledFrom=1&CertificateID=0&ReportFormat=" & layout),
                      "Kim Kid{T}|Pat Fam{T}|Payee {T}|P{T}|31.5000")
        Next
        ' Newest certificate of this child, read after the prints above.
        Dim certificate = Sql("SELECT max(""CertificateID"") FROM ""tcertSchedule"" WHERE ""ChildID"" = " & Kid)
        ' The certificates page opens the certificate's signature form, which saves it.
        Dim sign = CallForm(Site, Site.GetPage("/Reports/CertificateReport"), "SignatureCriteriaForm", "CertificateID", certificate.ToString())
        Assert.Contains("""Success""", CallForm(Site, sign, "SaveSignature", "Signature", "iVBORw0KGgo" & T))
        ' The posted string is stored unchanged as the certificate's image.
        Assert.Equal("iVBORw0KGgo" & T, Sql("SELECT ""Image"" FROM ""tcertCertificateImage"" WHERE ""CertificateID"" = " & certificate))
        ' Leaving out EffectiveDate returns the validation message in place of a file.
        Assert.Contains("You must enter an effective date.", Report("/Reports/CertificateReport/PrintFamilyCertificate", "DivisionID=1&PrintAddress=1&SortBy=4&ReportFormat=1"))
    End Sub

    <Fact>
    Public Sub SavedCertificatePrintsAsEachTypeOfTheForm()
        ' Uses the shared world's newest certificate for the child; only reports are requested
        ' here, no rows change.
        Dim certificate = Sql("SELECT max(""CertificateID"") FROM ""tcertSchedule"" WHERE ""ChildID"" = " & Kid)
        Assert.Contains("name=""CertificateType""", Site.GetPage("/Reports/CertificateReport"))
        ' Each entry is "type:texts". The split at ":" relies on the expected texts having no
        ' colon of their own.
        For Each type In {"2:Kim Kid{T}|Payee {T}|31.5000", "3:Pat Fam{T}|Payee {T}|31.5000", "0:Kim Kid{T}|Provider {T}|Friday|$25.00",
                          "1:Provider {T}|Kim Kid{T}|Pat Fam{T}", "7:Provider {T}|Pat Fam{T}|Town{T}", "10:License {T}|Kim Kid{T}|Sam Spec{T}",
                          "5:Program {T}|Kim Kid{T}", "6:Payee {T}|$25.00|555-0111", "8:Kim Kid{T}|Care {T} Schedule|40.0000 hours per week", "9:Kim Kid{T}|Pat Fam{T}"}
            AssertPdf(Report("/Reports/CertificateReport/PrintCertificate", "CertificateID=" & certificate & "&CertificateType=" & type.Split(":"c)(0) &
                             "&EffectiveDate=3/1/2026&DivisionID=1&PrintAddress=1&SortBy=4&ReportFormat=1"), type.Split(":"c)(1))
        Next
    End Sub

    <Fact>
    Public Sub CertificateAgencyLayoutsThatTheOptionsChoose()
        ' Own world, so the certificates saved under these options belong to this test alone.
        Own() ' the bulk certificates (ZenvoTra) are saved
        Dim certificate = Sql("SELECT max(""CertificateID"") FROM ""tcertSchedule"" WHERE ""ChildID"" = " & Kid)
        ' Ends with "CertificateType=", so a run written as saved & "4:..." posts type 4, and its
        ' colon then starts the next field of the run.
        Dim saved = "CertificateID=" & certificate & "&EffectiveDate=3/1/2026&DivisionID=1&PrintAddress=1&SortBy=4&ReportFormat=1&CertificateType="
        Dim family = "EffectiveDate=3/1/2026&DivisionID=1&FamilyID={Fam}&PrintAddress=1&SortBy=4&CalledFrom=1&CertificateID=0&ReportFormat=1"
        ' Keeps the two options as "Name=Value" pairs joined by commas, so the Finally block can
        ' restore them.
        Dim options = Sql("SELECT string_agg(""OptionName"" || '=' || ""OptionValue"", ',') FROM ""tlkpOption"" WHERE ""OptionName"" IN ('CertificateFormat', 'ProviderNOAFormat')")
        ' Options are global rows, so they are restored in Finally even when an assertion fails.
        Try
            ' CertificateFormat 3 DradaBex, 4 IxroTo, 5 ELRATIA, 11 ZenvoTra (one a child: certificates in bulk); ProviderNOAFormat 5 MIVORIA (other rates), 7 GARNOBEX (children).
            For Each run In {"CertificateFormat=3:PrintFamilyCertificate:" & family & ":Program {T}|Kim Kid{T}|Payee {T}",
                             "CertificateFormat=3:PrintFamilyCertificate:" & family.Replace("ReportFormat=1", "ReportFormat=2") & ":Kim Kid{T}|Pat Fam{T}|Payee {T}",
                             "CertificateFormat=11:PrintFamilyCertificate:" & family.Replace("ReportFormat=1", "ReportFormat=2") & ":Kim Kid{T}",
                             "CertificateFormat=4:PrintCertificate:" & saved & "4:Kim Kid{T}|P{T}|Provider {T}",
                             "CertificateFormat=5:PrintFamilyCertificate:" & family & ":Kim Kid{T}|Care {T} Schedule",
                             "ProviderNOAFormat=5:PrintCertificate:" & saved & "0:Kim Kid{T}|Care {T}|50.0000",
                             "ProviderNOAFormat=7:PrintCertificate:" & saved & "1:Kim Kid{T}|Pat Fam{T}"}
                ' Parts of a run: option assignment, certificate action, posted form and expected
                ' texts. The forms carry no colon, so the split stays aligned.
                Dim r = run.Split(":"c)
                ' Sets the option's value before printing, so the layout that this value chooses
                ' is the one checked.
                Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '" & r(0).Split("="c)(1) & "' WHERE ""OptionName"" = '" & r(0).Split("="c)(0) & "'")
                AssertPdf(Report("/Reports/CertificateReport/" & r(1), r(2)), r(3))
            Next
        Finally
            ' Writes back every saved pair, which undoes all the changes made by the runs.
            For Each o In options.ToString().Split(","c)
                Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '" & o.Split("="c)(1) & "' WHERE ""OptionName"" = '" & o.Split("="c)(0) & "'")
            Next
        End Try
    End Sub

    ''' <summary>The boxes Sunday to Friday in a row: ticked Monday, Wednesday and Friday.</summary>
    Private Const MondayWednesdayFriday = "\(\[ \] \) Tj ET\s+BT [^(]*\(\[X\] \) Tj ET\s+BT [^(]*\(\[ \] \) Tj ET\s+BT [^(]*\(\[X\] \) Tj ET\s+BT [^(]*\(\[ \] \) Tj ET\s+BT [^(]*\(\[X\] \) Tj"

    ''' <summary>Makes the world's schedule Monday, Wednesday and Friday (DayID 1 is Sunday).</summary>
    Private Sub ScheduleMondayWednesdayFriday()
        ' Removes the day links of all the child's schedule details, then links each detail to
        ' days 2, 4 and 6. With DayID 1 as Sunday, those are Monday, Wednesday and Friday.
        Sql("DELETE FROM ""tlnkScheduleDetailDay"" dd USING ""tblScheduleDetail"" d, ""tblSchedule"" s WHERE dd.""ScheduleDetailID"" = d.""ScheduleDetailID"" " &
            "AND d.""ScheduleID"" = s.""ScheduleID"" AND s.""ChildID"" = " & Kid & "; INSERT INTO ""tlnkScheduleDetailDay"" (""ScheduleDetailID"", ""DayID"") " &
            "SELECT d.""ScheduleDetailID"", g FROM ""tblScheduleDetail"" d JOIN ""tblSchedule"" s USING (""ScheduleID""), unnest('{2,4,6}'::int[]) g WHERE s.""ChildID"" = " & Kid)
    End Sub

    <Fact>
    Public Sub CertificatesTickTheDaysOfTheSchedule()
        ' Own world, because the schedule's days are rewritten.
        Own()
        ScheduleMondayWednesdayFriday()
        ' The family certificate's row of day boxes must be ticked for Monday, Wednesday and
        ' Friday only.
        Assert.Matches(MondayWednesdayFriday, Report("/Reports/CertificateReport/PrintFamilyCertificate",
            "EffectiveDate=3/1/2026&DivisionID=1&FamilyID={Fam}&PrintAddress=1&SortBy=4&CalledFrom=1&CertificateID=0&ReportFormat=1"))
        ' The saved certificate's schedule lists those days alone.
        Dim certificate = Sql("SELECT max(""CertificateID"") FROM ""tcertSchedule"" WHERE ""ChildID"" = " & Kid)
        ' The saved certificate, printed as type 0, lists the days by name.
        Dim file = Report("/Reports/CertificateReport/PrintCertificate", "CertificateID=" & certificate & "&CertificateType=0&EffectiveDate=3/1/2026&DivisionID=1&PrintAddress=1&SortBy=4&ReportFormat=1")
        AssertPdf(file, "Monday|Wednesday|Friday")
        ' The parentheses make this match only a whole printed text "Tuesday", not the word inside
        ' a longer text.
        Assert.DoesNotContain("(Tuesday)", file)
    End Sub

    <Fact>
    Public Sub ELRATIACertificatePrintsTheDaysOfTheSchedule()
        ' Own world, with the same Monday, Wednesday and Friday schedule as the standard layout
        ' test.
        Own()
        ScheduleMondayWednesdayFriday()
        ' The family certificate is printed while CertificateFormat is 5.
        ChildProviderData.WithOption("CertificateFormat", "5",
            Sub()
                Dim file = Report("/Reports/CertificateReport/PrintFamilyCertificate", "EffectiveDate=3/1/2026&DivisionID=1&FamilyID={Fam}&PrintAddress=1&SortBy=4&CalledFrom=1&CertificateID=0&ReportFormat=1")
                AssertPdf(file, "Monday|Wednesday|Friday")
                Assert.DoesNotContain("(Tuesday)", file)
            End Sub)
    End Sub

    <Fact>
    Public Sub CertificatePrintsTheFamilysFeeInForce()
        ' Own world, because the family gets its own fee schedule and income history.
        Own()
        ' The family's own fee schedule for its size (13) and income: 17.25 / 9.75 with its income of January, 21.50 / 11.00 with that of June.
        Sql(Fill("WITH d AS (INSERT INTO ""tblFamilyFeeDescription"" (""FamilyFeeDescription"") VALUES ('Fees {T}') RETURNING ""FamilyFeeDescriptionID""), " &
            "f AS (UPDATE ""tblFamily"" SET ""FamilyFeeSchedule"" = (SELECT * FROM d) WHERE ""FamilyID"" = {Fam}) " &
            "INSERT INTO ""tsysFamilyFee"" (""EffectiveDate"", ""FamilySize"", ""FamilyIncome"", ""FTFee"", ""PTFee"", ""Percentile"", ""FamilyFeeDescriptionID"") " &
            "SELECT '2020-01-01', 13, i, ft, pt, 0, d.* FROM d, (VALUES (0, 17.25, 9.75), (3000, 21.5, 11)) v(i, ft, pt); " &
            "UPDATE ""tblFamilyIncomeFeeHistory"" SET ""Size"" = 13, ""IncomeTotal"" = 1000, ""FamilyFeeEffectiveDate"" = '2026-01-01' WHERE ""FamilyID"" = {Fam}; " &
            "INSERT INTO ""tblFamilyIncomeFeeHistory"" (""FamilyID"", ""IncomeAssessment"", ""EffectiveDate"", ""FamilyFeeEffectiveDate"", ""Size"", ""IncomeTotal"", " &
            """FamilyFeeType"", ""WaiveFee"", ""WaiveFoodProgramEligibility"", ""InitialStateMedian"") VALUES ({Fam}, 1, '2026-06-01', '2026-06-01', 13, 3500, 0, false, false, false)"))
        ' Both fee amounts must be the two text objects just before the "Family Fees:" label.
        Dim fees = "\({0}\) Tj ET\s+BT [^(]*\({1}\) Tj ET\s+BT [^(]*\(Family Fees:\) Tj"
        ' 1 March falls under the January history (income 1000), so the income-0 row applies:
        ' 17.25 and 9.75. 1 July falls under the June history (income 3500), so the income-3000
        ' row applies: 21.50 and 11.00.
        For Each run In {"3/1/2026 17.25 9.75", "7/1/2026 21.50 11.00"}
            Dim r = run.Split(" "c)
            ' The dots are escaped, so each amount matches only itself in the regular expression.
            Assert.Matches(String.Format(fees, r(1).Replace(".", "\."), r(2).Replace(".", "\.")), Report("/Reports/CertificateReport/PrintFamilyCertificate",
                "EffectiveDate=" & r(0) & "&DivisionID=1&FamilyID={Fam}&PrintAddress=1&SortBy=4&CalledFrom=1&CertificateID=0&ReportFormat=1"))
        Next
    End Sub

    <Fact>
    Public Sub CertificatesOneAChildShowTheFeesOfEachFamilysFeeType()
        ' Two families at one provider, each with a fee schedule of its own: fee type 1 prints the full-time fee alone, 0 both.
        OwnFees(1, "17.25", "9.75")
        ' The second OwnFees replaces T, Fam, Kid and Prov, so the first world's child key is kept
        ' here.
        Dim firstKid = Kid
        OwnFees(0, "21.50", "11.00")
        ' Fill gives the second world's provider, so the first family's child is now scheduled
        ' there beside the second family's child.
        Sql(Fill("UPDATE ""tblSchedule"" SET ""ProviderID"" = {Prov} WHERE ""ChildID"" = " & firstKid))
        ' Each entry is "format:prefix". Format 1 prints fees bare, while format 12 prints them
        ' after "$".
        For Each layout In {"1:", "12:$"} ' the standard layout and the Windows one (CertificateFormat 12)
            ChildProviderData.WithOption("CertificateFormat", layout.Split(":"c)(0),
                Sub()
                    Dim file = Report("/Reports/CertificateReport/PrintFamilyCertificate", "EffectiveDate=3/1/2026&DivisionID=1&ProviderID={Prov}&PrintAddress=1&SortBy=4&CalledFrom=1&CertificateID=0&ReportFormat=2")
                    ' The fee type 1 family shows only 17.25; the fee type 0 family shows both
                    ' 21.50 and 11.00.
                    AssertPdf(file, "{0}17.25|{0}21.50|{0}11.00".Replace("{0}", layout.Split(":"c)(1)))
                    ' The closing parenthesis means only a printed text that ends in 9.75 counts,
                    ' so the first family's part-time fee must be absent.
                    Assert.DoesNotContain("9.75)", file)
                End Sub)
        Next
    End Sub

    <Fact>
    Public Sub FamilyCertificatesPrintTheRateTypeOfTheFamilysFee()
        ' The family's fee schedule row is monthly: each family layout (all children, one a child; standard and Windows) prints it before the fee.
        OwnFees(0, "21.50", "11.00")
        ' Sets RateTypeID 4, which the comment above calls monthly, on every row of the family's
        ' own fee schedule.
        Sql(Fill("UPDATE ""tsysFamilyFee"" SET ""RateTypeID"" = 4 WHERE ""FamilyFeeDescriptionID"" = (SELECT ""FamilyFeeSchedule"" FROM ""tblFamily"" WHERE ""FamilyID"" = {Fam})"))
        For Each layout In {"1", "12"}
            ChildProviderData.WithOption("CertificateFormat", layout,
                Sub()
                    ' Within each CertificateFormat, report format 1 prints all the children and
                    ' report format 2 one a child.
                    For Each reportFormat In {"1", "2"}
                        AssertPdf(Report("/Reports/CertificateReport/PrintFamilyCertificate", "EffectiveDate=3/1/2026&DivisionID=1&FamilyID={Fam}&PrintAddress=1&SortBy=4&CalledFrom=1&CertificateID=0&ReportFormat=" & reportFormat), "Monthly:|Kim Kid{T}")
                    Next
                End Sub)
        Next
    End Sub

    <Fact>
    Public Sub SavedCertificateShowsTheFeesOfTheFamilysFeeType()
        ' A family of fee type 1 with a fee schedule of its own: its saved certificate prints the full-time fee alone.
        OwnFees(1, "17.25", "9.75")
        ' The newest certificate of the fee type 1 family's child.
        Dim certificate = Sql("SELECT max(""CertificateID"") FROM ""tcertSchedule"" WHERE ""ChildID"" = " & Kid)
        ' Turns Spanish off, so both routes print the English layout.
        Sql("UPDATE ""tcertCertificate"" SET ""Spanish"" = false WHERE ""CertificateID"" = " & certificate)
        ' The standard layout (a certificate of the certificates page), then the Windows one that CertificateFormat 12 chooses (the provider NOA page).
        For Each run In {"1:CertificateReport/PrintCertificate:CertificateType=2&EffectiveDate=3/1/2026&DivisionID=1&PrintAddress=1&SortBy=4&ReportFormat=1:",
                         "12:ProviderNOAReport/DisplayReportSingle:DivisionID=0&FamilyID=0&ChildID=0&ProviderID=:$"}
            Dim r = run.Split(":"c)
            ChildProviderData.WithOption("CertificateFormat", r(0),
                Sub()
                    ' Every form starts with the certificate key, followed by the run's own
                    ' fields.
                    Dim file = Report("/Reports/" & r(1), "CertificateID=" & certificate & "&" & r(2))
                    AssertPdf(file, r(3) & "17.25|Kim Kid{T}")
                    Assert.DoesNotContain("9.75)", file)
                End Sub)
        Next
    End Sub

    <Fact>
    Public Sub SpanishCertificatePrintsThroughTheProviderNOAReport()
        ' A saved certificate with Spanish ticked prints its Spanish layout (CertificateFormat 1) on the provider NOA page.
        Own()
        Dim certificate = Sql("SELECT max(""CertificateID"") FROM ""tcertSchedule"" WHERE ""ChildID"" = " & Kid)
        ' With Spanish ticked, the provider NOA page needs only the certificate key, and a Spanish
        ' sentence must appear.
        Sql("UPDATE ""tcertCertificate"" SET ""Spanish"" = true WHERE ""CertificateID"" = " & certificate)
        AssertPdf(Report("/Reports/ProviderNOAReport/DisplayReportSingle", "CertificateID=" & certificate), "Este acuerdo no es transferible|Kim Kid{T}")
    End Sub

    <Fact>
    Public Sub SpanishCertificatesOfTheTypesWithoutASpanishLayoutPrintTheirLayout()
        ' Types 12 to 15 have no Spanish layout: a saved Spanish certificate of each prints the type's layout on the provider NOA page.
        ' (The layout of type 14 reads the provider type's code.)
        Own()
        ' Adds a provider type with code '02' and gives it to the world's provider, so type 14
        ' finds a code to read.
        Sql("WITH t AS (INSERT INTO ""tlkpProviderType"" (""ProviderType"", ""ProviderTypeCode"", ""ProviderTypeExempt"") VALUES ('Home " & T & "', '02', false) RETURNING ""ProviderTypeID"") " &
            "UPDATE ""tblProvider"" SET ""ProviderTypeID"" = (SELECT ""ProviderTypeID"" FROM t) WHERE ""ProviderID"" = " & Prov)
        Dim certificate = Sql("SELECT max(""CertificateID"") FROM ""tcertSchedule"" WHERE ""ChildID"" = " & Kid)
        For Each type In {12, 13, 14, 15}
            ' Each pass rewrites the same certificate with a new type, as a Spanish certificate
            ' that is not an amendment.
            Sql("UPDATE ""tcertCertificate"" SET ""Spanish"" = true, ""Amendment"" = false, ""Type"" = " & type & " WHERE ""CertificateID"" = " & certificate)
            AssertPdf(Report("/Reports/ProviderNOAReport/DisplayReportSingle", "CertificateID=" & certificate), "Kim Kid{T}")
        Next
    End Sub

    <Fact>
    Public Sub SpanishAmendmentPrintsEachScheduleBoxOnce()
        ' The Bananas amendment in Spanish (type 9): the schedule line's boxes print once, none twice at its place.
        Dim certificate = Sql("SELECT max(""CertificateID"") FROM ""tcertSchedule"" WHERE ""ChildID"" = " & Kid)
        Dim file = Report("/Reports/CertificateReport/PrintCertificate", "CertificateID=" & certificate &
                          "&CertificateType=9&Amendment=true&Spanish=true&EffectiveDate=3/1/2026&DivisionID=1&PrintAddress=1&SortBy=4&ReportFormat=1")
        ' At least one ticked box must print, alongside the child.
        AssertPdf(file, "Kim Kid{T}|[X] ")
        ' Each match is one whole text object, position operators included, from BT to Tj ET.
        Dim texts = System.Text.RegularExpressions.Regex.Matches(file, "BT [^\n]* Tj ET").Cast(Of System.Text.RegularExpressions.Match)().Select(Function(m) m.Value).ToList()
        ' Equal counts mean no text object repeats, so no box is printed twice at the same place
        ' with the same text.
        Assert.Equal(texts.Count, texts.Distinct().Count())
    End Sub

    ''' <summary>A world of our own whose family has a fee schedule of its own (the full-time and part-time fees of its size) and the fee type.</summary>
    Private Sub OwnFees(feeType As Integer, fullTime As String, partTime As String)
        ' Starts a new world, so the fee rows below touch only this family.
        Own()
        ' Creates a fee description, links it to the family, and adds one fee row for size 13 and
        ' income 0. The family's income history is then set to size 13, income 1000 and the given
        ' fee type, so that row applies from 1 January 2026.
        Sql(Fill("WITH d AS (INSERT INTO ""tblFamilyFeeDescription"" (""FamilyFeeDescription"") VALUES ('Fees {T}') RETURNING ""FamilyFeeDescriptionID""), " &
            "f AS (UPDATE ""tblFamily"" SET ""FamilyFeeSchedule"" = (SELECT * FROM d) WHERE ""FamilyID"" = {Fam}) " &
            "INSERT INTO ""tsysFamilyFee"" (""EffectiveDate"", ""FamilySize"", ""FamilyIncome"", ""FTFee"", ""PTFee"", ""Percentile"", ""FamilyFeeDescriptionID"") " &
            "SELECT '2020-01-01', 13, 0, " & fullTime & ", " & partTime & ", 0, d.* FROM d; UPDATE ""tblFamilyIncomeFeeHistory"" SET ""Size"" = 13, ""IncomeTotal"" = 1000, " &
            """FamilyFeeEffectiveDate"" = '2026-01-01', ""FamilyFeeType"" = " & feeType & " WHERE ""FamilyID"" = {Fam}"))
    End Sub

    <Fact>
    Public Sub EveningSchedulesTickTheDaysOfTheSchedule()
        ' Own world with the Monday, Wednesday and Friday schedule.
        Own()
        ScheduleMondayWednesdayFriday()
        Dim file = Report("/Reports/EveningWeekendSchedulesReport/DisplayReport", "DivisionID=1&EffectiveDate=3/1/2026&SortBy=1")
        ' After the child's name, the first Sunday-to-Friday run must be followed by one more
        ' unticked box, so the row's seventh box, Saturday, is empty.
        Assert.Matches("\(Kid" & T & ", Kim\)[\s\S]*?" & MondayWednesdayFriday & " ET\s+BT [^(]*\(\[ \] \) Tj", file)
    End Sub

    <Fact>
    Public Sub FeeScreensPrintTheirReports()
        ' Child, program, specialist and provider are posted empty; each button adds its own
        ' fields.
        Dim criteria = "DivisionID=1&FamilyID={Fam}&ChildID=&ProgramID=&SpecialistID=&ProviderID=&StartDate=01/01/2026&StopDate=03/31/2026"
        ' Each entry is "screen:button label:extra fields:texts". The summary must print the
        ' adjustment totals 95.2500 and -54.7500.
        For Each button In {"FamilyFeeAdjustment:Print summary:&ProgramGroupID=&Variable=0&TransactionDate=03/31/2026:Kid{T}, Kim|Full {T}|Part {T}|95.2500|-54.7500",
                            "FamilyFeeAdjustment:Print exceptions:&ProgramGroupID=&Variable=0&TransactionDate=03/31/2026:Fam{T}, Pat|Kid{T}, Kim",
                            "FamilyFeeEntry:Print duplicates:&PreviouslyBilled=2:Billed|Entry|1/15/2026|Kim Kid{T}"}
            Dim b = button.Split(":"c)
            ' Finds the button by its label and takes its formaction, so the test posts to
            ' wherever the screen's button sends the form.
            Dim action = System.Text.RegularExpressions.Regex.Match(Site.GetPage("/FamilyFee/" & b(0)), "formaction=""([^""]+)"">" & b(1)).Groups(1).Value
            ' Posts directly, without Report, because these actions are not under /Reports and
            ' have no criteria page to open first.
            AssertPdf(Encoding.UTF8.GetString(Site.FetchBytes(Site.Cookies, action, Fill(criteria & b(2)))), b(3))
        Next
    End Sub

    <Fact>
    Public Sub ExportsHoldTheRows()
        ' The 801A text export is tab-separated, with the surname upper-cased and the birth date
        ' written as MMddyyyy.
        Assert.Contains(vbTab & "KID" & T.ToUpper() & vbTab & "KIM" & vbTab & "03012022" & vbTab, Report("/Reports/CDD801AReport/Export",
                        "DivisionID=1&ProgramGroupID=0&Month=2&Year=2026&DataSource=1&ExcludePrivateFamilies=false&FileName=801AExport.txt"))
        ' The check register export is comma-separated, with the payee name upper-cased.
        Assert.Contains(",PAYEE " & T.ToUpper() & ",1234.5600,", Report("/Reports/CheckRegisterReport/Export", "DivisionID=1&ProviderID={Prov}&CheckType=2&Void=2&Reconciled=2&DataSource=1"))
        ' Fill has already run here; Report fills again, which changes nothing because no
        ' placeholders remain.
        Assert.Contains(",Kid" & T & ",Kim,03/01/2022,", Report("/Reports/DemographicDataExportReport/Export",
                        Fill("DivisionID=1&ProviderID={Prov}&ScheduleEffectiveDateFrom=1/1/2026&ScheduleEffectiveDateTo=12/31/2026&isExcelExport=1")))
    End Sub

    <Fact>
    Public Sub TheCDD801AExportsFileNameIsTheDivisionsVendorNumberAndTheMonth()
        ' Finds the URL that produces the export's file name from the page's data-fill attribute.
        Dim fill = System.Text.RegularExpressions.Regex.Match(Site.GetPage("/Reports/CDD801AReport"), "data-fill=""([^""]+)""[^>]*data-key=""fileName""").Groups(1).Value
        ' For February 2026 the name ends with the month and year as "022026".
        Assert.Contains("_022026.txt""", Site.GetPage(fill & "?DivisionID=1&Month=2&Year=2026"))
    End Sub

    <Fact>
    Public Sub AbsencesAndTheirDateChecks()
        ' The child attends 2 and 3 February and nothing after, so 4–13 February are eight scheduled days absent in a row.
        Dim criteria = "DivisionID=1&ProviderID={Prov}&StartDate=2/2/2026&StopDate=2/13/2026&DataSource=1&ConsecutiveEnrolledDaysAbsentCount="
        ' The weekdays from 4 to 13 February are the 4th, 5th, 6th, 9th, 10th, 11th, 12th and
        ' 13th, which makes eight, so a threshold of 8 lists the run.
        AssertPdf(Report("/Reports/ConsecutiveAbsenceReport/DisplayReport", criteria & "8"), "Kid{T}, Kim|2/4/2026|2/13/2026|Ill")
        ' A threshold of 9 is more than the eight days, so the child is left out.
        Assert.DoesNotContain("Kid" & T, Report("/Reports/ConsecutiveAbsenceReport/DisplayReport", criteria & "9"))
        ' A stop date before the start date returns the validation message in place of a file.
        Assert.Contains("Stop date must be on or after start date.", Report("/Reports/ChildAbsenceReport/DisplayReport", "DivisionID=1&AbsenceTypeID=0&SortBy=1&StartDate=2/1/2026&StopDate=1/1/2026"))
        Assert.Contains("You must enter a start date.", Report("/Reports/DailyMealCountReport/DisplayReport", "DivisionID=1&StopDate=2/6/2026"))
    End Sub

    <Fact>
    Public Sub TheExportButtonsExportTheAbsences()
        For Each r In {"ChildAbsenceReport|DivisionID=1&AbsenceTypeID=0&SortBy=1&StartDate=2/1/2026&StopDate=2/28/2026&TerminationStatus=2",
                       "ConsecutiveAbsenceReport|DivisionID=1&ProviderID={Prov}&StartDate=2/2/2026&StopDate=2/13/2026&DataSource=1&ConsecutiveEnrolledDaysAbsentCount=8"}
            ' Finds each page's Export button by its value and takes its formaction.
            Dim export = System.Text.RegularExpressions.Regex.Match(Site.GetPage("/Reports/" & r.Split("|"c)(0)), "formaction=""([^""]+)"" value=""Export""").Groups(1).Value
            ' The response is opened as an Excel workbook, and the first worksheet must have a
            ' cell holding the tagged surname.
            Using book As New OfficeOpenXml.ExcelPackage(New MemoryStream(Site.FetchBytes(Site.Cookies, export, Fill(r.Split("|"c)(1)))))
                Assert.Contains(book.Workbook.Worksheets(1).Cells, Function(c) c.Text.Contains("Kid" & T))
            End Using
        Next
    End Sub

    <Fact>
    Public Sub AbsenceDaysAreCountedWithinTheDates()
        ' One recorded absence day, 4 February: inside the dates it counts once; the number range filters on the count.
        Dim count = "SELECT ""Absences"" FROM ""srptChildAbsence""(0, NULL, 0, {0}, NULL, 0, '2026-02-01', '2026-02-28') WHERE ""ChildID"" = " & Kid
        ' With no lower bound, the one absence day in February counts once.
        Assert.Equal(1L, Sql(String.Format(count, "NULL")))
        ' A lower bound of 2 filters the child's row out, so the query returns no row at all.
        Assert.Null(Sql(String.Format(count, "2")))
    End Sub

    <Fact>
    Public Sub EnrollmentCountsBeginningEntriesAndLefts()
        ' Own world, because the schedule's stop date is changed.
        Own()
        ' Ending the schedule on 15 February makes the child leave during February.
        Sql("UPDATE ""tblSchedule"" SET ""StopDate"" = '2026-02-15' WHERE ""ChildID"" = " & Kid)
        ' The placeholders take the column name, then the start and stop dates of the period.
        Dim row = "SELECT ""{0}"" FROM ""srptEnrollmentActivity""(0, '{1}', '{2}', 0, 0, " & Prov & ")"
        ' Started 1 January: an entry in January, enrolled at the start of February and leaving in it.
        Assert.Equal(1L, Sql(String.Format(row, "Entries", "2026-01-01", "2026-01-31")))
        ' The schedule starts on 1 January, so in January the child is an entry, not part of the
        ' beginning enrollment.
        Assert.Equal(0L, Sql(String.Format(row, "BeginningEnrollment", "2026-01-01", "2026-01-31")))
        Assert.Equal(1L, Sql(String.Format(row, "BeginningEnrollment", "2026-02-01", "2026-02-28")))
        Assert.Equal(1L, Sql(String.Format(row, "Lefts", "2026-02-01", "2026-02-28")))
        ' In February the child is counted once as served: enrolled at the start and leaving
        ' within the month.
        Assert.Equal(1L, Sql(String.Format(row, "TotalServed", "2026-02-01", "2026-02-28")))
    End Sub

    <Fact>
    Public Sub ActivityStatementCarriesThePriorBalanceForward()
        ' The January fee (150) is before the dates; the February receipt (-40) is in them.
        Dim line = "SELECT ""Balance"" FROM ""srptFamilyFeeActivityStatement""(0, '2026-02-01', '2026-02-28', NULL, " & Fam & ") WHERE ""Description"" = '{0}'"
        ' The carried balance is the January fee of 150; the February receipt appears as its own
        ' line of -40.
        Assert.Equal(150D, CDec(Sql(String.Format(line, "Balance forward"))))
        Assert.Equal(-40D, CDec(Sql(String.Format(line, "Receipt " & T))))
    End Sub

    <Fact>
    Public Sub CD9608SummaryCountsTransfersAndSavings()
        ' Own world, because the child, the family and the division list are changed.
        Own()
        ' Born in June 2014, the child is 12 during 2026. The CD9608 fields are set to on file,
        ' transfer code 1 and savings of 321.5.
        Sql("UPDATE ""tblChild"" SET ""CD9608OnFile"" = true, ""CD9608Transfer"" = 1, ""CD9608EstimatedMonthlySavings"" = 321.5, ""BirthDate"" = '2014-06-01' WHERE ""ChildID"" = " & Kid)
        ' The family alone in a division of its own: served 1, transferred 1, remaining 0, the transfer's savings.
        Dim division = Sql("INSERT INTO ""tlkpDivision"" (""DivisionID"", ""DivisionCode"", ""Division"", ""ReferenceNumberRequired"", ""Inactive"") " &
                           "SELECT max(""DivisionID"") + 1, 'D', 'Division " & T & "', false, false FROM ""tlkpDivision"" RETURNING ""DivisionID""")
        Sql("UPDATE ""tblFamily"" SET ""DivisionID"" = " & division & " WHERE ""FamilyID"" = " & Fam)
        ' The procedure is called with the new division and all of 2026; the other arguments stay
        ' fixed.
        Dim summary = "SELECT ""{0}"" FROM ""srptCD9608""(" & division & ", 0, '2026-01-01', '2026-12-31', 2, 1)"
        Assert.Equal(1L, Sql(String.Format(summary, "IIA")))
        Assert.Equal(1L, Sql(String.Format(summary, "IIC")))
        Assert.Equal(0L, Sql(String.Format(summary, "IID")))
        ' The total savings equal the one child's estimated monthly savings.
        Assert.Equal(321.5D, CDec(Sql(String.Format(summary, "TotalEstimatedSavings"))))
    End Sub

    <Fact>
    Public Sub FamilyCountCountsDistinctChildrenFamiliesAndProviders()
        ' Own world, because a second schedule is added for the child.
        Own()
        ' A second schedule of the same child at another classroom of the provider still counts one child and one family.
        Sql("INSERT INTO ""tblSchedule"" (""ScheduleID"", ""ChildID"", ""ProviderID"", ""StartDate"", ""StopDate"", ""PrimaryProvider"", ""IncludeInProjection"", " &
            """IncludeInFamilyFee"", ""PayFamily"", ""Related"", ""SiblingDiscount"", ""PayActual"", ""PayEnrolled"", ""Premium"", ""SpecialNeedsRMRMultiplier"", " &
            """UseCurrentDate"", ""EntryDate"", ""AgeGroupID"") SELECT max(""ScheduleID"") + 1, " & Kid & ", " & Prov & ", '2026-06-01', '2026-12-31', false, false, " &
            "false, false, false, false, false, false, false, false, false, now(), 0 FROM ""tblSchedule""")
        ' LIMIT 1 reads the totals from the first row the procedure returns.
        Dim total = "SELECT ""{0}"" FROM ""srptFamilyCount""(0, 0, 0, 0, NULL, NULL, NULL, NULL, NULL, NULL, 2, 2, 0, '2026-01-01', '2026-12-31', 1, 2, " & Prov & ") LIMIT 1"
        ' Two schedules of one child still count one child, one family and one provider.
        Assert.Equal(1L, Sql(String.Format(total, "ChildCountTotal")))
        Assert.Equal(1L, Sql(String.Format(total, "FamilyCountTotal")))
        Assert.Equal(1L, Sql(String.Format(total, "ProviderCountTotal")))
    End Sub
End Class

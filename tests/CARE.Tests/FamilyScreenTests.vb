Imports System.Text.RegularExpressions

''' <summary>
''' The family case file and its sub-screens (Case management, family side), driven over HTTP on the shared
''' started site as the administrator, each test with its own family.
''' </summary>
<Collection("Site")>
Public Class FamilyScreenTests
    Private ReadOnly Site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.Site = site
    End Sub

    ''' <summary>Adds a family through Family/Create; its ID from the page the redirect lands on.</summary>
    Private Function AddFamily(lastName As String, ParamArray more As String()) As Integer
        Dim page = Site.Post("/CaseManagement/Family/Create", {"PrimaryFirstName", "Ann", "PrimaryLastName", lastName}.Concat(more).ToArray())
        Dim found = Regex.Match(page, "<h2>Family (\d+):")
        Assert.True(found.Success, page)
        Return CInt(found.Groups(1).Value)
    End Function

    <Fact>
    Public Sub FamilyIsAddedFoundEditedAndRefusedWithoutAFirstName()
        Dim addForm = Site.GetPage("/CaseManagement/Family/Add")
        Assert.Contains("name=""PrimaryLastName""", addForm)

        Dim lastName = "Fam" & TestData.UniqueText()
        Dim id = AddFamily(lastName, "PrimaryHomePhone", "(555) 123-4567", "PrimaryCellPhone", "5559876543")

        ' The family page's search: its results open in place, and the family's rules (its ID required) are not the search's.
        Site.GetPage("/CaseManagement/Family/StatusEntry/" & id)
        Dim searchPage = Site.GetPage("/CaseManagement/Family/Show/0")
        Assert.Contains("<form data-call novalidate=""novalidate"" method=""get"" action=""/CaseManagement/Family/Search""", searchPage)
        Dim results = PageCalls.CallForm(Site, searchPage, "Family/Search", "familyName", lastName, "CellPhoneNumber", "9876543")
        Assert.Contains(">" & id & "</a>", results)
        Assert.Contains("1 families found.", results)
        Assert.Contains("0 families found.", Site.GetPage("/CaseManagement/Family/Search?PrimarySecondary=2&showTerminated=2&familyName=" & lastName))

        Site.Post("/CaseManagement/Family/Update/" & id, "PrimaryFirstName", "Anne", "PrimaryLastName", lastName, "PrimaryHomePhone", "555.222.3333")
        Dim shown = Site.GetPage("/CaseManagement/Family/Show/" & id)
        Assert.Contains("name=""PrimaryFirstName"" type=""text"" value=""Anne""", shown)
        Assert.Contains("value=""5552223333""", shown)

        Dim refused = Site.Post("/CaseManagement/Family/Update/" & id, "PrimaryFirstName", "", "PrimaryLastName", lastName)
        Assert.Contains("The family record requires a Primary First Name.", refused)
        Assert.Contains("value=""Anne""", Site.GetPage("/CaseManagement/Family/Show/" & id))
    End Sub

    ''' <summary>A family is deleted with its contact, case note and child; a family with a fee in the ledger is refused.</summary>
    <Fact>
    Public Sub FamilyIsDeletedWithItsOwnRowsAndRefusedWithAFee()
        Sql("INSERT INTO ""tlkpCommunicationType"" (""CommTypeID"", ""CommType"") VALUES (1, 'Work phone') ON CONFLICT DO NOTHING")
        Dim id = AddFamily("Del" & TestData.UniqueText())
        Site.Post("/CaseManagement/FamilyContact/Create?parentId=" & id, "FamilyID", id.ToString(), "ParentTypeID", "1", "ContactTypeID", "1", "Detail", "(555) 123-4567")
        Site.Post("/CaseManagement/FamilyCaseNote/Create?parentId=" & id, "FamilyID", id.ToString(), "NotesDate", "01/07/2026", "Notes", "a note")
        ChildProviderData.NewChild(Site, id, "Kid" & TestData.UniqueText())
        Dim own = "SELECT (SELECT count(*) FROM ""tlnkFamilyCommunication"" WHERE ""FamilyID"" = {0}) || ' ' || (SELECT count(*) FROM ""tlnkFamilyNotes"" WHERE ""FamilyID"" = {0}) || ' ' || " &
                  "(SELECT count(*) FROM ""tblChild"" WHERE ""FamilyID"" = {0}) || ' ' || (SELECT count(*) FROM ""tblFamily"" WHERE ""FamilyID"" = {0})"
        Assert.Equal("1 1 1 1", Sql(String.Format(own, id)))
        Assert.Contains("The family was successfully deleted.", Site.Post("/CaseManagement/Family/Delete/" & id))
        Assert.Equal("0 0 0 0", Sql(String.Format(own, id)))

        Dim billed = AddFamily("Fee" & TestData.UniqueText())
        Sql("INSERT INTO ""tblARLedger"" (""BatchID"", ""InvoiceID"", ""InvoiceDate"", ""FamilyID"", ""Total"", ""TransactionTypeID"", ""UserID"", ""Void"") " &
            "SELECT 0, 0, '2026-01-01', " & billed & ", 5, 1, min(""UserID""), false FROM ""tlkpUser""")
        Assert.Contains("This Family has family fees in the system. The Family cannot be deleted.", Site.Post("/CaseManagement/Family/Delete/" & billed))
        Assert.Equal(1L, CLng(Sql("SELECT count(*) FROM ""tblFamily"" WHERE ""FamilyID"" = " & billed)))
    End Sub

    ''' <summary>A parent's SSN may stand on one family only: a second family with it is refused, naming the first; text that is no SSN is refused.</summary>
    <Fact>
    Public Sub DuplicateParentSSNIsRefused()
        Dim ssn = (100000000 + (Guid.NewGuid().GetHashCode() And &H7FFFFFFF) Mod 500000000).ToString("000-00-0000")
        Dim first = AddFamily("Ssn" & TestData.UniqueText(), "PrimarySSN", ssn)
        Dim refused = Site.Post("/CaseManagement/Family/Create", "PrimaryFirstName", "Sue", "PrimaryLastName", "Ssn" & TestData.UniqueText(), "PrimarySSN", ssn)
        Assert.Contains("Another primary or secondary parent with the same SSN: <a href=""/CaseManagement/family/Show/" & first & """>", refused)
        Assert.DoesNotContain("<h2>Family ", refused)
        refused = Site.Post("/CaseManagement/Family/Create", "PrimaryFirstName", "Sue", "PrimaryLastName", "Ssn" & TestData.UniqueText(), "PrimarySSN", "John " & TestData.UniqueText())
        Assert.Contains("You must enter a valid Primary SSN.", refused)
        Assert.DoesNotContain("<h2>Family ", refused)
    End Sub

    ''' <summary>The family's form checks its SSN against the providers' tax IDs before it saves; its pages look a family's
    ''' name up by its ID, open its application forms and fee projection in place and check the cert dates' compliance task.</summary>
    <Fact>
    Public Sub FamilyPagesCheckTheSSNAndOpenTheirFormsInPlace()
        Dim ssn = (100000000 + (Guid.NewGuid().GetHashCode() And &H7FFFFFFF) Mod 500000000).ToString("000-00-0000")
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Sql("UPDATE ""tblProvider"" SET ""TaxID"" = '" & ssn & "' WHERE ""ProviderID"" = " & providerID)
        Dim check = ChildProviderData.ActionAddress(Site.GetPage("/CaseManagement/Family/Add"), "CheckForDuplicateSSN")
        Assert.Contains("Provider ID " & providerID & " has Tax ID matching the SSN.", Site.GetPage(check & "?FamilySSN=" & ssn))
        Dim name = "Forms" & TestData.UniqueText(), id = AddFamily(name)
        Dim page = Site.GetPage("/CaseManagement/Family/Show/" & id)
        Assert.Contains("""name"":""Ann " & name & """", Site.GetPage(ChildProviderData.ActionAddress(page, "LookupName") & "?id=" & id))
        Assert.Contains("action=""/Reports/MELRATIA9600Report/DisplayReport_EssentialWorker""", Site.GetPage(ChildProviderData.ActionAddress(page, "EssentialWorkerApplication")))
        Dim projection = ChildProviderData.ActionAddress(Site.GetPage("/CaseManagement/Family/FamilyFee/" & id), "FamilyFeeProjectionResult")
        Assert.Contains("Fee projection of family " & id & " from 1/1/2027 to 12/31/2027", Site.GetPage(projection & "?FamilyID=" & id & "&CalledByNOA=0&EffectiveDate=01/15/2027"))
        ' A month of fewer than 31 days: the window still runs to the last day of the twelfth month.
        Assert.Contains("Fee projection of family " & id & " from 4/1/2027 to 3/31/2028", Site.GetPage(projection & "?FamilyID=" & id & "&CalledByNOA=0&EffectiveDate=04/15/2027"))
        Assert.Contains("""isValid"":true", Site.GetPage(ChildProviderData.ActionAddress(Site.GetPage("/CaseManagement/Family/CaseInformation/" & id), "ValidateCreateComplianceTaskOnCertDateChange")))
    End Sub

    ''' <summary>The need status tab tells whether the primary parent has a need status.</summary>
    <Fact>
    Public Sub NeedStatusTabTellsWhetherThePrimaryParentHasOne()
        Dim id = AddFamily("Need" & TestData.UniqueText())
        Assert.Contains("""result"":false", Site.GetPage(ChildProviderData.ActionAddress(Site.GetPage("/CaseManagement/Family/NeedStatus/" & id), "PrimaryParentNeedStatus") & "?familyId=" & id))
    End Sub

    ''' <summary>The family fee of an income record: its income total picks the highest bracket it reaches in the
    ''' family's fee schedule, for its family size (FamilyIncomeFeeHistory/CalculateFamilyFees, and its totals, from the record's page).</summary>
    <Fact>
    Public Sub FamilyFeeIsCalculatedFromTheIncomeBracket()
        Dim id = AddFamily("Fee" & TestData.UniqueText())
        AddFeeSchedule(id)
        Dim incomeFeeID = AddIncomeRecord(id, "2024-01-01", 1500, 1000)

        Dim show = Site.GetPage("/CaseManagement/Family/" & id & "/IncomeFee/Show/" & incomeFeeID)
        Dim fee = PageCalls.CallForm(Site, show, "IncomeFee/CalculateFamilyFees")
        Assert.Contains("""IncomeTotal"":2500", fee)
        Assert.Contains("""FTFee"":5.0000,""PTFee"":3.0000,""Rank"":1", fee)

        Sql("UPDATE ""tlnkFamilyIncome"" SET ""IncomeAmount"" = 2000 WHERE ""IncomeFeeID"" = " & incomeFeeID & " AND ""IncomeAmount"" = 1500")
        Assert.Contains("""FTFee"":10.0000,""PTFee"":6.0000,""Rank"":2", PageCalls.CallForm(Site, show, "IncomeFee/CalculateFamilyFees"))
        Assert.Contains("""FamilyFees"":{""IncomeTotal"":3000", PageCalls.CallButton(Site, show, "IncomeFee/CalculateFamilyFees", "IncomeFee/CalculateIncomeTotals"))
    End Sub

    ''' <summary>Gives a family its own fee schedule for size 3: income 2000 brings fees 5/3 (rank 1, 40th percentile),
    ''' 3000 fees 10/6 (rank 2, 85th).</summary>
    Private Shared Sub AddFeeSchedule(id As Integer)
        Sql("WITH d AS (INSERT INTO ""tblFamilyFeeDescription"" (""FamilyFeeDescription"") VALUES ('Test schedule') RETURNING ""FamilyFeeDescriptionID""),
                f AS (INSERT INTO ""tsysFamilyFee"" (""EffectiveDate"", ""FamilySize"", ""FamilyIncome"", ""FTFee"", ""PTFee"", ""Percentile"", ""Rank"", ""FamilyFeeDescriptionID"")
                      SELECT '2020-01-01', 3, v.i, v.ft, v.pt, v.p, v.r, d.""FamilyFeeDescriptionID"" FROM d, (VALUES (2000, 5, 3, 40, 1), (3000, 10, 6, 85, 2)) v(i, ft, pt, p, r))
            UPDATE ""tblFamily"" SET ""FamilyFeeSchedule"" = (SELECT ""FamilyFeeDescriptionID"" FROM d) WHERE ""FamilyID"" = " & id)
    End Sub

    ''' <summary>An income record of size 3 in effect from the date, with income lines of the amounts; its ID.</summary>
    Private Shared Function AddIncomeRecord(id As Integer, effectiveDate As String, ParamArray amounts As Integer()) As Integer
        Return CInt(Sql("WITH h AS (INSERT INTO ""tblFamilyIncomeFeeHistory"" (""FamilyID"", ""IncomeAssessment"", ""EffectiveDate"", ""FamilyFeeEffectiveDate"", ""Size"", ""FamilyFeeType"", ""WaiveFee"", ""WaiveFoodProgramEligibility"", ""InitialStateMedian"")
                VALUES (" & id & ", 0, '" & effectiveDate & "', '" & effectiveDate & "', 3, 0, false, false, true) RETURNING ""IncomeFeeID""),
                s AS (INSERT INTO ""tlkpIncomeSource"" (""IncomeSource"", ""ApplyToSubsidy"", ""ApplyToFoodProgram"") VALUES ('Test wages', true, true) RETURNING ""IncomeSourceID""),
                i AS (INSERT INTO ""tlnkFamilyIncome"" (""IncomeFeeID"", ""IncomeSourceID"", ""IncomeAmount"") SELECT h.""IncomeFeeID"", s.""IncomeSourceID"", a FROM h, s, unnest(ARRAY[" & String.Join(",", amounts) & "]) a)
            SELECT ""IncomeFeeID"" FROM h"))
    End Function

    ''' <summary>An income change notice generated with no template chosen takes its category's template, with the family's
    ''' current and prior income, fee and size in place of its codes; an income that reaches the bracket of the
    ''' MaxStateMedianFamilyIncomePercentage option's percentile is reported as over it, one below as not.</summary>
    <Fact>
    Public Sub IncomeChangeNoticeIsGeneratedWithItsIncomeCodes()
        Dim id = AddFamily("Gen" & TestData.UniqueText())
        AddFeeSchedule(id)
        Dim prior = AddIncomeRecord(id, "2024-01-01", 2500), current = AddIncomeRecord(id, "2025-01-01", 3200)
        Dim code = TestData.UniqueText()
        Sql("DELETE FROM ""tlkpOption"" WHERE ""OptionName"" IN ('MaxStateMedianFamilyIncomePercentage', 'FamilyIncomeExceedsMaxPercentNotification');
             INSERT INTO ""tlkpOption"" (""OptionName"", ""OptionValue"") VALUES ('MaxStateMedianFamilyIncomePercentage', '85'), ('FamilyIncomeExceedsMaxPercentNotification', '1');
             WITH c AS (INSERT INTO ""tlkpNOACategory"" (""NOACategory"", ""NOACategoryCode"") VALUES ('Income change', '" & code & "') RETURNING ""NOACategoryID"")
             INSERT INTO ""tlkpNOATemplate"" (""NOATypeID"", ""NOACategoryID"", ""TemplateType"", ""NOAText"", ""Spanish"", ""Determination"", ""InitialApproval"", ""Change"", ""Recertification"", ""Denied"", ""Terminated"", ""PaymentChange"", ""DelinquentFee"", ""Referral"", ""Ineligibility"", ""ReqRcpt"", ""ReqChange"", ""Checklist"")
             SELECT 0, ""NOACategoryID"", 'Income', 'From @@PrevIncome to @@CurIncome, fee @@PrevFeesFT to @@CurFeesFT, size @@CurSize.', false, false, false, false, false, false, false, false, false, false, false, false, false, false FROM c")
        Dim path = "/CaseManagement/Family/" & id & "/IncomeFee/"
        Dim check = ChildProviderData.ActionAddress(Site.GetPage(path & "Show/" & current), "CheckIncomeExceedsMaxPercent")
        Assert.Contains("""IncomeExcess"":true,""IncomeExceedsMaxPercent"":85", Site.GetPage(check & "?familyIncomeFeeHistoryID=" & current))
        Dim initial = ChildProviderData.ActionAddress(Site.GetPage("/CaseManagement/Child/New?familyId=" & id), "HasInitialIncome")
        ChildProviderData.WithOption("NotifyIncomeCheckUponNewChild", "1", Sub() Assert.Contains("""hasIncome"":1", Site.GetPage(initial & "?FamilyID=" & id)))
        Assert.Contains("""IncomeExcess"":false", Site.GetPage(path & "CheckIncomeExceedsMaxPercent?familyIncomeFeeHistoryID=" & prior))

        Dim query = "?familyID=" & id & "&EffectiveDate=01/15/2026&NOACategoryCode=" & code & "&NewIncomeRecord=false"
        Assert.Contains("value=""" & code & """", Site.GetPage(path & "NOATemplateSelection" & query & "&GenerateNOAOption=1"))
        Dim notice = CInt(Regex.Match(Site.GetPage(path & "GenerateNOA" & query & "&TemplateID=0"), """NOAID"":(\d+)").Groups(1).Value)
        Assert.Equal("From $2,500.00 to $3,200.00, fee $5.00 to $10.00, size 3. True", Sql("SELECT ""NOAText"" || ' ' || initcap(""Change""::text) FROM ""tlnkFamilyNOA"" WHERE ""FamilyNOAID"" = " & notice & " AND ""FamilyID"" = " & id))
    End Sub

    ''' <summary>Runs SQL on the test database (CARE_PGPORT); the first value it returns.</summary>
    Private Shared Function Sql(text As String) As Object
        Using connection As New Npgsql.NpgsqlConnection("Host=127.0.0.1;Port=" & If(Environment.GetEnvironmentVariable("CARE_PGPORT"), "5433") & ";Database=care;Username=care;Password=care")
            connection.Open()
            Using command As New Npgsql.NpgsqlCommand(text, connection)
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>A family sub-screen of the generic kind: its Add form starts at the family; a row added through its Create form shows on the family's tab,
    ''' its Update changes it and its Delete removes it.</summary>
    <Theory>
    <InlineData("StatusEntry", "/CaseManagement/Family/{0}/StatusEntry/", "StatusMemo", "StatusID|1|StatusStartDate|01/01/2026")>
    <InlineData("CaseNumber", "/CaseManagement/FamilyCaseNumber/", "CaseNumber", "StartDate|01/01/2026")>
    <InlineData("ATSLogins", "/CaseManagement/Family/{0}/ATSLogin/", "Login", "Password|pw123456|PinCode|1234|FirstName|Ann|LastName|Ats")>
    <InlineData("CalWORKsHistory", "/CaseManagement/FamilyCalWORKsHistory/", "ChangeNotes", "ST101Date|02/01/2026")>
    <InlineData("CaseNotes", "/CaseManagement/FamilyCaseNote/", "Notes", "NotesDate|01/01/2026")>
    <InlineData("Employment", "/CaseManagement/FamilyEmployment/", "CompanyName", "ParentType|1|StartDate|01/01/2026|ZipCode|")>
    <InlineData("School", "/CaseManagement/FamilySchool/", "Name", "ParentType|1|StartDate|01/01/2026|ZipCode|")>
    <InlineData("Contact", "/CaseManagement/FamilyContact/", "Extension", "ParentTypeID|1|ContactTypeID|1|Detail|(555) 123-4567")>
    Public Sub SubScreenAddsEditsAndDeletesTheFamilysRows(tab As String, path As String, markerField As String, fields As String)
        Sql("INSERT INTO ""tlkpStatus"" (""StatusID"", ""Status"", ""StatusCode"", ""RedFlag"", ""StatusInactive"") VALUES (1, 'Test status', 'T', false, false) ON CONFLICT DO NOTHING")
        Dim id = AddFamily("Sub" & TestData.UniqueText())
        Dim screen = String.Format(path, id)
        Dim marker = "m" & TestData.UniqueText()
        Assert.Contains("name=""FamilyID"" type=""text"" value=""" & id & """", Site.GetPage(screen & "Add?parentId=" & id))
        Dim form = {"FamilyID", id.ToString(), markerField, marker}.Concat(fields.Split("|"c)).ToArray()
        Site.Post(screen & "Create?parentId=" & id, form)

        Dim tabPage = Site.GetPage("/CaseManagement/Family/" & tab & "/" & id)
        Assert.Contains(marker, tabPage)
        Dim rowID = Regex.Match(tabPage, "/Edit(?:/|\?id=)(\d+)").Groups(1).Value
        Assert.NotEqual("", rowID)

        form(3) = "b" & marker
        Site.Post(screen & "Update/" & rowID & "?parentId=" & id, form)
        Assert.Contains("b" & marker, Site.GetPage("/CaseManagement/Family/" & tab & "/" & id))

        Site.Post(screen & "Delete/" & rowID & "?parentId=" & id)
        Assert.DoesNotContain(marker, Site.GetPage("/CaseManagement/Family/" & tab & "/" & id))
    End Sub

    ''' <summary>A notice of action: created from its Add form, listed on the family's NOA tab, copied, its
    ''' reason-for-action form (ZENROVEX approval) shown and saved, and the copy deleted (an audit log row).</summary>
    <Fact>
    Public Sub NoticeIsCreatedCopiedAndItsActionFormSaved()
        Dim id = AddFamily("Noa" & TestData.UniqueText())
        Assert.Contains("name=""NOAText""", Site.GetPage("/CaseManagement/FamilyNOA/Add?familyID=" & id))
        Dim text = "Notice " & TestData.UniqueText()
        Dim shown = Site.Post("/CaseManagement/FamilyNOA/Create", "FamilyID", id.ToString(), "NOADate", "03/01/2026", "EffectiveDate", "03/15/2026", "AppealDate", "03/20/2026", "NOAText", text, "FamilyNOATypeID", "5")
        Assert.Contains(text, shown)
        Dim noaID = CInt(Sql("SELECT ""FamilyNOAID"" FROM ""tlnkFamilyNOA"" WHERE ""FamilyID"" = " & id))

        Dim copied = Site.Post(ChildProviderData.ActionAddress(Site.GetPage("/CaseManagement/FamilyNOA/Show?familyID=" & id & "&ID=" & noaID), "CopyNOA"))
        Dim copyID = CInt(Regex.Match(copied, """newNOAID"":(\d+)").Groups(1).Value)
        Assert.NotEqual(noaID, copyID)
        Dim tab = Site.GetPage("/CaseManagement/Family/NOA/" & id)
        Assert.Equal(2, Regex.Matches(tab, Regex.Escape(text)).Count)

        Dim form = Site.GetPage("/CaseManagement/FamilyNOA/DisplayActionForm?selectedNOATypeID=0&selectedAction=InitialApproval&DALLAFENFormatID=0&ZENROVEXFormatID=10&parentID=" & id & "&familyNOAID=" & copyID & "&EffectiveDate=03/15/2026")
        Assert.Contains("name=""ApplicationDate""", form)
        Dim viewURL = Regex.Match(form, "name=""ViewURL"" value=""([^""]+)""").Groups(1).Value
        Site.Post("/CaseManagement/FamilyNOA/UpdateAction/" & copyID & "?NOATypeID=0&parentId=" & id, "ViewURL", viewURL, "selectedAction", "InitialApproval",
                  "DALLAFENFormatID", "0", "ZENROVEXFormatID", "10", "FamilyNOAID", copyID.ToString(), "ApplicationDate", "02/02/2026")
        Assert.Equal(New Date(2026, 2, 2), CDate(Sql("SELECT ""ApplicationDate"" FROM ""tlnkFamilyNOA_ZENROVEX_Default_Approval"" WHERE ""FamilyNOAID"" = " & copyID)))
        Site.Post("/CaseManagement/FamilyNOA/Delete?parentId=" & id & "&familyID=" & id & "&ID=" & copyID)
        Assert.Equal(1, Regex.Matches(Site.GetPage("/CaseManagement/Family/NOA/" & id), Regex.Escape(text)).Count)
        Assert.Equal(1L, CLng(Sql("SELECT count(*) FROM ""tblAuditLog"" WHERE ""FamilyID"" = " & id & " AND ""AuditLogDetail"" LIKE 'ID=" & copyID & ";%'")))
    End Sub

    ''' <summary>A notice with a child, a schedule, a required document and an ST1-09 referral is deleted with them, and so is its copy.</summary>
    <Fact>
    Public Sub NoticeIsDeletedWithItsChildrenSchedulesDocumentsAndReferral()
        Dim id = AddFamily("Noa" & TestData.UniqueText())
        Site.Post("/CaseManagement/FamilyNOA/Create", "FamilyID", id.ToString(), "NOADate", "03/01/2026", "EffectiveDate", "03/15/2026", "AppealDate", "03/20/2026", "NOAText", "n", "FamilyNOATypeID", "5")
        Dim noaID = CInt(Sql("SELECT ""FamilyNOAID"" FROM ""tlnkFamilyNOA"" WHERE ""FamilyID"" = " & id))
        Dim childID = ChildProviderData.NewChild(Site, id, "Kid" & TestData.UniqueText())
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Dim scheduleID = ChildProviderData.NewSchedule(Site, childID, providerID)
        Sql(String.Format("INSERT INTO ""tlnkFamilyNOAChildProvider"" (""FamilyNOAID"", ""ChildID"", ""ProviderID"") VALUES ({0}, {1}, {2});
            INSERT INTO ""tlnkFamilyNOAChildSchedule"" (""FamilyNOAID"", ""ScheduleID"") VALUES ({0}, {3});
            WITH d AS (INSERT INTO ""tlkpRequiredDocument"" (""RequiredDocument"", ""Inactive"") VALUES ('Pay stubs', false) RETURNING ""RequiredDocumentID"")
            INSERT INTO ""tlnkFamilyNOARequiredDocument"" (""FamilyNOAID"", ""RequiredDocumentID"") SELECT {0}, ""RequiredDocumentID"" FROM d;
            INSERT INTO ""tlnkFamilyNOA_TALREVAN_ST109"" (""FamilyNOAID"", ""Providername"", ""DueDate"") VALUES ({0}, 'P', '2026-04-01')", noaID, childID, providerID, scheduleID))
        Dim copyID = CInt(Regex.Match(Site.GetPage("/CaseManagement/FamilyNOA/CopyNOA/" & noaID), """newNOAID"":(\d+)").Groups(1).Value)
        For Each notice In {copyID, noaID}
            Assert.Contains("The Family NOA was successfully deleted.", Site.Post("/CaseManagement/FamilyNOA/Delete/" & notice & "?familyID=" & id))
        Next
        Dim left = "(SELECT count(*) FROM ""{0}"" WHERE ""FamilyNOAID"" IN ({1}, {2}))"
        Assert.Equal(0L, CLng(Sql("SELECT " & String.Join(" + ", {"tlnkFamilyNOA", "tlnkFamilyNOAChildProvider", "tlnkFamilyNOAChildSchedule", "tlnkFamilyNOARequiredDocument", "tlnkFamilyNOA_TALREVAN_ST109"}.
                                                    Select(Function(t) String.Format(left, t, noaID, copyID))))))
    End Sub

    ''' <summary>The notice Add page's Back to the list opens the family's notices (the list named no family and answered 500).</summary>
    <Fact>
    Public Sub NoticeAddPageLeadsBackToTheFamilysNotices()
        Dim id = AddFamily("Back" & TestData.UniqueText())
        Site.Post("/CaseManagement/FamilyNOA/Create", "FamilyID", id.ToString(), "NOADate", "03/01/2026", "EffectiveDate", "03/15/2026", "AppealDate", "03/20/2026", "NOAText", "Back list", "FamilyNOATypeID", "5")
        Dim back = Regex.Match(Site.GetPage($"/CaseManagement/FamilyNOA/Add?parentId={id}&familyID={id}"), "<a href=""([^""]*)"">Back to the list").Groups(1).Value
        Assert.Contains("Back list", Site.GetPage(Net.WebUtility.HtmlDecode(back)))
    End Sub

    ''' <summary>With ProgramSource 2 (the schedules) the family dashboard shows a child's current program from
    ''' its schedule that has no stop date.</summary>
    <Fact>
    Public Sub TheDashboardTakesTheProgramOfAnOpenEndedSchedule()
        Dim c = PaymentCase.Create()
        ChildProviderData.WithOption("ProgramSource", "2",
            Sub() Assert.Contains("<td>" & c.Program & "</td><td>T" & c.Tag & "</td>", Site.GetPage("/CaseManagement/Family/Dashboard/" & c.Family)))
    End Sub

    ''' <summary>The dashboard's family search offers the options its controller reads; limited to the user's own
    ''' families it finds none of a family with no specialist, and with the limit unchecked (kept as the user's preference) it does.</summary>
    <Fact>
    Public Sub DashboardSearchOffersItsOptionsAndFindsBeyondTheUsersOwnFamilies()
        Dim name = "Dash" & TestData.UniqueText(), id = AddFamily(name)
        Dim search = Function(limit As String) Site.Post("/CaseManagement/Home/families", "search", "true", "FamilySearchQuery", name, "FamilyFilter_LimitToUser", limit,
                                                          "FamilyFilter_FamilyName", "true,false", "FamilyFilter_TermShow", "2")
        Dim limited = search("true,false")
        Assert.Contains("name=""FamilyFilter_LimitToUser"" type=""checkbox""", limited)
        Assert.Contains("<select name=""FamilyFilter_TermShow"">", limited)
        Assert.DoesNotContain("<td>" & id & "</td>", limited)
        Try
            Dim found = search("false")
            Assert.Contains("<td>" & id & "</td>", found)
            Assert.DoesNotContain("checked=""checked"" id=""FamilyFilter_LimitToUser""", found)
        Finally
            search("true,false")
        End Try
    End Sub

    ''' <summary>The dashboard opens the imports in place: an E-List file whose family is in CARE is flagged by
    ''' the import's check, one of a new family imported; the CARE records export returns the families. Its search results' next
    ''' page and a family's details open in place; a report's page adds it to the favorites, which the dashboard removes.</summary>
    <Fact>
    Public Sub DashboardOpensItsToolsPagesDetailsAndFavoritesInPlace()
        Dim name = "Dash" & TestData.UniqueText(), dashboard = Site.GetPage("/CaseManagement/Home/families")
        Dim eList = PageCalls.CallForm(Site, dashboard, "/CaseManagement/ImportEListRecord")
        Dim check = Regex.Match(eList, "data-checks='\[\{""url"":""([^""]+)""").Groups(1).Value, import = Regex.Match(eList, "action=""([^""]*UpdateImportEListRecord)""").Groups(1).Value
        Dim file = Function(last As String)
                       Dim f = Enumerable.Repeat("", 46).ToArray()
                       f(0) = "F" : f(2) = "1 Main St" : f(3) = "Ann" : f(4) = last
                       For Each i In {25, 26, 27, 29, 31} : f(i) = "False" : Next
                       Return String.Join(vbTab, f) & vbCrLf & String.Join(vbTab, {"C", "", "", "Kid", last, "02/03/2020", "False", "", "False", "False", "False", "False", "", "", ""}) & vbCrLf
                   End Function
        Dim known = AddFamily(name)
        Assert.Contains("""familyIDs"":""" & known & """", PostFile(check, "FileLocation", file(name), "DivisionID", "1"))
        Assert.Contains("Imported family", PostFile(import, "FileLocation", file(name & "E"), "DivisionID", "1"))
        Dim imported = CInt(Sql("SELECT ""FamilyID"" FROM ""tblFamily"" WHERE ""PrimaryLastName"" = '" & name & "E'"))
        Assert.Contains("Stop date must be on or after start date.", PageCalls.CallForm(Site, dashboard, "/CaseManagement/ImportExportCARERecords"))
        Assert.Contains("HF1," & imported & ",", Site.Post("/CaseManagement/UpdateImportCARERecords", "Export", "true", "DivisionID", "1", "ProgramGroupID", "0", "StartDate", "", "StopDate", ""))
        For i = 1 To 20
            AddFamily(name & "P" & i)
        Next
        Dim results = Site.Post("/CaseManagement/Home/families", "search", "true", "FamilySearchQuery", name, "FamilyFilter_LimitToUser", "false", "FamilyFilter_FamilyName", "true,false", "FamilyFilter_TermShow", "2")
        Assert.Equal(2, Regex.Matches(PageCalls.CallForm(Site, results, "/CaseManagement/DashboardPage/families/2"), "<tr><td>\d+</td>").Count)
        Assert.Contains(">Kid " & name & "E</a>", PageCalls.CallForm(Site, results, "/ReturnFamilyDetail/" & imported))
        Site.Post("/CaseManagement/Home/families", "search", "true", "FamilySearchQuery", "", "FamilyFilter_LimitToUser", "true,false")
        Assert.Contains("Evening/Weekend Schedules", PageCalls.CallForm(Site, Site.GetPage("/Reports/EveningWeekendSchedulesReport"), "/CaseManagement/AddFavorite/"))
        Dim favorites = Site.GetPage("/CaseManagement/Home/families")
        Assert.Contains("<td>Evening/Weekend Schedules</td>", favorites)
        Assert.DoesNotContain("Evening/Weekend Schedules", PageCalls.CallForm(Site, favorites, "/CaseManagement/RemoveFavorite/Evening/Weekend"))
    End Sub

    ''' <summary>A notice's page offers its schedules (by the notice's type) and the action form of each action it is
    ''' checked for (its type, the agency's format); the TALREVAN Referral form leads to the notice's ST1-09 referrals, one added.</summary>
    <Fact>
    Public Sub NoticePageOffersItsSchedulesActionFormsAndReferrals()
        Dim id = AddFamily("Ref" & TestData.UniqueText()), format = Sql("SELECT ""OptionValue"" FROM ""tlkpOption"" WHERE ""OptionName"" = 'FamilyNOAFormatDALLAFEN'").ToString()
        Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '8' WHERE ""OptionName"" = 'FamilyNOAFormatDALLAFEN'")
        Try
            Site.Post("/CaseManagement/FamilyNOA/Create", "FamilyID", id.ToString(), "NOADate", "03/01/2026", "EffectiveDate", "03/15/2026", "AppealDate", "03/20/2026",
                      "NOAText", "Referral", "FamilyNOATypeID", "2", "Referral", "true", "InitialApproval", "true", "Recertification", "true")
            Dim noa = CInt(Sql("SELECT ""FamilyNOAID"" FROM ""tlnkFamilyNOA"" WHERE ""FamilyID"" = " & id))
            Dim links = Regex.Matches(Site.GetPage("/CaseManagement/FamilyNOA/Show?familyID=" & id & "&ID=" & noa), "href=""(/CaseManagement/FamilyNOA[^""]*)""").Cast(Of Match)().
                Select(Function(m) Net.WebUtility.HtmlDecode(m.Groups(1).Value)).ToList()
            Assert.Contains("name=""FamilyNOAID""", Site.GetPage(links.Single(Function(l) l.Contains("/ScheduleSelector/") AndAlso l.Contains("NOATypeID=2"))))
            Assert.Contains("name=""TrustlineRegistered""", Site.GetPage(links.Single(Function(l) l.Contains("selectedAction=InitialApproval&DALLAFENFormatID=8"))))
            ' Only the forms that DisplayActionForm serves for the type and format are linked: none for Recertification
            ' (type 2, format 8), none at all for a notice of type 5 (what Add gives).
            Assert.DoesNotContain(links, Function(l) l.Contains("selectedAction=Recertification"))
            Site.Post("/CaseManagement/FamilyNOA/Create", "FamilyID", id.ToString(), "NOADate", "03/01/2026", "EffectiveDate", "03/15/2026", "AppealDate", "03/20/2026",
                      "NOAText", "Income", "FamilyNOATypeID", "5", "InitialApproval", "true")
            Dim income = CInt(Sql("SELECT max(""FamilyNOAID"") FROM ""tlnkFamilyNOA"" WHERE ""FamilyID"" = " & id))
            Assert.DoesNotContain("DisplayActionForm", Site.GetPage("/CaseManagement/FamilyNOA/Show?familyID=" & id & "&ID=" & income))
            Dim referral = Site.GetPage(links.Single(Function(l) l.Contains("selectedNOATypeID=2&selectedAction=Referral")))
            Dim add = Regex.Match(referral, "href=""(/CaseManagement/FamilyNOA_DALLAFEN_TALREVAN_ST109/Add\?parentId=" & noa & ")""").Groups(1).Value
            Assert.Contains("name=""Providername""", Site.GetPage(add))
            Site.Post(add.Replace("/Add", "/Create"), "FamilyNOAID", noa.ToString(), "Providername", "Vacant Care", "DueDate", "04/01/2026", "Contactname", "Pat", "Phonenumber", "(555) 123-4567")
            Assert.Contains("<td>5551234567</td>", Site.GetPage(links.Single(Function(l) l.Contains("TALREVAN_ST109/List?parentId=" & noa))))
        Finally
            Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '" & format & "' WHERE ""OptionName"" = 'FamilyNOAFormatDALLAFEN'")
        End Try
    End Sub

    ''' <summary>A notice's children and schedules picked in its selectors are kept on it, and its required and ST1-10A documents; its
    ''' request for documentation leaves a reminder and a case note naming them; a VALSATRO ST112 form keeps each child's
    ''' days and hours of care; the hours text copies the child's schedule memo; templates of its type and action are offered.</summary>
    <Fact>
    Public Sub NoticeKeepsItsChildrenSchedulesDocumentsAndCareHours()
        Dim data As New AttendanceFeeData(), text = "Template " & TestData.UniqueText(), document = "Doc " & TestData.UniqueText()
        Dim id = data.FamilyID.ToString(), noaPath = "/CaseManagement/FamilyNOA/"
        Sql("UPDATE ""tblSchedule"" SET ""Memo"" = 'Mon-Fri 8-1' WHERE ""ScheduleID"" = " & data.ScheduleID & ";
             DELETE FROM ""tlkpOption"" WHERE ""OptionName"" = 'CopyScheduleMemoTextToHoursTextForNewFamilyNOA';
             INSERT INTO ""tlkpOption"" (""OptionName"", ""OptionValue"") VALUES ('CopyScheduleMemoTextToHoursTextForNewFamilyNOA', '1');
             WITH c AS (INSERT INTO ""tlkpNOACategory"" (""NOACategory"") VALUES ('Approval') RETURNING ""NOACategoryID"")
             INSERT INTO ""tlkpNOATemplate"" (""NOATypeID"", ""NOACategoryID"", ""TemplateType"", ""NOAText"", ""Spanish"", ""Determination"", ""InitialApproval"", ""Change"", ""Recertification"", ""Denied"", ""Terminated"", ""PaymentChange"", ""DelinquentFee"", ""Referral"", ""Ineligibility"", ""ReqRcpt"", ""ReqChange"", ""Checklist"")
             SELECT 5, ""NOACategoryID"", 'Approval', '" & text & "', false, false, true, false, false, false, false, false, false, false, false, false, false, false FROM c")
        Site.Post(noaPath & "Create", "FamilyID", id, "NOADate", "03/01/2025", "EffectiveDate", "03/15/2025", "AppealDate", "03/20/2025", "NOAText", "Kids", "FamilyNOATypeID", "5")
        Dim noa = Sql("SELECT ""FamilyNOAID"" FROM ""tlnkFamilyNOA"" WHERE ""FamilyID"" = " & id).ToString(), keys = "?parentID=" & id & "&id=" & noa
        Dim row = Regex.Match(Site.GetPage(noaPath & "ChildrenSelector" & keys), "name=""FamilyNOAChildproviderid"" value=""(\d+)""").Groups(1).Value
        Site.Post(noaPath & "UpdateChildrenListing", "FamilyNOAID", noa, "FamilyNOAChildproviderid", row, "providerID", data.ProviderID.ToString(), "includeOnNOA", "True")
        row = Regex.Match(Site.GetPage(noaPath & "ScheduleSelector" & keys & "&effectiveDate=03/15/2025&NOATypeID=5"), "name=""FamilyNOAChildScheduleid"" value=""(\d+)""").Groups(1).Value
        Site.Post(noaPath & "UpdateScheduleListing", "FamilyNOAID", noa, "FamilyNOAChildScheduleid", row, "includeOnNOA", "True", "IncludeClosedSched", "False")
        Assert.Equal(data.ChildID & " " & data.ProviderID & " " & data.ScheduleID, Sql("SELECT concat_ws(' ', p.""ChildID"", p.""ProviderID"", s.""ScheduleID"") FROM ""tlnkFamilyNOAChildProvider"" p JOIN ""tlnkFamilyNOAChildSchedule"" s USING (""FamilyNOAID"") WHERE ""FamilyNOAID"" = " & noa))

        Dim doc = Sql("INSERT INTO ""tlkpRequiredDocument"" (""RequiredDocumentCode"", ""RequiredDocument"", ""Inactive"") VALUES ('RD', '" & document & "', false) RETURNING ""RequiredDocumentID""").ToString()
        Assert.Contains(document, Site.GetPage(noaPath & "RequiredDocumentSelector" & keys & "&languageID=2"))
        Site.Post(noaPath & "UpdateDocuments" & keys, "LanguageID", "2", "assigned_documents", doc)
        For Each kind In {"1", "2"}
            Site.GetPage(noaPath & "GenerateReminder_CaseNotesAtRequestForDoc?NOAID=" & noa & "&GenerationTypeID=" & kind)
        Next
        Assert.Equal("2025-03-15 Request for documentation: " & document, Sql("SELECT ""DueDate""::date || ' ' || ""Description"" FROM ""tlnkFamilyReminder"" WHERE ""FamilyID"" = " & id))
        Assert.Contains(document & ", due 03/15/2025", Site.GetPage("/CaseManagement/Family/CaseNotes/" & id))
        Dim other = Sql("INSERT INTO ""tlkpParticipantOtherDocuments_ST110A"" (""ParticipantOtherDocumentsCode"", ""ParticipantOtherDocuments"") VALUES ('PO', '" & document & "') RETURNING ""ParticipantOtherDocumentsID""").ToString()
        Dim viewURL = Regex.Match(Site.GetPage(noaPath & "ParticipantDocumentSelector" & keys), "name=""ViewURL"" value=""([^""]+)""").Groups(1).Value
        Site.Post(noaPath & "Update_DALLAFEN_TALREVAN_ST110A_Documents" & keys & "&docType=1", "ViewURL", viewURL, "assigned_documents", other)
        Assert.Contains("value=""" & other & """ checked=""checked"" /> " & document, Site.GetPage(noaPath & "ParticipantDocumentSelector" & keys))

        Dim form = Site.GetPage(noaPath & "DisplayActionForm?selectedNOATypeID=2&selectedAction=InitialApproval&DALLAFENFormatID=11&ZENROVEXFormatID=0&parentID=" & id & "&familyNOAID=" & noa & "&EffectiveDate=03/15/2025")
        Dim line = Regex.Match(form, "name=""(DaysOfCare_\d+)""").Groups(1).Value
        Site.Post(noaPath & "UpdateAction/" & noa & "?NOATypeID=2&parentId=" & id, "ViewURL", "~/Areas/CaseManagement/Views/FamilyNOA/DALLAFEN/VALSATRO/ST112.ascx", "selectedAction", "InitialApproval",
                  "DALLAFENFormatID", "11", "ZENROVEXFormatID", "0", line, "Mon-Fri", line.Replace("Days", "Hours"), "25")
        Assert.Equal("Mon-Fri 25", Sql("SELECT ""DaysOfCare"" || ' ' || ""HoursOfCare"" FROM ""tlnkFamilyNOA_VALSATRO_ST112_Child"" WHERE ""FamilyNOAID"" = " & noa))

        Assert.Contains("""MemoText"":""Mon-Fri 8-1""", Site.GetPage(noaPath & "CopyScheduleMemoTextToHoursText?FamilyID=" & id & "&EffectiveDate=03/15/2025"))
        Dim flags = String.Concat({"Determination", "Change", "Recertification", "Denied", "Terminated", "PaymentChange", "DelinquentFee", "Referral", "Ineligibility", "ReqRcpt", "ReqChange", "Checklist", "Spanish"}.Select(Function(f) "&" & f & "=false"))
        Assert.Contains(text, Site.GetPage(noaPath & "RequeryNOATemplates?FamilyID=" & id & "&NOATypeID=5&EffectiveDate=03/15/2025&InitialApproval=true" & flags))
        Assert.DoesNotContain(text, Site.GetPage(noaPath & "RequeryNOATemplates?FamilyID=" & id & "&NOATypeID=5&EffectiveDate=03/15/2025&InitialApproval=false" & flags.Replace("Denied=false", "Denied=true")))
    End Sub

    ''' <summary>A child's emergency contact that is its family's primary parent (row -2): the phones saved on it are the
    ''' parent's on the family record.</summary>
    <Fact>
    Public Sub ParentEmergencyContactPhonesAreSavedOnTheFamily()
        Dim data As New AttendanceFeeData()
        Sql("INSERT INTO ""tlkpRelationship"" (""Relationship"", ""RelationshipCode"") SELECT 'Parent', '01' WHERE NOT EXISTS (SELECT 1 FROM ""tlkpRelationship"");
             UPDATE ""tblFamily"" SET ""PrimaryRelationshipID"" = (SELECT min(""RelationshipID"") FROM ""tlkpRelationship"") WHERE ""FamilyID"" = " & data.FamilyID)
        Site.Post("/CaseManagement/ChildEmergencyContact/Update/-2?parentId=" & data.ChildID, "HomePhoneNumber", "(555) 111-2222", "CellPhoneNumber", "5553334444", "PhoneNumber", "5556667777", "Extension", "12")
        Assert.Equal("5551112222 5553334444 5556667777 12", Sql("SELECT concat_ws(' ', ""PrimaryHomePhone"", ""PrimaryCellPhone"", ""PrimaryWorkPhone"", ""PrimaryWorkPhoneExtension"") FROM ""tblFamily"" WHERE ""FamilyID"" = " & data.FamilyID))
    End Sub

    ''' <summary>A child's schedule checked against its family's need (Schedule/ValidateByFamilyNeed, on the schedule's
    ''' working copy): care on a day no need schedule covers, and care starting before the need hours, are reported.</summary>
    <Fact>
    Public Sub ScheduleOutsideTheFamilysNeedIsReported()
        Dim data As New AttendanceFeeData()
        Dim need = Sql("INSERT INTO ""tlkpNeedStatus"" (""NeedStatus"", ""NeedStatusCode"", ""Inactive"") VALUES ('Working', 'W', false) RETURNING ""NeedStatusID""").ToString()
        Site.Post("/CaseManagement/FamilyServiceNeed/Create?parentId=" & data.FamilyID, "FamilyID", data.FamilyID.ToString(), "NeedStatusID", need, "Employment", "1", "FamilyMemberID", "1",
                  "ServiceStartDate", "01/01/2025", "Name", "Work", "HasSchedule", "1", "EffectiveDate", "01/01/2025", "WeeklyHoursTotal", "32", "RowCount", "1", "Hours1", "8",
                  "StartTime1", "09:00", "StopTime1", "17:00", "Monday1", "true", "Tuesday1", "true", "Wednesday1", "true", "Thursday1", "true")
        Site.GetPage("/CaseManagement/Schedule/Enrollment/" & data.ScheduleID & "/0")
        Dim result = Site.GetPage("/CaseManagement/Schedule/ValidateByFamilyNeed?ScheduleId=" & data.ScheduleID)
        Assert.Contains("""isValid"":0", result)
        Assert.Contains("Care on Monday from 08:00 to 13:00 is outside the family\u0027s need hours (09:00 to 17:00).", result)
        Assert.Contains("Care on Friday falls on no day of the family\u0027s need schedules.", result)
    End Sub

    ''' <summary>The case file's print tabs post the family's ID to their reports (the application forms with their rules); the employer lookup finds an employer.</summary>
    <Fact>
    Public Sub CaseFilePrintTabsAndEmployerLookupServeTheFamily()
        Dim id = AddFamily("Print" & TestData.UniqueText())
        For Each printTab In {"NineDataElements|NineDataElementsReport/DisplayReport", "FoodProgramApplication|FoodProgramApplicationReport/DisplayReport",
                         "PersonalRights|PersonalRightsReport/DisplayReport", "Enrollment|NonSubsidizedEnrollmentReport/DisplayReport", "MELRATIA9600|MELRATIA9600Report/DisplayReport",
                         "EssentialWorkerApplication|MELRATIA9600Report/DisplayReport_EssentialWorker", "MELRATIA9600Queue|MELRATIA9600Report/DisplayReport"}
            Dim parts = printTab.Split("|"c), page = Site.GetPage("/CaseManagement/Family/" & parts(0) & "/" & id)
            Assert.Contains("action=""/Reports/" & parts(1) & """", page)
            Assert.Contains("name=""FamilyID"" type=""hidden"" value=""" & id & """", page)
            ' The application forms opened in place carry the rules their actions set (an effective date that is a date).
            If {"MELRATIA9600", "EssentialWorkerApplication"}.Contains(parts(0)) Then Assert.Contains("&quot;Kind&quot;:&quot;ValidateDate&quot;,&quot;Field&quot;:&quot;EffectiveDate&quot;", Regex.Match(page, "<form [^>]*>").Value)
        Next
        ' The 9600 application opened on the family's page links its queue page.
        Dim application = PageCalls.CallForm(Site, Site.GetPage("/CaseManagement/Family/Show/" & id), "/Family/MELRATIA9600/")
        Assert.Contains("action=""/Reports/MELRATIA9600Report/DisplayReport""", Site.GetPage(Link(application, "/Family/MELRATIA9600Queue/" & id)))
        Dim employer = "Employer" & TestData.UniqueText()
        Sql("INSERT INTO ""tlkpEmployer"" (""Employer"") VALUES ('" & employer & "')")
        Assert.Contains("<td>" & employer & "</td>", Site.GetPage("/CaseManagement/Family/SearchEmployer?EmployerName=" & employer))
    End Sub

    ''' <summary>A service need copied from the copy form its page opens: the old need stops on the date given, the new one starts
    ''' with its week schedule line; the tab lists both by pages.</summary>
    <Fact>
    Public Sub ServiceNeedIsCopiedWithItsNewSchedule()
        Dim need = Sql("INSERT INTO ""tlkpNeedStatus"" (""NeedStatus"", ""NeedStatusCode"", ""Inactive"") VALUES ('Employed', 'E', false) RETURNING ""NeedStatusID""").ToString()
        Dim id = AddFamily("Copy" & TestData.UniqueText()).ToString()
        Site.Post("/CaseManagement/FamilyServiceNeed/Create?parentId=" & id, "FamilyID", id, "NeedStatusID", need, "Employment", "1", "FamilyMemberID", "1", "ServiceStartDate", "01/05/2026", "Name", "Old job")
        Dim old = Sql("SELECT ""FamilyServiceNeedID"" FROM ""tblFamilyServiceNeed"" WHERE ""FamilyID"" = " & id).ToString()
        Dim copy = PageCalls.CallForm(Site, Site.GetPage("/CaseManagement/FamilyServiceNeed/Edit/" & old & "?parentId=" & id), "FamilyServiceNeed/CopyNeed")
        Assert.Contains("name=""FamilyNeedID"" type=""hidden"" value=""" & old & """", copy)
        PageCalls.CallForm(Site, copy, "FamilyServiceNeed/CopySchedule", "OldStopDate", "06/30/2026", "FamilyNeedStatusID", need, "FamilyMemberID", "1", "ServiceStartDate", "07/01/2026",
                           "Name", "New job", "EffectiveDate", "07/01/2026", "WeeklyHoursTotalCopy", "20", "Memo", "copied", "Hours_1", "4", "StartTime_1", "09:00", "StopTime_1", "13:00", "Monday_1", "true")
        Assert.Equal("Old job 2026-06-30|New job 20.0000 4.0000 t", Sql("SELECT string_agg(concat_ws(' ', n.""Name"", n.""StopDate""::date, s.""WeeklyHours"", d.""Hours"", d.""Monday""), '|' ORDER BY n.""FamilyServiceNeedID"")
            FROM ""tblFamilyServiceNeed"" n LEFT JOIN ""tblFamilyServiceNeedSchedule"" s USING (""FamilyServiceNeedID"") LEFT JOIN ""tblFamilyServiceNeedScheduleDetail"" d USING (""FamilyServiceNeedScheduleID"") WHERE n.""FamilyID"" = " & id))
        Assert.Contains("New job", PageCalls.CallForm(Site, Site.GetPage("/CaseManagement/Family/ServiceNeed/" & id), "FamilyServiceNeed/NeedListContent"))
    End Sub

    ''' <summary>A need whose week schedule line fails to save (a time that is no time) is reported: its Add page comes back
    ''' with the error, and so does the next page after a copy of it.</summary>
    <Fact>
    Public Sub NeedScheduleThatFailsToSaveIsReported()
        Dim need = Sql("INSERT INTO ""tlkpNeedStatus"" (""NeedStatus"", ""NeedStatusCode"", ""Inactive"") VALUES ('Employed', 'E', false) RETURNING ""NeedStatusID""").ToString()
        Dim id = AddFamily("Bad" & TestData.UniqueText()).ToString()
        Dim page = Site.Post("/CaseManagement/FamilyServiceNeed/Create?parentId=" & id, "FamilyID", id, "NeedStatusID", need, "Employment", "1", "FamilyMemberID", "1", "ServiceStartDate", "01/05/2026",
                             "Name", "Job", "HasSchedule", "1", "EffectiveDate", "01/05/2026", "RowCount", "1", "Hours1", "8", "StartTime1", "nine", "StopTime1", "17:00")
        Assert.Contains("<h2>Add service need</h2>", page)
        Assert.Contains("Error detail:", page)
        Dim old = Sql("SELECT ""FamilyServiceNeedID"" FROM ""tblFamilyServiceNeed"" WHERE ""FamilyID"" = " & id).ToString()
        PageCalls.CallForm(Site, PageCalls.CallForm(Site, Site.GetPage("/CaseManagement/FamilyServiceNeed/Edit/" & old & "?parentId=" & id), "FamilyServiceNeed/CopyNeed"), "FamilyServiceNeed/CopySchedule",
                           "OldStopDate", "06/30/2026", "FamilyNeedStatusID", need, "ServiceStartDate", "07/01/2026", "EffectiveDate", "07/01/2026", "Hours_1", "4", "StartTime_1", "nine", "StopTime_1", "13:00")
        Assert.Contains("Error detail:", Site.GetPage("/CaseManagement/Family/ServiceNeed/" & id))
    End Sub

    ''' <summary>A need whose contact fails to save (a type that is no number) is reported, not shown as created.</summary>
    <Fact>
    Public Sub NeedContactThatFailsToSaveIsReported()
        Dim need = Sql("INSERT INTO ""tlkpNeedStatus"" (""NeedStatus"", ""NeedStatusCode"", ""Inactive"") VALUES ('Employed', 'E', false) RETURNING ""NeedStatusID""").ToString()
        Dim id = AddFamily("Bad" & TestData.UniqueText()).ToString()
        Dim page = Site.Post("/CaseManagement/FamilyServiceNeed/Create?parentId=" & id, "FamilyID", id, "NeedStatusID", need, "Employment", "1", "FamilyMemberID", "1", "ServiceStartDate", "01/05/2026",
                             "Name", "Job", "ContactRowCount", "1", "ContactName1", "Boss", "ContactTypeID1", "x", "PhoneNumber1", "5551112222")
        Assert.DoesNotContain("successfully created", page)
        Assert.Contains("Error detail:", page)
    End Sub

    ''' <summary>With the all-needs setting on (AllowNeedScheduleForAllNeeds 1), a need neither for school nor for employment
    ''' takes the contact posted with its update, as it does with its create.</summary>
    <Fact>
    Public Sub AnyNeedTakesItsContactOnUpdateWithTheAllNeedsSetting()
        Dim need = Sql("INSERT INTO ""tlkpNeedStatus"" (""NeedStatus"", ""NeedStatusCode"", ""Inactive"") VALUES ('Seeking', 'S', false) RETURNING ""NeedStatusID""").ToString()
        Dim id = AddFamily("All" & TestData.UniqueText()).ToString()
        Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '1' WHERE ""OptionName"" = 'AllowNeedScheduleForAllNeeds'")
        Try
            Site.Post("/CaseManagement/FamilyServiceNeed/Create?parentId=" & id, "FamilyID", id, "NeedStatusID", need, "FamilyMemberID", "1", "ServiceStartDate", "01/05/2026", "Name", "Search")
            Dim needID = Sql("SELECT ""FamilyServiceNeedID"" FROM ""tblFamilyServiceNeed"" WHERE ""FamilyID"" = " & id).ToString()
            Site.Post("/CaseManagement/FamilyServiceNeed/Update/" & needID & "?parentId=" & id, "FamilyID", id, "NeedStatusID", need, "FamilyMemberID", "1", "ServiceStartDate", "01/05/2026", "Name", "Search",
                      "ContactRowCount", "1", "ContactName1", "Boss Dee", "ContactTypeID1", "1", "PhoneNumber1", "5551112222")
            Assert.Equal("Boss Dee", Sql("SELECT ""ContactName"" FROM ""tlnkFamilyServiceNeedContacts"" WHERE ""FamilyServiceNeedID"" = " & needID))
        Finally
            Sql("UPDATE ""tlkpOption"" SET ""OptionValue"" = '0' WHERE ""OptionName"" = 'AllowNeedScheduleForAllNeeds'")
        End Try
    End Sub

    ''' <summary>A notice's appeal date falls the DaysPastNOAAppealDate option's days after its date, and a new notice's
    ''' effective date the DaysPastNOAEffectiveDate option's days after today.</summary>
    <Fact>
    Public Sub NoticeDatesFollowTheirDayOptions()
        For Each opt In {"DaysPastNOAAppealDate|14", "DaysPastNOAEffectiveDate|19"}
            Dim parts = opt.Split("|"c)
            Sql("DELETE FROM ""tlkpOption"" WHERE ""OptionName"" = '" & parts(0) & "'; INSERT INTO ""tlkpOption"" (""OptionName"", ""OptionValue"") VALUES ('" & parts(0) & "', '" & parts(1) & "')")
        Next
        Assert.Contains("""newAppealDate"":""3/15/2026", Site.GetPage("/CaseManagement/FamilyNOA/RecalculateAppealDate?NOADate=03/01/2026"))
        Dim id = AddFamily("Noa" & TestData.UniqueText())
        Assert.Contains("name=""EffectiveDate"" type=""text"" value=""" & Date.Today.AddDays(19).ToString("M/d/yyyy") & """", Site.GetPage("/CaseManagement/FamilyNOA/Add?familyID=" & id))
    End Sub

    ''' <summary>A payment plan built in the queue over an open invoice and posted: the invoice's balance moves into the
    ''' plan's monthly payments, and the plan shows on the family's payment plan tab.</summary>
    <Fact>
    Public Sub PaymentPlanIsQueuedAndPosted()
        Dim id = AddFamily("Plan" & TestData.UniqueText())
        Dim invoice = CInt(Sql("SELECT ""spGetNextID""('InvoiceID')"))
        Sql("INSERT INTO ""tblARLedger"" (""LedgerDate"", ""BatchID"", ""InvoiceID"", ""InvoiceDate"", ""FamilyID"", ""Total"", ""TransactionTypeID"", ""UserID"", ""Void"")
             VALUES ('2026-01-01', 0, " & invoice & ", '2026-01-01', " & id & ", 120, 1, 1, false), ('2026-01-05', 0, " & invoice & ", '2026-01-01', " & id & ", -20, 2, 1, false)")
        Assert.Contains(">" & invoice & "<", Site.GetPage("/CaseManagement/FamilyPaymentPlanQueue/Add?parentId=" & id))

        Dim queued = Site.Post("/CaseManagement/FamilyPaymentPlanQueue/Create?parentId=" & id, "FamilyID", id.ToString(), "CreationDate", "02/01/2026",
                  "EffectiveDate", "03/01/2026", "Description", "Test plan", "TotalAmount", "$100.00", "NumberOfPayments", "3", "InvoiceIDs", invoice.ToString())
        Dim queueID = CInt(Sql("SELECT ""PaymentPlanQueueID"" FROM ""tblFamilyPaymentPlanQueue"" WHERE ""FamilyID"" = " & id))
        ' The queued plan's page offers its Post.
        Assert.Contains("action=""/CaseManagement/FamilyPaymentPlanQueue/Post?QueueID=" & queueID & """", queued)
        Assert.Contains("""hasFutureActivity"":0", PageCalls.CallCheck(Site, queued, "/Post?QueueID=", "ValidateFutureActivity"))
        Assert.Equal("True", Site.Post("/CaseManagement/FamilyPaymentPlanQueue/Post?QueueID=" & queueID))

        Assert.Equal(0D, CDec(Sql("SELECT sum(""Total"") FROM ""tblARLedger"" WHERE ""InvoiceID"" = " & invoice)))
        Assert.Equal("33.3300,33.3300,33.3400", CStr(Sql("SELECT string_agg(""Total""::text, ',' ORDER BY ""InvoiceDate"") FROM ""tblARLedger"" WHERE ""FamilyID"" = " & id & " AND ""Total"" > 0 AND ""InvoiceID"" <> " & invoice)))
        Dim tab = Site.GetPage("/CaseManagement/Family/PaymentPlan/" & id)
        Assert.Contains("Test plan", tab)
        Assert.Equal(0L, CLng(Sql("SELECT count(*) FROM ""tblFamilyPaymentPlanQueue"" WHERE ""FamilyID"" = " & id)))
        Dim plan = Sql("SELECT ""PaymentPlanID"" FROM ""tblFamilyPaymentPlan"" WHERE ""FamilyID"" = " & id).ToString()
        ' The tab fills the invoices of the plan typed into its Plan field (RequeryPaymentPlanDetail): its payments' invoices.
        Dim payment = Sql("SELECT min(""InvoiceID"") FROM ""tblARLedger"" WHERE ""FamilyID"" = " & id & " AND ""InvoiceID"" <> " & invoice).ToString()
        Assert.Contains("""InvoiceID"":" & payment & ",", PageCalls.CallFill(Site, tab, "RequeryPaymentPlanDetail", "PaymentPlanID", plan))
        Assert.Contains("""result"":true", Site.Post("/CaseManagement/FamilyPaymentPlan/Delete/" & plan & "?parentId=" & id))
        Assert.Equal(100D, CDec(Sql("SELECT sum(""Total"") FROM ""tblARLedger"" WHERE ""FamilyID"" = " & id & " AND NOT ""Void""")))
    End Sub

    ''' <summary>Certification and eligibility dates: a certification that stops before it starts is refused, and so is
    ''' an eligibility the family already holds for the period, added or edited; valid ones are saved.</summary>
    <Fact>
    Public Sub CertificationAndEligibilityDatesAreChecked()
        Dim id = AddFamily("Cert" & TestData.UniqueText())
        Dim refused = Site.Post("/CaseManagement/Family/UpdateCaseInformation/" & id, "DivisionID", "1", "CertStartDate", "05/01/2026", "CertStopDate", "04/01/2026")
        Assert.Contains("Certification stop date must be on or after certification start date.", refused)
        Site.Post("/CaseManagement/Family/UpdateCaseInformation/" & id, "DivisionID", "1", "CertStartDate", "01/01/2026", "CertStopDate", "12/31/2026")
        Assert.Contains("value=""12/31/2026""", Site.GetPage("/CaseManagement/Family/CaseInformation/" & id))

        Dim eligibility = CInt(Sql("INSERT INTO ""tlkpEligibility"" (""Eligibility"", ""EligibilityCode"") VALUES ('Test eligibility', 'TE') RETURNING ""EligibilityID"""))
        Dim path = "/CaseManagement/Family/" & id & "/Eligibility/Create"
        Assert.Contains("Stop date must be on or after start date.", Site.Post(path, "FamilyID", id.ToString(), "EligibilityID", eligibility.ToString(), "StartDate", "02/01/2026", "StopDate", "01/01/2026"))
        Site.Post(path, "FamilyID", id.ToString(), "EligibilityID", eligibility.ToString(), "StartDate", "01/01/2026", "StopDate", "06/30/2026")
        Site.Post(path, "FamilyID", id.ToString(), "EligibilityID", eligibility.ToString(), "StartDate", "07/01/2026")
        Assert.Contains("The family has already been assigned this eligibility.", Site.Post(path, "FamilyID", id.ToString(), "EligibilityID", eligibility.ToString(), "StartDate", "03/01/2026"))
        ' The second period is refused with the rule's message when an Edit makes it overlap the first.
        Dim later = Sql("SELECT ""FamilyEligibilityID"" FROM ""tlnkFamilyEligibility"" WHERE ""StopDate"" IS NULL AND ""FamilyID"" = " & id).ToString()
        Assert.Contains("The family has already been assigned this eligibility.", Site.Post("/CaseManagement/Family/" & id & "/Eligibility/Update/" & later, "FamilyID", id.ToString(), "EligibilityID", eligibility.ToString(), "StartDate", "06/01/2026"))
    End Sub

    ''' <summary>A family reminder: added from its Add form (which tells Create it came from there), changed and deleted.</summary>
    <Fact>
    Public Sub ReminderIsAddedChangedAndDeleted()
        Dim id = AddFamily("Rem" & TestData.UniqueText())
        Dim add = Site.GetPage("/CaseManagement/Family/" & id & "/Reminders/Add")
        Assert.Contains("name=""SubmitFromAdd"" value=""True""", add)
        Dim text = "Reminder " & TestData.UniqueText()
        Dim fields = {"FamilyID", id.ToString(), "DueDate", "05/01/2026", "Description", text, "ComplianceEntry", "false", "SelectTasks", ""}
        Site.Post("/CaseManagement/Family/" & id & "/Reminders/Create", fields.Concat({"SubmitFromAdd", "True"}).ToArray())
        Dim reminderID = CInt(Sql("SELECT ""FamilyReminderID"" FROM ""tlnkFamilyReminder"" WHERE ""FamilyID"" = " & id))
        Assert.Contains(text, Site.GetPage("/CaseManagement/Family/Reminders/" & id))

        fields(5) = text & " changed"
        Assert.Contains("The reminder was successfully updated!", Site.Post("/CaseManagement/Family/" & id & "/Reminders/Update/" & reminderID, fields.Concat({"SubmitFromAdd", "False"}).ToArray()))
        Assert.Contains(text & " changed", Site.GetPage("/CaseManagement/Family/Reminders/" & id))
        Site.Post("/CaseManagement/Family/" & id & "/Reminders/Delete/" & reminderID)
        Assert.DoesNotContain(text, Site.GetPage("/CaseManagement/Family/Reminders/" & id))
    End Sub

    ''' <summary>The reminder's Compliance Entry box sends one value (its page's script leaves out the box's hidden
    ''' false while it is ticked), so a reminder is saved with the box ticked and with it clear.</summary>
    <Fact>
    Public Sub ReminderIsSavedWithItsComplianceEntryTickedAndClear()
        Dim id = AddFamily("Rem" & TestData.UniqueText())
        Dim add = Site.GetPage("/CaseManagement/Family/" & id & "/Reminders/Add")
        ' The box is found in the form being sent (a call in place may have brought it again).
        Assert.Contains("var box = e.target.querySelector(""input[type=checkbox][name=ComplianceEntry]"")", add)
        For Each entry In {"true", "false"}
            Site.Post(FormAction(add, "/Reminders/Create"), "FamilyID", id.ToString(), "DueDate", "05/01/2026", "Description", "Entry", "ComplianceEntry", entry, "SelectTasks", "", "SubmitFromAdd", "True")
        Next
        Assert.Equal("true false", Sql("SELECT string_agg(""ComplianceEntry""::text, ' ' ORDER BY ""FamilyReminderID"") FROM ""tlnkFamilyReminder"" WHERE ""FamilyID"" = " & id))
    End Sub

    ''' <summary>A compliance entry reminder added from its form is refused a later save until its compliance tasks are
    ''' chosen on its page (TaskSelector, saved by UpdateTasks); its page then links its task list and marks a task complete.</summary>
    <Fact>
    Public Sub ReminderTasksAreChosenOnItsPageListedAndMarkedComplete()
        Dim id = AddFamily("Rem" & TestData.UniqueText())
        Dim spec = Sql("INSERT INTO ""tlkpSpecialist"" (""FirstName"", ""LastName"", ""AgencyID"", ""Active"") VALUES ('Sam', 'Spec', 1, true) RETURNING ""SpecialistID""").ToString()
        Dim task = Sql("INSERT INTO ""tlkpComplianceTask"" (""ComplianceTask"", ""Family"", ""Provider"", ""Schedule"") VALUES ('Task " & TestData.UniqueText() & "', true, false, false) RETURNING ""ComplianceTaskID""").ToString()
        Dim add = Site.GetPage(Link(Site.GetPage("/CaseManagement/Family/Reminders/" & id), "/Reminders/Add"))
        Dim edit = PageCalls.CallForm(Site, add, "/Reminders/Create", "SpecialistID", spec, "DueDate", "05/01/2026", "Description", "Documents", "ComplianceEntry", "true")
        Assert.Contains("Please select at least one compliance task.", PageCalls.CallForm(Site, edit, "/Reminders/Update"))
        PageCalls.CallForm(Site, PageCalls.CallForm(Site, edit, "/Reminders/TaskSelector"), "/Reminders/UpdateTasks", "assigned_tasks", task)
        Assert.Contains("value=""" & task & """ checked=""checked""", PageCalls.CallForm(Site, edit, "/Reminders/TaskSelector"))
        Assert.Contains("The reminder was successfully updated!", PageCalls.CallForm(Site, edit, "/Reminders/Update"))
        Dim page = Site.GetPage(Link(Site.GetPage("/CaseManagement/Family/Reminders/" & id), "/Reminders/Edit"))
        Assert.Contains("<td>" & task & "</td>", Site.GetPage(Link(page, "/Tasks/List")))
        Assert.Contains("""completionDate"":""" & Date.Today.ToString("d") & """", PageCalls.CallForm(Site, page, "/Tasks/MarkComplete", "familyComplianceTaskID", Regex.Match(page, "<option value=""(\d+)"">Task ").Groups(1).Value))
    End Sub

    ''' <summary>The case information's primary specialist list offers every specialist, and only the primary one once the
    ''' family has two (UpdateCaseInformation then changes none).</summary>
    <Fact>
    Public Sub CaseInformationLocksThePrimarySpecialistOfAFamilyOfTwo()
        Dim id = AddFamily("Two" & TestData.UniqueText())
        Dim specs = {"Pat", "Lee"}.Select(Function(n) Sql("INSERT INTO ""tlkpSpecialist"" (""FirstName"", ""LastName"", ""AgencyID"", ""Active"") VALUES ('" & n & "', 'Lock', 1, true) RETURNING ""SpecialistID""").ToString()).ToArray()
        Dim choices = Function() Regex.Match(Site.GetPage("/CaseManagement/Family/CaseInformation/" & id), "<select name=""PrimarySpecialistID"">.*?</select>", RegexOptions.Singleline).Value
        Site.Post("/CaseManagement/FamilySpecialist/Create?parentId=" & id, "FamilyID", id.ToString(), "SpecialistID", specs(0), "PrimarySpecialist", "true")
        Assert.Contains("value=""" & specs(1) & """", choices())
        Site.Post("/CaseManagement/FamilySpecialist/Create?parentId=" & id, "FamilyID", id.ToString(), "SpecialistID", specs(1), "PrimarySpecialist", "false")
        Dim locked = choices()
        Assert.Contains("value=""" & specs(0) & """ selected=""selected""", locked)
        Assert.DoesNotContain("value=""" & specs(1) & """", locked)
    End Sub

    ''' <summary>An inactive specialist that a family has is flagged by the check the specialist's Add form names;
    ''' the Specialists tab lists the family's inactive specialists in place and tells its primary specialist.</summary>
    <Fact>
    Public Sub InactiveSpecialistIsFlaggedAndListedByStatus()
        Dim id = AddFamily("Spec" & TestData.UniqueText())
        Dim spec = Sql("INSERT INTO ""tlkpSpecialist"" (""FirstName"", ""LastName"", ""AgencyID"", ""Active"") VALUES ('Sam', 'Spec', 1, true) RETURNING ""SpecialistID""").ToString()
        Site.Post("/CaseManagement/FamilySpecialist/Create?parentId=" & id, "FamilyID", id.ToString(), "SpecialistID", spec, "PrimarySpecialist", "true")
        Sql("UPDATE ""tlkpSpecialist"" SET ""Active"" = false WHERE ""SpecialistID"" = " & spec)
        Dim tab = Site.GetPage("/CaseManagement/Family/Specialists/" & id)
        Assert.DoesNotContain("CheckSpecialistStatus", Site.GetPage(Link(tab, "FamilySpecialist/Add")))
        ChildProviderData.WithOption("InactiveSpecialistValidation", "1", Sub() Assert.Contains("""inactive"":true", PageCalls.CallCheck(Site, Site.GetPage(Link(tab, "FamilySpecialist/Add")), "/FamilySpecialist/Create", "CheckSpecialistStatus", "SpecialistID", spec)))
        Assert.Contains(">" & spec & "<", PageCalls.CallForm(Site, tab, "SpecialistList", "SpecialistStatus", "0"))
        Assert.Contains("""SpecialistID"":" & spec & ",", PageCalls.CallForm(Site, tab, "FamilyPrimarySpecialist"))
    End Sub

    ''' <summary>A need's new schedule of an effective date that the need has is flagged by the check its Save names; its
    ''' Another line brings a second line's fields with the form's new count of lines, and the Save keeps both lines.</summary>
    <Fact>
    Public Sub NeedScheduleOfATakenEffectiveDateIsFlagged()
        Dim id = AddFamily("Need" & TestData.UniqueText())
        Dim status = Sql("INSERT INTO ""tlkpNeedStatus"" (""NeedStatus"", ""NeedStatusCode"", ""Inactive"") VALUES ('Working', 'W', false) RETURNING ""NeedStatusID""").ToString()
        Site.Post("/CaseManagement/FamilyServiceNeed/Create?parentId=" & id, "FamilyID", id.ToString(), "NeedStatusID", status, "Employment", "1", "FamilyMemberID", "1",
                  "ServiceStartDate", "01/01/2025", "Name", "Work", "HasSchedule", "1", "EffectiveDate", "01/01/2025", "WeeklyHoursTotal", "8", "RowCount", "1", "Hours1", "8",
                  "StartTime1", "09:00", "StopTime1", "17:00", "Monday1", "true")
        Dim needID = Sql("SELECT ""FamilyServiceNeedID"" FROM ""tblFamilyServiceNeed"" WHERE ""FamilyID"" = " & id).ToString()
        Dim add = Site.GetPage(Link(Site.GetPage("/CaseManagement/FamilyServiceNeed/Edit/" & needID & "?parentId=" & id), "AddSchedule"))
        Assert.Contains("""result"":1", PageCalls.CallCheck(Site, add, "CreateSchedule", "ValidateEffectiveDate", "EffectiveDate", "01/01/2025"))
        Assert.Contains("""result"":0", PageCalls.CallCheck(Site, add, "CreateSchedule", "ValidateEffectiveDate", "EffectiveDate", "02/01/2025"))
        Dim line = PageCalls.CallButton(Site, add, "CreateSchedule", "DetailNew")
        Assert.Contains("name=""Hours2""", line)
        Dim count = Regex.Match(line, "name=""RowCount"" value=""(\d+)""").Groups(1).Value
        PageCalls.CallForm(Site, add, "CreateSchedule", "EffectiveDate", "02/01/2025", "RowCount", count, "Hours1", "4", "StartTime1", "08:00", "StopTime1", "12:00",
                           "Hours2", "3", "StartTime2", "13:00", "StopTime2", "16:00", "Friday2", "true")
        Assert.Equal("3.0000,4.0000", Sql("SELECT string_agg(d.""Hours""::text, ',' ORDER BY d.""Hours"") FROM ""tblFamilyServiceNeedScheduleDetail"" d JOIN ""tblFamilyServiceNeedSchedule"" s USING (""FamilyServiceNeedScheduleID"")
                                           WHERE s.""FamilyServiceNeedID"" = " & needID & " AND s.""EffectiveDate"" = '2025-02-01'").ToString())
        ' A need added with a schedule and no effective date has its schedule from the need's start.
        Site.Post("/CaseManagement/FamilyServiceNeed/Create?parentId=" & id, "FamilyID", id.ToString(), "NeedStatusID", status, "Employment", "1", "FamilyMemberID", "1",
                  "ServiceStartDate", "03/01/2025", "Name", "Later work", "HasSchedule", "1", "EffectiveDate", "", "WeeklyHoursTotal", "8", "RowCount", "1", "Hours1", "8",
                  "StartTime1", "09:00", "StopTime1", "17:00", "Monday1", "true")
        Assert.Equal("2025-03-01", Sql("SELECT string_agg(s.""EffectiveDate""::date::text, ',') FROM ""tblFamilyServiceNeedSchedule"" s JOIN ""tblFamilyServiceNeed"" n USING (""FamilyServiceNeedID"")
                                        WHERE n.""FamilyID"" = " & id & " AND n.""Name"" = 'Later work'").ToString())
    End Sub

    ''' <summary>The CARE records export: its form posts to the import/export action, which hands over the file of
    ''' family records (HF1 the family, HF2 its eligibilities) in the layout the import reads.</summary>
    <Fact>
    Public Sub CareRecordsExportListsTheFamily()
        Dim lastName = "Exp" & TestData.UniqueText()
        Dim id = AddFamily(lastName)
        Dim eligibility = CInt(Sql("INSERT INTO ""tlkpEligibility"" (""Eligibility"", ""EligibilityCode"") VALUES ('Export eligibility', 'EX') RETURNING ""EligibilityID"""))
        Site.Post("/CaseManagement/Family/" & id & "/Eligibility/Create", "FamilyID", id.ToString(), "EligibilityID", eligibility.ToString(), "StartDate", "01/01/2026")
        Assert.Contains("name=""Export"" value=""true""", Site.GetPage("/CaseManagement/ImportExportCARERecords"))

        Dim file = Site.Post("/CaseManagement/UpdateImportCARERecords", "Export", "true", "DivisionID", "0", "ProgramGroupID", "0", "StartDate", "", "StopDate", "")
        Dim family = file.Split({vbCrLf, vbLf}, StringSplitOptions.None).Single(Function(l) l.Contains("," & lastName.ToUpper() & ","))
        Assert.StartsWith("HF1," & id & ",", family)
        Assert.Equal(60, family.Split(","c).Length)
        Assert.Contains("HF2," & id & "," & eligibility, file)
    End Sub

    ''' <summary>The file that the CARE records export gives (a division's families) is imported on the same form: the
    ''' file names no division, so its family comes in the importing user's; an address with a comma comes whole.</summary>
    <Fact>
    Public Sub CareRecordsExportedAreImportedInTheUsersDivision()
        Dim lastName = "Imp" & TestData.UniqueText()
        Dim division = Regex.Match(Site.Post("/Setup/Division/Create?parentId=0", "Name", lastName, "DivisionCode", "D", "ReferenceNumberRequired", "false", "Inactive", "false"), "/Setup/Division/Edit/(\d+)\?").Groups(1).Value
        Dim id = AddFamily(lastName)
        Site.Post("/CaseManagement/Family/UpdateCaseInformation/" & id, "DivisionID", division, "DivisionTransferDate", "03/01/2026", "Address1", "1 Main St, Apt 2")
        Dim file = Site.Post("/CaseManagement/UpdateImportCARERecords", "Export", "true", "DivisionID", division, "ProgramGroupID", "0", "StartDate", "", "StopDate", "")
        PostFile("/CaseManagement/UpdateImportCARERecords", "FileLocation", file, "Export", "false")
        Assert.Equal(lastName.ToUpper() & " 1 1 MAIN ST, APT 2", Sql("SELECT ""PrimaryLastName"" || ' ' || ""DivisionID"" || ' ' || ""Address1"" FROM ""tblFamily"" WHERE ""FamilyUniqueID"" = '" & id & "'"))
    End Sub

    ''' <summary>A CARE records file whose family address is a quoted field holding a comma is imported with the address
    ''' whole and the fields after it in their places.</summary>
    <Fact>
    Public Sub CareRecordsImportKeepsAQuotedFieldWithACommaWhole()
        Dim uid = "Q" & TestData.UniqueText()
        PostFile("/CaseManagement/UpdateImportCARERecords", "FileLocation", "HF1,""" & uid & """,,,,,,""ANN"",""QUOTED"",,,,,,,,,,,,,,,,""1 MAIN ST, APT 2"","""",SPRINGFIELD,CA,90000,,,,,,,,,FALSE,FALSE,FALSE,,,,,,,FALSE,,,,,,,,,,FALSE,FALSE,FALSE,", "Export", "false")
        Assert.Equal("1 MAIN ST, APT 2|SPRINGFIELD|CA", Sql("SELECT concat_ws('|', ""Address1"", ""City"", ""State"") FROM ""tblFamily"" WHERE ""FamilyUniqueID"" = '" & uid & "'"))
    End Sub

    ''' <summary>The case file's own tabs save their fields: CalWORKs dates, the family fee's payment plan date and the
    ''' social worker (created on the first save).</summary>
    <Fact>
    Public Sub CaseFileTabsSaveTheirFields()
        Dim id = AddFamily("Tab" & TestData.UniqueText())
        Dim cw = Site.Post("/CaseManagement/Family/UpdateCalWorks/" & id, "OnAid", "true", "CashAidTermDate", "06/30/2026")
        Assert.Contains("value=""6/30/2026""", cw)
        Site.Post("/CaseManagement/Family/UpdateFamilyFee/" & id, "PaymentPlanDate", "04/01/2026")
        Assert.Contains("value=""4/1/2026""", Site.GetPage("/CaseManagement/Family/FamilyFee/" & id))
        Dim worker = "Worker " & TestData.UniqueText()
        Site.Post("/CaseManagement/Family/UpdateSocialWorker/" & id, "Name", worker, "Phone", "555-123-4567", "DCFS", "false", "FosterCare", "false")
        Dim page = Site.GetPage("/CaseManagement/Family/SocialWorker/" & id)
        Assert.Contains("value=""" & worker & """", page)
        Assert.Contains("value=""5551234567""", page)
    End Sub

    ''' <summary>A compliance with its two chosen tasks and a review reminder, added from the compliance Add page: listed on the
    ''' family's compliance tab, its Edit opened in place there, a task marked complete (today) and the due date changed
    ''' in place, and both deleted.</summary>
    <Fact>
    Public Sub ComplianceWithTasksAndReminderIsAddedCompletedAndDeleted()
        Dim id = AddFamily("Cmp" & TestData.UniqueText())
        Dim taskName = "Task " & TestData.UniqueText()
        Dim task = CInt(Sql("INSERT INTO ""tlkpComplianceTask"" (""ComplianceTask"", ""Family"", ""Provider"", ""Schedule"") VALUES ('" & taskName & "', true, false, false) RETURNING ""ComplianceTaskID"""))
        Dim task2 = CInt(Sql("INSERT INTO ""tlkpComplianceTask"" (""ComplianceTask"", ""Family"", ""Provider"", ""Schedule"") VALUES ('ID " & taskName & "', true, false, false) RETURNING ""ComplianceTaskID"""))
        Dim path = "/CaseManagement/Family/" & id & "/Compliance/"
        Dim add = Site.GetPage(path & "Add")
        Assert.Contains("name=""AllowedFamilyCompliances"" value=""" & task & """", add)
        ' Create answers with the list (a fragment), which the page shows in place; care.js sends the two ticked tasks as one value.
        Assert.Contains("<form data-call method=""post"" action=""" & path & "Create""", add)
        Assert.Contains("ID " & taskName, PageCalls.CallForm(Site, add, path & "Create", "DueDate", "05/01/2026", "AllowedFamilyCompliances", task & "," & task2, task.ToString(), "pay stubs", task2.ToString(), "card"))
        Dim memo = "Review " & TestData.UniqueText()
        Site.Post(path & "CreateReminder", "ReviewDate", "06/01/2026", "ReviewMemo", memo, "CompletionDate", "", "SpecialistID", "")
        Dim tab = Site.GetPage("/CaseManagement/Family/Compliance/" & id)
        Assert.Contains(taskName, tab)
        Assert.Contains(memo, tab)

        Dim complianceID = CInt(Sql("SELECT ""FamilyComplianceID"" FROM ""tblFamilyCompliance"" WHERE ""FamilyID"" = " & id))
        Assert.Equal("card pay stubs", Sql("SELECT string_agg(""Memo"", ' ' ORDER BY ""Memo"") FROM ""tblFamilyComplianceTask"" WHERE ""FamilyComplianceID"" = " & complianceID))
        Dim taskID = CInt(Sql("SELECT ""FamilyComplianceTaskID"" FROM ""tblFamilyComplianceTask"" WHERE ""FamilyComplianceID"" = " & complianceID & " AND ""ComplianceTaskID"" = " & task))
        ' The list's Edit opens in place (a data-call GET), and the compliance's Mark complete and Save there answer in place.
        Dim edit = PageCalls.CallForm(Site, tab, path & "Edit/" & complianceID)
        Assert.Contains("<form data-call method=""post"" action=""" & path & "Update?ID=" & complianceID & """", edit)
        Assert.Contains("""completionDate"":""" & Date.Today.ToString("d") & """", PageCalls.CallForm(Site, edit, "/Tasks/MarkComplete/" & taskID))
        Assert.Contains("value=""05/15/2026""", PageCalls.CallForm(Site, edit, path & "Update", "DueDate", "05/15/2026"))
        Assert.Contains("(done " & Date.Today.ToShortDateString() & ")", Site.GetPage("/CaseManagement/Family/Compliance/" & id))

        Assert.Equal("Done" & id, Site.Post(path & "Delete?ID=" & complianceID))
        Dim reminderID = Sql("SELECT ""FamilyReviewID"" FROM ""tlnkFamilyReviewDate"" WHERE ""FamilyID"" = " & id).ToString()
        Assert.Equal("Done" & id, Site.Post(path & "DeleteReminder?ID=" & reminderID))
        tab = Site.GetPage("/CaseManagement/Family/Compliance/" & id)
        Assert.DoesNotContain(taskName, tab)
        Assert.DoesNotContain(memo, tab)
        Assert.Contains("The compliance or its tasks could not be saved.", Site.Post(path & "Create", "DueDate", "05/01/2026", "SpecialistID", ""))
    End Sub

    ''' <summary>A service need from its own form: Employment posted as 1 with a contact and a week schedule of one day
    ''' line; changed to a school need, then deleted.</summary>
    <Fact>
    Public Sub ServiceNeedIsSavedWithItsContactAndSchedule()
        Dim need = CInt(Sql("INSERT INTO ""tlkpNeedStatus"" (""NeedStatus"", ""NeedStatusCode"", ""Inactive"") VALUES ('Employed', 'E', false) RETURNING ""NeedStatusID"""))
        Dim id = AddFamily("Need" & TestData.UniqueText())
        Assert.Contains("name=""Employment"" value=""1""", Site.GetPage("/CaseManagement/FamilyServiceNeed/Add?parentId=" & id))
        Dim name = "Acme " & TestData.UniqueText()
        ' The form posts its blank industry as "0" (FamilyIndustries).
        Dim fields = {"FamilyID", id.ToString(), "NeedStatusID", need.ToString(), "Employment", "1", "FamilyMemberID", "1", "ServiceStartDate", "01/05/2026", "Name", name, "IndustryTypeID", "0",
                      "ContactRowCount", "1", "ContactName1", "Boss Bob", "ContactTypeID1", "1", "PhoneNumber1", "5551112222", "HasSchedule", "1", "EffectiveDate", "01/05/2026",
                      "WeeklyHoursTotal", "40", "RowCount", "1", "Hours1", "8", "StartTime1", "08:00", "StopTime1", "16:00", "Monday1", "true"}
        Assert.Contains("The need status record was successfully created.", Site.Post("/CaseManagement/FamilyServiceNeed/Create?parentId=" & id, fields))
        Dim needID = CInt(Sql("SELECT ""FamilyServiceNeedID"" FROM ""tblFamilyServiceNeed"" WHERE ""FamilyID"" = " & id & " AND ""Employment"" AND NOT ""School"""))
        Assert.Equal("Boss Bob", Sql("SELECT ""ContactName"" FROM ""tlnkFamilyServiceNeedContacts"" WHERE ""FamilyServiceNeedID"" = " & needID))
        Assert.Equal("40.0000 8.0000 True False", Sql("SELECT concat_ws(' ', s.""WeeklyHours"", d.""Hours"", initcap(d.""Monday""::text), initcap(d.""Tuesday""::text)) FROM ""tblFamilyServiceNeedSchedule"" s JOIN ""tblFamilyServiceNeedScheduleDetail"" d ON d.""FamilyServiceNeedScheduleID"" = s.""FamilyServiceNeedScheduleID"" WHERE s.""FamilyServiceNeedID"" = " & needID))
        Assert.Contains(name, Site.GetPage("/CaseManagement/Family/ServiceNeed/" & id))
        Dim contactID = Sql("SELECT ""FamilyServiceNeedContactsID"" FROM ""tlnkFamilyServiceNeedContacts"" WHERE ""FamilyServiceNeedID"" = " & needID).ToString()
        ' The need's form offers each contact's change, details and deletion.
        Dim edit = Site.GetPage("/CaseManagement/FamilyServiceNeed/Edit/" & needID & "?parentId=" & id)
        Assert.Contains("action=""/CaseManagement/FamilyServiceNeedContacts/UpdateDetail""", edit)
        Assert.Contains("action=""/CaseManagement/FamilyServiceNeedContacts/DeleteDetail/" & contactID & """", edit)
        PageCalls.CallForm(Site, edit, "FamilyServiceNeedContacts/UpdateDetail", "ContactName", "Boss Bill", "ContactTypeID", "1", "PhoneNumber", "5559990000", "Extension", "12")
        Assert.Equal("Boss Bill 12", Sql("SELECT ""ContactName"" || ' ' || ""Extension"" FROM ""tlnkFamilyServiceNeedContacts"" WHERE ""FamilyServiceNeedContactsID"" = " & contactID))
        Assert.Contains("""result"":1", PageCalls.CallButton(Site, edit, "FamilyServiceNeedContacts/UpdateDetail", "FamilyServiceNeed/ContactDetails"))
        Assert.Contains("""result"":true", PageCalls.CallForm(Site, edit, "FamilyServiceNeedContacts/DeleteDetail/" & contactID))
        ' A contact made on the contacts' own form lands under its need.
        Site.Post("/CaseManagement/FamilyServiceNeedContacts/Create?parentId=" & needID, "FamilyServiceNeedID", needID.ToString(), "CommTypeID", "1", "ContactName", "Boss Ann", "PhoneNumber", "5554443333", "Extension", "")
        Assert.Equal("Boss Ann", Sql("SELECT ""ContactName"" FROM ""tlnkFamilyServiceNeedContacts"" WHERE ""FamilyServiceNeedID"" = " & needID))

        Site.Post("/CaseManagement/FamilyServiceNeed/Update/" & needID & "?parentId=" & id, "FamilyID", id.ToString(), "NeedStatusID", need.ToString(), "School", "1", "FamilyMemberID", "1", "ServiceStartDate", "01/05/2026", "Name", name)
        Assert.Equal(1L, CLng(Sql("SELECT count(*) FROM ""tblFamilyServiceNeed"" WHERE ""FamilyServiceNeedID"" = " & needID & " AND ""School"" AND NOT ""Employment""")))
        Site.Post("/CaseManagement/FamilyServiceNeed/Delete/" & needID & "?parentId=" & id)
        Assert.DoesNotContain(name, Site.GetPage("/CaseManagement/Family/ServiceNeed/" & id))
        ' A need without a name that has a contact is listed (its contact's need name comes back '', not null).
        Site.Post("/CaseManagement/FamilyServiceNeed/Create?parentId=" & id, "FamilyID", id.ToString(), "NeedStatusID", need.ToString(), "Employment", "1", "FamilyMemberID", "1",
                  "ServiceStartDate", "02/01/2026", "Name", "", "ContactRowCount", "1", "ContactName1", "Boss Cy", "ContactTypeID1", "1", "PhoneNumber1", "5551112222")
        Assert.Contains("<td>2/1/2026</td>", Site.GetPage("/CaseManagement/Family/ServiceNeed/" & id))
    End Sub

    ''' <summary>Adds an employment or a school to a new family through its Create form; its ID.</summary>
    Private Function AddEmploymentOrSchool(kind As String, nameField As String) As Integer
        Dim id = AddFamily(kind & TestData.UniqueText())
        Site.Post("/CaseManagement/Family" & kind & "/Create?parentId=" & id, "FamilyID", id.ToString(), nameField, kind & " place", "ParentType", "1", "StartDate", "01/01/2026", "ZipCode", "")
        Return CInt(Sql("SELECT ""Family" & kind & "ID"" FROM ""tblFamily" & kind & """ WHERE ""FamilyID"" = " & id))
    End Function

    ''' <summary>An employment or school week schedule: added, a day/time line added to its working copy (an employment
    ''' line with its days), saved back by the schedule's Update, listed, and the line and schedule deleted.</summary>
    <Theory>
    <InlineData("Employment", "CompanyName")>
    <InlineData("School", "Name")>
    Public Sub ScheduleIsSavedWithItsDayLines(kind As String, nameField As String)
        Dim parent = AddEmploymentOrSchool(kind, nameField)
        Dim parentKey = "family" & kind & "ID=" & parent, screen = "/CaseManagement/Family" & kind & "Schedule/"
        Assert.Contains("name=""EffectiveDate""", Site.GetPage(screen & "Add?Header=h&" & parentKey))
        Site.Post(screen & "Create?Header=h&" & parentKey, "ShowAdd", "True", "EffectiveDate", "02/01/2026", "WeeklyHours", "30", "Memo", "first")
        Dim schedule = "Family" & kind & "ScheduleID=" & CInt(Sql("SELECT ""Family" & kind & "ScheduleID"" FROM ""tblFamily" & kind & "Schedule"" WHERE ""Family" & kind & "ID"" = " & parent))
        Dim line = Site.Post("/CaseManagement/Family" & kind & "ScheduleDetail/Create?" & schedule, "Variable", "false", "StartTime", "08:00", "StopTime", "14:00", "Hours", "6", "WeeklyHours", "30")
        Dim lineKey = Regex.Match(line, "Family" & kind & "ScheduleDetailID=\d+").Value
        Assert.Contains("/Family" & kind & "Schedule/Update?Header=&family" & kind & "ID=" & parent & "&" & schedule, line)
        If kind = "Employment" Then
            ' The line's days are saved in place (the answer is bare text), by the form the line's page gives.
            Assert.Contains("<form data-call method=""post"" action=""/CaseManagement/FamilyEmploymentScheduleDetail/detailDays?", line)
            Assert.Equal("Add 2Add 4", PageCalls.CallForm(Site, line, "FamilyEmploymentScheduleDetail/detailDays", "Mon", "true", "Wed", "true"))
        End If
        ' A start time that is no time is refused with the line's message, and the line is kept as it was.
        Assert.Contains("There was an error updating the family " & kind.ToLower() & ".", Site.Post("/CaseManagement/Family" & kind & "ScheduleDetail/Update?" & schedule & "&" & lineKey, "Variable", "false", "StartTime", "nine", "StopTime", "14:00", "Hours", "6", "WeeklyHours", "30"))
        Dim shown = Site.Post(screen & "Update?Header=h&" & parentKey & "&" & schedule, "EffectiveDate", "02/01/2026", "WeeklyHours_Total", "12", "Memo", "second")
        Assert.Contains("<td>08:00</td><td>14:00</td><td>6.0000</td>", shown)
        Dim saved = "FROM ""tblFamily" & kind & "ScheduleDetail"" d JOIN ""tblFamily" & kind & "Schedule"" s USING (""Family" & kind & "ScheduleID"") WHERE s.""Family" & kind & "ID"" = " & parent
        Assert.Equal("12.0000 second 6.0000", Sql("SELECT concat_ws(' ', s.""WeeklyHours"", s.""Memo"", d.""Hours"") " & saved))
        If kind = "Employment" Then Assert.Equal("2,4", Sql("SELECT string_agg(""DayID""::text, ',' ORDER BY ""DayID"") FROM ""tblFamilyEmploymentScheduleDetailDay"" JOIN ""tblFamilyEmploymentScheduleDetail"" USING (""FamilyEmploymentScheduleDetailID"") JOIN ""tblFamilyEmploymentSchedule"" USING (""FamilyEmploymentScheduleID"") WHERE ""FamilyEmploymentID"" = " & parent))
        Assert.Contains("second", Site.GetPage(screen & "List?Header=h&" & parentKey))

        Site.Post("/CaseManagement/Family" & kind & "ScheduleDetail/Delete?" & schedule & "&" & Regex.Match(shown, "Family" & kind & "ScheduleDetailID=\d+").Value)
        Assert.DoesNotContain("<td>08:00</td>", Site.Post(screen & "Update?Header=h&" & parentKey & "&" & schedule, "EffectiveDate", "02/01/2026", "WeeklyHours_Total", "12", "Memo", "second"))
        Assert.Equal(0L, CLng(Sql("SELECT count(*) " & saved)))
        Site.Post(screen & "Delete?" & schedule)
        Assert.DoesNotContain("second", Site.GetPage(screen & "List?Header=h&" & parentKey))
    End Sub

    ''' <summary>The contacts of an employment or a school (generic screens under their parent): added, listed, deleted.</summary>
    <Theory>
    <InlineData("Employment", "CompanyName", "FamilyEmploymentContacts")>
    <InlineData("School", "Name", "FamilySchoolContact")>
    Public Sub ContactsOfEmploymentAndSchoolAreAddedAndDeleted(kind As String, nameField As String, controller As String)
        Dim parent = AddEmploymentOrSchool(kind, nameField)
        Dim contact = "Contact " & TestData.UniqueText()
        Site.Post("/CaseManagement/" & controller & "/Create?parentId=" & parent, "Family" & kind & "ID", parent.ToString(), "ContactTypeID", "1", "ContactName", contact, "PhoneNumber", "5550001111")
        Dim list = Site.GetPage("/CaseManagement/" & controller & "/ListContent?parentId=" & parent)
        Assert.Contains(contact, list)
        Site.Post("/CaseManagement/" & controller & "/Delete/" & Regex.Match(list, "/Edit/(\d+)").Groups(1).Value & "?parentId=" & parent)
        Assert.DoesNotContain(contact, Site.GetPage("/CaseManagement/" & controller & "/ListContent?parentId=" & parent))
    End Sub

    ''' <summary>A service need's week schedules: one added from AddSchedule's form with a day line, a line added and one
    ''' changed through the edit form, a line and then the schedule deleted.</summary>
    <Fact>
    Public Sub ServiceNeedScheduleLinesAreAddedChangedAndDeleted()
        Dim need = CInt(Sql("INSERT INTO ""tlkpNeedStatus"" (""NeedStatus"", ""NeedStatusCode"", ""Inactive"") VALUES ('In school', 'S', false) RETURNING ""NeedStatusID"""))
        Dim id = AddFamily("Sched" & TestData.UniqueText())
        Site.Post("/CaseManagement/FamilyServiceNeed/Create?parentId=" & id, "FamilyID", id.ToString(), "NeedStatusID", need.ToString(), "School", "1", "FamilyMemberID", "1", "ServiceStartDate", "01/05/2026", "Name", "College")
        Dim needID = Sql("SELECT ""FamilyServiceNeedID"" FROM ""tblFamilyServiceNeed"" WHERE ""FamilyID"" = " & id).ToString()
        Dim screen = "/CaseManagement/FamilyServiceNeedSchedule/"
        Assert.Contains("name=""NeedID"" value=""" & needID & """", Site.GetPage(screen & "AddSchedule?parentId=" & needID))
        Dim needPage = Site.GetPage("/CaseManagement/FamilyServiceNeed/Edit/" & needID & "?parentId=" & id)
        Assert.Contains("name=""FamilyID"" value=""" & id & """", Site.GetPage(Link(needPage, "AddSchedule")))
        Assert.Contains("name=""NeedID"" value=""" & needID & """", Site.GetPage(Link(needPage, "AddNewNeedSchedule")))
        Assert.Contains("name=""Tue2""", Site.GetPage(screen & "WeekDaysPopup?WeeklySchedule=20&Counter=2"))
        Assert.Contains("name=\u0027Memo\u0027 value=\u0027term\u0027", Site.Post(screen & "CloneScheduleContent", "Memo", "term"))
        Site.Post(screen & "CreateSchedule", "NeedID", needID, "NeedScheduleID", "0", "FamilyID", id.ToString(), "EffectiveDate", "02/01/2026", "WeeklyHoursTotal", "20", "Memo", "term",
                  "RowCount", "1", "Hours1", "4", "StartTime1", "09:00", "StopTime1", "13:00", "Tuesday1", "true")
        Dim scheduleID = Sql("SELECT ""FamilyServiceNeedScheduleID"" FROM ""tblFamilyServiceNeedSchedule"" WHERE ""FamilyServiceNeedID"" = " & needID).ToString()
        Dim lines = "SELECT string_agg(concat_ws(' ', ""Hours"", ""Monday"", ""Tuesday"", ""Friday""), ',' ORDER BY ""FamilyServiceNeedScheduleDetailID"") FROM ""tblFamilyServiceNeedScheduleDetail"" WHERE ""FamilyServiceNeedScheduleID"" = " & scheduleID
        Assert.Equal("4.0000 f t f", Sql(lines))

        Dim edit = Site.GetPage(screen & "EditSchedule/" & scheduleID & "?parentId=" & needID)
        Dim lineID = Regex.Match(edit, "name=""id"" value=""(\d+)""").Groups(1).Value
        Site.Post(screen & "UpdateSchedule", "NeedID", needID, "NeedScheduleID", scheduleID, "FamilyID", id.ToString(), "EffectiveDate", "02/01/2026", "WeeklyHoursTotal", "24", "Memo", "term",
                  "RowCount", "1", "Hours1", "2", "StartTime1", "14:00", "StopTime1", "16:00", "Friday1", "true")
        Site.Post(screen & "UpdateDetail", "id", lineID, "Hours", "5", "StartTime", "08:00", "StopTime", "13:00", "Monday", "true", "WeeklyHours", "24")
        Assert.Equal("5.0000 t f f,2.0000 f f t", Sql(lines))
        Assert.Contains("""result"":true", Site.Post(screen & "DeleteDetail/" & lineID))
        Assert.Equal("2.0000 f f t", Sql(lines))
        Site.Post(screen & "Delete/" & scheduleID & "?parentId=" & needID)
        Assert.Equal(0L, CLng(Sql("SELECT count(*) FROM ""tblFamilyServiceNeedSchedule"" WHERE ""FamilyServiceNeedID"" = " & needID)))
    End Sub

    ''' <summary>With the FamilyDivisionHistory option on, moving a family to another division keeps its record as it stood
    ''' (the old division) with the transfer date, listed on the division history tab.</summary>
    <Fact>
    Public Sub DivisionChangeKeepsTheDivisionHistory()
        Dim division = CInt(Sql("INSERT INTO ""tlkpDivision"" (""Division"", ""ReferenceNumberRequired"", ""Inactive"") VALUES ('Moved to', false, false) RETURNING ""DivisionID"""))
        Sql("INSERT INTO ""tlnkUserDivision"" (""UserID"", ""DivisionID"") VALUES (1, " & division & ")") ' the administrator's, as the users screen gives it
        Dim lastName = "Div" & TestData.UniqueText()
        Dim id = AddFamily(lastName)
        Site.Post("/CaseManagement/Family/UpdateCaseInformation/" & id, "DivisionID", "1")
        Site.Post("/CaseManagement/Family/UpdateCaseInformation/" & id, "DivisionID", division.ToString(), "DivisionTransferDate", "03/01/2026")
        Assert.Equal("1 2026-03-01 " & lastName, Sql("SELECT concat_ws(' ', ""DivisionID"", ""TransferDate""::date, ""PrimaryLastName"") FROM ""tblFamilyDivisionHistory"" WHERE ""FamilyID"" = " & id))
        Assert.Contains("<td>3/1/2026</td><td>" & id & "</td>", Site.GetPage("/CaseManagement/Family/DivisionHistory/" & id))
        Assert.DoesNotContain("FamilyDivisionHistory/Add", Site.GetPage("/CaseManagement/Family/DivisionHistory/" & id))
    End Sub

    ''' <summary>An ST109 provider-vacancy referral under a notice: added (its phone kept as digits), changed and deleted.</summary>
    <Fact>
    Public Sub ST109ReferralIsAddedChangedAndDeleted()
        Dim id = AddFamily("St109" & TestData.UniqueText())
        Site.Post("/CaseManagement/FamilyNOA/Create", "FamilyID", id.ToString(), "NOADate", "03/01/2026", "EffectiveDate", "03/15/2026", "AppealDate", "03/20/2026", "NOAText", "ST109", "FamilyNOATypeID", "5")
        Dim noa = Sql("SELECT ""FamilyNOAID"" FROM ""tlnkFamilyNOA"" WHERE ""FamilyID"" = " & id).ToString()
        Dim screen = "/CaseManagement/FamilyNOA_DALLAFEN_TALREVAN_ST109/"
        Dim fields = {"FamilyNOAID", noa, "Providername", "Sunny Care", "DueDate", "04/01/2026", "Contactname", "Sue", "Phonenumber", "(555) 222-3333", "VacancyDate", "03/20/2026"}
        Site.Post(screen & "Create?parentId=" & noa, fields)
        Dim referral = Sql("SELECT ""FamilyNOAST109ID"" || ' ' || ""Phonenumber"" FROM ""tlnkFamilyNOA_TALREVAN_ST109"" WHERE ""FamilyNOAID"" = " & noa).ToString().Split(" "c)
        Assert.Equal("5552223333", referral(1))
        fields(3) = "Rainy Care"
        Site.Post(screen & "Update/" & referral(0) & "?parentId=" & noa, fields)
        Assert.Contains("Rainy Care", Site.GetPage(screen & "ListContent?parentId=" & noa))
        Site.Post(screen & "Delete/" & referral(0) & "?parentId=" & noa)
        Assert.DoesNotContain("Rainy Care", Site.GetPage(screen & "ListContent?parentId=" & noa))
    End Sub

    ''' <summary>A family document uploaded with its file (multipart, as the Add form sends it): listed with its category,
    ''' its file served back, its description changed with the file kept, a new file uploaded in its place, and deleted.</summary>
    <Fact>
    Public Sub DocumentIsUploadedServedChangedAndDeleted()
        Dim id = AddFamily("Doc" & TestData.UniqueText())
        Dim category = CInt(Sql("INSERT INTO ""tlkpDocumentCategory"" (""DocumentCategory"", ""DocumentCategoryCode"") VALUES ('Pay stubs', 'PS') RETURNING ""DocumentCategoryID"""))
        Assert.Contains("name=""FileUpload1""", Site.GetPage("/CaseManagement/FamilyLaserficheDocument/Add?familyID=" & id))
        Dim text = "stub " & TestData.UniqueText()
        Dim fields = {"Date", "03/01/2026", "Description", "March stub", "DocumentCategoryID", category.ToString()}
        Dim listed = PostFile("/CaseManagement/FamilyLaserficheDocument/Create?familyID=" & id, "FileUpload1", text, fields)
        Assert.Contains("<td>March stub</td>", listed)
        Assert.Contains("<td>Pay stubs</td>", listed)
        Dim document = Regex.Match(listed, "familyDocumentID=(\d+)").Groups(1).Value
        Assert.Equal(text, Site.GetPage("/CaseManagement/FamilyLaserficheDocument/ShowDocument?familyDocumentID=" & document))

        Dim search = ChildProviderData.ActionAddress(Site.GetPage("/CaseManagement/Family/LaserficheDocuments/" & id), "ListBySearchQuery")
        Assert.Contains("<td>March stub</td>", Site.GetPage(search & "?parentId=" & id & "&query=&query=pay&query=march"))
        Assert.DoesNotContain("<td>March stub</td>", Site.GetPage(search & "?parentId=" & id & "&query=&query=&query=april"))

        fields(3) = "April stub"
        Assert.Contains("<td>April stub</td>", PostFile("/CaseManagement/FamilyLaserficheDocument/Update?familyID=" & id & "&familyDocumentID=" & document, "FileUpload2", Nothing, fields))
        Assert.Equal(text, Site.GetPage("/CaseManagement/FamilyLaserficheDocument/ShowDocument?familyDocumentID=" & document))
        PostFile("/CaseManagement/FamilyLaserficheDocument/Upload?familyID=" & id & "&familyDocumentID=" & document, "FileUpload1", "new " & text)
        Assert.Equal("new " & text, Site.GetPage("/CaseManagement/FamilyLaserficheDocument/ShowDocument?familyDocumentID=" & document))
        Site.Post("/CaseManagement/FamilyLaserficheDocument/Delete?familyID=" & id & "&familyDocumentID=" & document)
        Assert.DoesNotContain("April stub", Site.GetPage("/CaseManagement/Family/Documents/" & id))
    End Sub

    ''' <summary>The E-List import: a tab-separated file of a family (F), its income (I), eligibility (E), need (N) and child (C) lines
    ''' makes the family in the chosen division, with its codes turned into the lookups' rows.</summary>
    <Fact>
    Public Sub EListImportAddsTheFamilyWithItsIncomeEligibilityAndNeed()
        Dim code = TestData.UniqueText().Substring(0, 8)
        Sql("INSERT INTO ""tlkpIncomeSource"" (""IncomeSource"", ""ApplyToSubsidy"", ""ApplyToFoodProgram"", ""IncomeSourceCode"") VALUES ('E-List wages', true, true, '" & code & "');
             INSERT INTO ""tlkpEligibility"" (""Eligibility"", ""EligibilityCode"") VALUES ('E-List eligibility', '" & code & "');
             INSERT INTO ""tlkpNeedStatus"" (""NeedStatus"", ""NeedStatusCode"", ""Inactive"") VALUES ('E-List need', '" & code & "', false)")
        Dim lastName = "EL" & TestData.UniqueText()
        Dim family = {"F", "1", "1 Main St", "Ella", lastName, "", "02/03/1990"}.Concat(Enumerable.Repeat("", 18)).Concat({"False", "False", "True", "", "True", "", "False", "", "", "CASE1"}).Concat(Enumerable.Repeat("", 11))
        Dim file = String.Join(vbCrLf, {String.Join(vbTab, family), "I" & vbTab & "1" & vbTab & "01/01/2026" & vbTab & "3" & vbTab & "2500" & vbTab & code & vbTab & "2500",
                                        "E" & vbTab & "1" & vbTab & code, "N" & vbTab & "1" & vbTab & "A" & vbTab & code,
                                        "C" & vbTab & "1" & vbTab & vbTab & "Cody" & vbTab & lastName & vbTab & "05/06/2021" & vbTab & "False" & vbTab & vbTab & "True" & vbTab & "False" & vbTab & "False" & vbTab & "False" & vbTab & vbTab & vbTab}) & vbCrLf
        Dim page = PostFile("/CaseManagement/UpdateImportEListRecord", "FileLocation", file, "DivisionID", "1")
        Dim id = CInt(Sql("SELECT ""FamilyID"" FROM ""tblFamily"" WHERE ""PrimaryLastName"" = '" & lastName & "'"))
        Assert.Contains("/CaseManagement/Family/Show/" & id & """>Ella " & lastName & "</a>", page)
        Assert.Equal("CASE1 True 1990-02-03", Sql("SELECT concat_ws(' ', ""CaseNumber"", initcap(""SingleParent""::text), ""PrimaryDOB""::date) FROM ""tblFamily"" WHERE ""FamilyID"" = " & id))
        Assert.Equal("3 2500.0000 E-List wages", Sql("SELECT concat_ws(' ', h.""Size"", i.""IncomeAmount"", s.""IncomeSource"") FROM ""tblFamilyIncomeFeeHistory"" h JOIN ""tlnkFamilyIncome"" i USING (""IncomeFeeID"") JOIN ""tlkpIncomeSource"" s USING (""IncomeSourceID"") WHERE h.""FamilyID"" = " & id))
        Assert.Equal("E-List eligibility", Sql("SELECT ""Eligibility"" FROM ""tlnkFamilyEligibility"" JOIN ""tlkpEligibility"" USING (""EligibilityID"") WHERE ""FamilyID"" = " & id))
        Assert.Equal("E-List need 1", Sql("SELECT ""NeedStatus"" || ' ' || ""FamilyMemberID"" FROM ""tlnkFamilyNeedStatus"" JOIN ""tlkpNeedStatus"" USING (""NeedStatusID"") WHERE ""FamilyID"" = " & id))
        Assert.Equal("Cody 2021-05-06 True", Sql("SELECT concat_ws(' ', ""FirstName"", ""BirthDate""::date, initcap(""FosterChild""::text)) FROM ""tblChild"" WHERE ""FamilyID"" = " & id))
    End Sub

    ''' <summary>The imports read a file whose last line has no newline as it stands: the E-List's last eligibility line
    ''' and the CARE records' last provider line are saved by their codes and name, with nothing added to them.</summary>
    <Fact>
    Public Sub ImportsReadALastLineWithoutItsNewline()
        Dim code = TestData.UniqueText().Substring(0, 8), lastName = "EN" & TestData.UniqueText()
        Sql("INSERT INTO ""tlkpEligibility"" (""Eligibility"", ""EligibilityCode"") VALUES ('Last line eligibility', '" & code & "');
             INSERT INTO ""tlkpProviderType"" (""ProviderType"", ""ProviderTypeCode"", ""ProviderTypeExempt"") VALUES ('Last line type', '" & code & "', false)")
        Dim family = {"F", "1", "1 Main St", "Ella", lastName, "", "02/03/1990"}.Concat(Enumerable.Repeat("", 18)).Concat({"False", "False", "True", "", "True", "", "False", "", "", "CASE1"}).Concat(Enumerable.Repeat("", 11))
        PostFile("/CaseManagement/UpdateImportEListRecord", "FileLocation", String.Join(vbTab, family) & vbCrLf & "E" & vbTab & "1" & vbTab & code, "DivisionID", "1")
        Assert.Equal("Last line eligibility", Sql("SELECT ""Eligibility"" FROM ""tlnkFamilyEligibility"" JOIN ""tlkpEligibility"" USING (""EligibilityID"") JOIN ""tblFamily"" USING (""FamilyID"") WHERE ""PrimaryLastName"" = '" & lastName & "'"))
        Dim source = CInt(Sql("SELECT 100000000 + (random() * 1e9)::int"))
        PostFile("/CaseManagement/UpdateImportCARERecords", "FileLocation", "HP1," & source & "," & code & ",Imported " & code, "Export", "false")
        Assert.Equal("Imported " & code, Sql("SELECT ""ProviderName"" FROM ""tblProvider"" WHERE ""DataTransferID"" = " & source))
    End Sub

    ''' <summary>The CARE records import: a provider (HP1, its type by code) and a schedule for a child of this system
    ''' (HS1, the provider by its source ID) make the provider, its source ID kept, and the child's schedule with its line
    ''' and days of care.</summary>
    <Fact>
    Public Sub CareRecordsImportAddsTheProviderAndTheSchedule()
        Dim code = TestData.UniqueText(), source = CInt(Sql("SELECT 100000000 + (random() * 1e9)::int"))
        Dim id = AddFamily("Imp" & code)
        Sql("INSERT INTO ""tlkpProviderType"" (""ProviderType"", ""ProviderTypeCode"", ""ProviderTypeExempt"") VALUES ('Import type', '" & code & "', false);
             INSERT INTO ""tblChild"" (""FamilyID"", ""ChildUniqueIdentifier"", ""FirstName"", ""ConcurrentCare"", ""FosterChild"", ""Exclude9600"", ""LOA"", ""GuardianChild"", ""CD9608OnFile"", ""ExcludeFromFoodProgram"", ""EntryDate"")
             VALUES (" & id & ", 'C" & code & "', 'Kid', false, false, false, false, false, false, false, now())")
        Dim file = "HP1," & source & "," & code & ",Imported " & code & vbCrLf &
                   "HS1,S" & code & ",C" & code & "," & source & ",01/01/2026,12/31/2026,True" & New String(","c, 15) & "True,,True" & New String(","c, 7) & "01/01/2026 08:00,01/01/2026 12:00,4" & vbCrLf
        PostFile("/CaseManagement/UpdateImportCARERecords", "FileLocation", file, "Export", "false")
        Dim provider = CInt(Sql("SELECT ""ProviderID"" FROM ""tblProvider"" WHERE ""DataTransferID"" = " & source & " AND ""ProviderName"" = 'Imported " & code & "'"))
        Assert.Equal("Import type", Sql("SELECT ""ProviderType"" FROM ""tblProvider"" JOIN ""tlkpProviderType"" USING (""ProviderTypeID"") WHERE ""ProviderID"" = " & provider))
        Assert.Equal(provider & " True 2026-01-01 4.0000 2,4", Sql("SELECT concat_ws(' ', s.""ProviderID"", initcap(s.""PrimaryProvider""::text), s.""StartDate""::date, d.""Hours"", (SELECT string_agg(""DayID""::text, ',' ORDER BY ""DayID"") FROM ""tlnkScheduleDetailDay"" WHERE ""ScheduleDetailID"" = d.""ScheduleDetailID"")) FROM ""tblSchedule"" s JOIN ""tblScheduleDetail"" d USING (""ScheduleID"") JOIN ""tblChild"" c USING (""ChildID"") WHERE c.""FamilyID"" = " & id & " AND s.""ScheduleUniqueID"" = 'S" & code & "'"))
    End Sub

    ''' <summary>The case notes tab's search lists the notes holding every term of its query; a note marked read and copied into
    ''' a provider's log from the tab, and a provider log note copied back into the family's notes.</summary>
    <Fact>
    Public Sub CaseNotesAreSearchedAndCopiedToAndFromAProviderLog()
        Dim id = AddFamily("Note" & TestData.UniqueText())
        Dim note = CInt(Sql("INSERT INTO ""tlnkFamilyNotes"" (""FamilyID"", ""NotesDate"", ""Notes"", ""FamilyNoteTypeID"", ""Viewed"") SELECT " & id & ", '2026-01-02', 'called about pay stubs', ""FamilyNoteTypeID"", false FROM ""tlkpFamilyNoteType"" WHERE ""FamilyNoteTypeCode"" = '01' LIMIT 1 RETURNING ""FamilyNotesID"""))
        Dim tab = Site.GetPage("/CaseManagement/Family/CaseNotes/" & id)
        Assert.Contains("called about pay stubs", PageCalls.CallForm(Site, tab, "CaseNotes/ListBySearchQuery", "query", "PAY stubs"))
        Assert.DoesNotContain("called about pay stubs", PageCalls.CallForm(Site, tab, "CaseNotes/ListBySearchQuery", "query", "visit"))
        PageCalls.CallButton(Site, tab, "CaseNotes/CopyCriteria", "viewed=True", "Id", note.ToString())
        Assert.Equal(True, Sql("SELECT ""Viewed"" FROM ""tlnkFamilyNotes"" WHERE ""FamilyNotesID"" = " & note))

        Dim provider = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Dim copy = PageCalls.CallForm(Site, tab, "CaseNotes/CopyCriteria", "Id", note.ToString())
        Dim copied = Regex.Match(PageCalls.CallForm(Site, copy, "CopyToProviderLogNotes", "ProviderID", provider.ToString(), "LogDate", "01/05/2026", "LogNotes", "copied"), """result"":(\d+)").Groups(1).Value
        Assert.Equal("2026-01-05 copied", Sql("SELECT ""LogDate""::date || ' ' || ""LogNotes"" FROM ""tlnkProviderLog"" WHERE ""ProviderLogID"" = " & copied & " AND ""ProviderID"" = " & provider))
        Site.Post("/CaseManagement/Provider/" & provider & "/LogNotes/CopyToFamilyNotes?ID=" & copied & "&FamilyID=" & id & "&LogDate=01/06/2026&LogNotes=from provider")
        Assert.Contains("from provider", PageCalls.CallForm(Site, tab, "CaseNotes/ListBySearchQuery", "query", "provider"))
        Dim message = "Please call " & TestData.UniqueText()
        Dim add = Site.GetPage(Link(tab, "/CaseNotes/Add"))
        Assert.Contains("name=""SendMessage""", add)
        Assert.Contains("""messageContacts"":{}", PageCalls.CallFill(Site, add, "RequeryFamilyCommunication"))
        Site.Post("/CaseManagement/FamilyCaseNote/Create?parentId=" & id, "FamilyID", id.ToString(), "NotesDate", "01/07/2026", "Notes", message, "SendMessage", "true")
        Assert.Equal(message, Sql("SELECT ""Message"" FROM ""tblSMSSend"" WHERE ""ObjectTypeID"" = 0 AND ""ObjectID"" = " & id))
    End Sub

    ''' <summary>POSTs fields and a text file (none when content is Nothing) as multipart in the administrator's session.</summary>
    Friend Function PostFile(path As String, fileField As String, content As String, ParamArray fields As String()) As String
        Dim boundary = "care" & TestData.UniqueText(), body As New Text.StringBuilder
        For i = 0 To fields.Length - 2 Step 2
            body.Append("--" & boundary & vbCrLf & "Content-Disposition: form-data; name=""" & fields(i) & """" & vbCrLf & vbCrLf & fields(i + 1) & vbCrLf)
        Next
        body.Append("--" & boundary & vbCrLf & "Content-Disposition: form-data; name=""" & fileField & """; filename=""" & If(content Is Nothing, "", "stub.txt") & """" & vbCrLf &
                    "Content-Type: text/plain" & vbCrLf & vbCrLf & content & vbCrLf & "--" & boundary & "--" & vbCrLf)
        Dim request = CType(Net.WebRequest.Create("http://127.0.0.1:" & SiteFixture.Port & path), Net.HttpWebRequest)
        request.CookieContainer = Site.Cookies : request.Method = "POST" : request.ContentType = "multipart/form-data; boundary=" & boundary
        Dim bytes = Text.Encoding.UTF8.GetBytes(body.ToString())
        Using stream = request.GetRequestStream()
            stream.Write(bytes, 0, bytes.Length)
        End Using
        Using response = request.GetResponse(), reader As New IO.StreamReader(response.GetResponseStream())
            Return reader.ReadToEnd()
        End Using
    End Function

    ''' <summary>An employment's page lists its contacts and week schedules (under the employment's ID): a contact added
    ''' from its link is changed; a schedule left with no weekly hours is removed by ValidateEmploymentSchedule. The
    ''' employer lookup gives an employer's name.</summary>
    <Fact>
    Public Sub EmploymentPageChangesItsContactsAndValidatesItsSchedules()
        Dim employment = AddEmploymentOrSchool("Employment", "CompanyName")
        Dim page = "/CaseManagement/FamilyEmployment/Show/" & employment, contacts = "/CaseManagement/FamilyEmploymentContacts/"
        Assert.Contains(contacts & "Add?parentId=" & employment, Site.GetPage(page))
        Site.Post(contacts & "Create?parentId=" & employment, "FamilyEmploymentID", employment.ToString(), "ContactTypeID", "1", "ContactName", "Boss", "PhoneNumber", "5550001111")
        Dim contactID = Regex.Match(Site.GetPage(page), "FamilyEmploymentContacts/Edit/(\d+)").Groups(1).Value
        Site.Post(contacts & "Update/" & contactID & "?parentId=" & employment, "FamilyEmploymentID", employment.ToString(), "ContactTypeID", "1", "ContactName", "Boss changed", "PhoneNumber", "5550002222")
        Assert.Contains("<td>Boss changed</td>", Site.GetPage(page))

        Dim schedule = Site.Post("/CaseManagement/FamilyEmploymentSchedule/Create?Header=h&familyEmploymentID=" & employment, "EffectiveDate", "02/01/2026", "WeeklyHours", "0", "Memo", "no hours")
        Assert.Contains("no hours", Site.GetPage(page))
        Dim validated = Site.GetPage(ChildProviderData.ActionAddress(schedule, "ValidateEmploymentSchedule") & "?" & Regex.Match(schedule, "FamilyEmploymentScheduleID=\d+").Value)
        Assert.Contains("""FamilyEmploymentID"":" & employment, validated)
        Assert.DoesNotContain("no hours", Site.GetPage(page))

        Dim employer = Sql("INSERT INTO ""tlkpEmployer"" (""Employer"") VALUES ('Lookup employer') RETURNING ""EmployerID""")
        Assert.Contains("""name"":""Lookup employer""", Site.GetPage(ChildProviderData.ActionAddress(Site.GetPage("/CaseManagement/FamilyEmployment/Add"), "getEmployer") & "?EmployerID=" & employer.ToString()))
    End Sub

    ''' <summary>An income/fee record added from its form (InitialStateMedian posted as one value) shows its fee for the family's
    ''' schedule and size once an income is added under it; changed to size 4 and recertification (its income total left blank,
    ''' under an earlier record), it shows the size-4 fee.</summary>
    <Fact>
    Public Sub IncomeFeeRecordIsAddedAndChangedWithItsFee()
        Dim id = AddFamily("Inc" & TestData.UniqueText())
        AddFeeSchedule(id)
        Sql("INSERT INTO ""tsysFamilyFee"" (""EffectiveDate"", ""FamilySize"", ""FamilyIncome"", ""FTFee"", ""PTFee"", ""Percentile"", ""Rank"", ""FamilyFeeDescriptionID"") SELECT '2020-01-01', 4, 2000, 7, 4, 30, 1, ""FamilyFeeSchedule"" FROM ""tblFamily"" WHERE ""FamilyID"" = " & id)
        Dim path = "/CaseManagement/Family/" & id & "/IncomeFee/"
        Assert.Contains("name=""InitialStateMedian"" type=""radio"" value=""False""", Site.GetPage(path & "Add?familyID=" & id))
        Dim form = {"FamilyID", id.ToString(), "IncomeTotal", "0", "IncomeAssessment", "0", "EffectiveDate", "01/01/2026", "FamilyFeeEffectiveDate", "02/01/2026", "FoodProgramCertDate", "01/01/2026",
                    "Size", "3", "FoodProgramSize", "3", "FamilyFeeType", "0", "WaiveFee", "false", "WaiveFoodProgramEligibility", "false", "InitialStateMedian", "True", "FamilyFeeScheduleDate", ""}
        Dim feeDate = ChildProviderData.ActionAddress(Site.GetPage(path & "Add?familyID=" & id), "RecalculateFamilyFeeEffectiveDate")
        Assert.Contains("""newFamilyFeeEffectiveDate"":", Site.GetPage(feeDate & "?IncomeEffectiveDate=01/01/2026"))
        Site.Post(path & "Create", form)
        ' The form checks the family's other records for its dates before it saves.
        Dim add = Site.GetPage(path & "Add?familyID=" & id)
        Assert.Contains("""duplicateResult"":1", PageCalls.CallCheck(Site, add, "IncomeFee/Create", "ValidateEffectiveDates", "IncomeAssessment", "0", "EffectiveDate", "01/01/2026", "FamilyFeeEffectiveDate", "03/01/2026", "FoodProgramCertDate", "03/01/2026"))
        Assert.Contains("""duplicateResult"":0", PageCalls.CallCheck(Site, add, "IncomeFee/Create", "ValidateEffectiveDates", "IncomeAssessment", "0", "EffectiveDate", "02/01/2026", "FamilyFeeEffectiveDate", "03/01/2026", "FoodProgramCertDate", "03/01/2026"))
        Dim record = CInt(Sql("SELECT ""IncomeFeeID"" FROM ""tblFamilyIncomeFeeHistory"" WHERE ""FamilyID"" = " & id))
        Dim source = Sql("INSERT INTO ""tlkpIncomeSource"" (""IncomeSource"", ""ApplyToSubsidy"", ""ApplyToFoodProgram"") VALUES ('Test wages', true, true) RETURNING ""IncomeSourceID""").ToString()
        Sql("INSERT INTO ""tlnkFamilyIncome"" (""IncomeFeeID"", ""IncomeSourceID"", ""IncomeAmount"") VALUES (" & record & ", " & source & ", 2500)")
        Assert.Contains("full-time fee 5.0000, part-time fee 3.0000", Site.GetPage(path & "Show/" & record))

        AddIncomeRecord(id, "2025-01-01", 100)
        form(3) = "" : form(13) = "4" : form(23) = "False"
        Assert.Contains("full-time fee 7.0000, part-time fee 4.0000", Site.Post(path & "Update/" & record, form))
        Assert.Equal("4 False", Sql("SELECT ""Size"" || ' ' || initcap(""InitialStateMedian""::text) FROM ""tblFamilyIncomeFeeHistory"" WHERE ""IncomeFeeID"" = " & record))
    End Sub

    ''' <summary>An income under an income/fee record, added with two calculation lines: its member's name looked up, listed on the
    ''' record's page, changed with its second line kept (posted under the line's own suffix from Edit), and deleted.</summary>
    <Fact>
    Public Sub IncomeIsAddedWithItsCalculationLinesChangedAndDeleted()
        Dim lastName = "Inc" & TestData.UniqueText()
        Dim id = AddFamily(lastName)
        Dim record = AddIncomeRecord(id, "2026-01-01", 100)
        Dim screen = "/CaseManagement/IncomeFee/" & record & "/Income/"
        Assert.Contains("name=""FamilyIncomeFeeHistoryID"" type=""text"" value=""" & record & """", Site.GetPage(screen & "Add"))
        Assert.Equal("Ann " & lastName, PageCalls.CallFill(Site, Site.GetPage(screen & "Add"), "ReturnFamilyMemberName", "FamilyMemberID", "1"))
        Assert.Equal("Ann " & lastName, Site.GetPage(screen & "ReturnFamilyMemberName/1"))
        Dim source = Sql("SELECT ""IncomeSourceID"" FROM ""tlnkFamilyIncome"" WHERE ""IncomeFeeID"" = " & record).ToString()
        Site.Post(screen & "Create", "FamilyIncomeFeeHistoryID", record.ToString(), "IncomeSourceID", source, "FamilyMemberID", "1", "FamilyMemberName", "Ann", "IncomeAmount", "2600",
                  "IncomeCalculationMethod", "1", "IncomeDescription", "Wages", "CalcTotalAmount1", "2000", "CalcWeeklyHrs1", "40", "CalcTotalAmount2", "600", "IncomeDescription2", "Tips")
        Assert.Contains("<td>2600.0000</td>", Site.GetPage("/CaseManagement/Family/" & id & "/IncomeFee/Show/" & record))
        Dim income = Sql("SELECT ""FamilyIncomeID"" FROM ""tlnkFamilyIncome"" WHERE ""IncomeAmount"" = 2600 AND ""IncomeFeeID"" = " & record).ToString()
        Dim line = Regex.Match(Site.GetPage(screen & "Edit/" & income), "name=""CalcTotalAmount(_\d+)"" type=""text"" value=""600.0000""").Groups(1).Value
        Site.Post(screen & "Update/" & income, "FamilyIncomeFeeHistoryID", record.ToString(), "IncomeSourceID", source, "FamilyMemberID", "1", "FamilyMemberName", "Ann", "IncomeAmount", "2700",
                  "IncomeCalculationMethod", "1", "IncomeDescription", "Wages", "CalcTotalAmount1", "2100", "CalcTotalAmount" & line, "600", "IncomeDescription" & line, "Tips")
        Assert.Equal("2100.0000 Wages,600.0000 Tips", Sql("SELECT string_agg(d.""CalcTotalAmount"" || ' ' || d.""IncomeDescription"", ',' ORDER BY d.""CalcTotalAmount"" DESC) FROM ""tlnkFamilyIncomeCalculationDetail"" d JOIN ""tlnkFamilyIncomeCalculation"" c USING (""FamilyIncomeCalculationID"") WHERE c.""FamilyIncomeID"" = " & income))
        Site.Post(screen & "Delete/" & income)
        Assert.DoesNotContain("<td>2700.0000</td>", Site.GetPage(screen & "ListContent"))
    End Sub

    ''' <summary>A school's page lists its contacts (one changed from its link) and its schedules; a schedule line's days are kept
    ''' as changed on its form and saved with the schedule, a line edit left unsaved is undone by RefreshTempSched, and a schedule
    ''' with no weekly hours is removed by ValidateSchoolSchedule.</summary>
    <Fact>
    Public Sub SchoolPageChangesItsContactsAndScheduleLineDays()
        Dim school = AddEmploymentOrSchool("School", "Name"), page = "/CaseManagement/FamilySchool/Show/" & school, contacts = "/CaseManagement/FamilySchoolContact/"
        Assert.Contains(contacts & "Add?parentId=" & school, Site.GetPage(page))
        Site.Post(contacts & "Create?parentId=" & school, "FamilySchoolID", school.ToString(), "ContactTypeID", "1", "ContactName", "Dean", "PhoneNumber", "5550001111")
        Dim contact = Regex.Match(Site.GetPage(page), "FamilySchoolContact/Edit/(\d+)").Groups(1).Value
        Site.Post(contacts & "Update/" & contact & "?parentId=" & school, "FamilySchoolID", school.ToString(), "ContactTypeID", "1", "ContactName", "Dean changed", "PhoneNumber", "5550002222")
        Assert.Contains("<td>Dean changed</td>", Site.GetPage(page))

        Dim screen = "/CaseManagement/FamilySchoolSchedule/", lines = "/CaseManagement/FamilySchoolScheduleDetail/"
        Dim schedule = Regex.Match(Site.Post(screen & "Create?Header=h&familySchoolID=" & school, "EffectiveDate", "02/01/2026", "WeeklyHours", "8", "Memo", "autumn"), "FamilySchoolScheduleID=\d+").Value
        Assert.Contains("<td>autumn</td>", Site.GetPage(page))
        Dim line = Regex.Match(Site.Post(lines & "Create?" & schedule, "StartTime", "08:00", "StopTime", "12:00", "Hours", "4", "Monday", "true", "Wednesday", "true"), "FamilySchoolScheduleDetailID=\d+").Value
        Assert.Contains("<input checked=""checked"" id=""Wednesday""", Site.GetPage(lines & "Edit?" & schedule & "&" & line))
        Site.Post(lines & "Update?" & schedule & "&" & line, "StartTime", "08:00", "StopTime", "12:00", "Hours", "4", "Monday", "false", "Wednesday", "false", "Friday", "true")
        Site.Post(screen & "Update?Header=h&familySchoolID=" & school & "&" & schedule, "EffectiveDate", "02/01/2026", "WeeklyHours_Total", "4", "Memo", "autumn")
        Dim saved = "FROM ""tblFamilySchoolScheduleDetail"" JOIN ""tblFamilySchoolScheduleDetailDay"" USING (""FamilySchoolScheduleDetailID"") WHERE ""FamilySchoolScheduleID"" = " & schedule.Split("="c)(1)
        Assert.Equal("4.0000 6", Sql("SELECT ""Hours"" || ' ' || string_agg(""DayID""::text, ',') " & saved & " GROUP BY ""Hours"""))
        Assert.Contains("name=""Sat""", Site.GetPage(lines & "WeekDaysPopup?WeeklySchedule=4"))

        Dim show = Site.GetPage(screen & "Show?Header=h&familySchoolID=" & school & "&" & schedule), tempLine = Regex.Match(show, "FamilySchoolScheduleDetailID=\d+").Value
        Site.Post(lines & "Update?" & schedule & "&" & tempLine, "StartTime", "09:00", "StopTime", "11:00", "Hours", "2", "Friday", "true")
        PageCalls.CallForm(Site, show, "RefreshTempSched")
        Assert.Contains("<td>08:00</td><td>12:00</td>", Site.GetPage(lines & "ListContent?familySchoolID=" & school & "&" & schedule))

        Site.Post(screen & "Update?Header=h&familySchoolID=" & school & "&" & schedule, "EffectiveDate", "02/01/2026", "WeeklyHours_Total", "0", "Memo", "autumn")
        Assert.Contains("""FamilyschoolID"":" & school, PageCalls.CallForm(Site, show, "ValidateSchoolSchedule"))
        Assert.DoesNotContain("<td>autumn</td>", Site.GetPage(page))
    End Sub

    ' ---- The tabs' links and forms followed as a user does: the form crawl of the family tabs ----

    ''' <summary>The address of the first link on a page that holds the given text.</summary>
    Private Shared Function Link(page As String, part As String) As String
        Return Net.WebUtility.HtmlDecode(Regex.Match(page, "href=""([^""]*" & Regex.Escape(part) & "[^""]*)""").Groups(1).Value)
    End Function

    ''' <summary>The action of the first form on a page whose action holds the given text.</summary>
    Private Shared Function FormAction(page As String, part As String) As String
        Return Net.WebUtility.HtmlDecode(Regex.Match(page, "<form [^>]*action=""([^""]*" & Regex.Escape(part) & "[^""]*)""").Groups(1).Value)
    End Function

    ''' <summary>The contacts tab tells whether the family has a cell phone contact (contact type code 06, seeded).</summary>
    <Fact>
    Public Sub ContactsTabTellsWhetherTheFamilyHasACellPhoneContact()
        Dim id = AddFamily("Cell" & TestData.UniqueText())
        Dim tab = Site.GetPage("/CaseManagement/Family/Contact/" & id)
        Assert.Contains("""result"":false", PageCalls.CallForm(Site, tab, "FamilyContact/CellPhoneContacts"))
        Dim cell = Sql("SELECT min(""CommTypeID"") FROM ""tlkpCommunicationType"" WHERE ""CommTypeCode"" = '06'").ToString()
        Site.Post("/CaseManagement/FamilyContact/Create?parentId=" & id, "FamilyID", id.ToString(), "ParentTypeID", "1", "ContactTypeID", cell, "Detail", "(555) 123-4567")
        Assert.Contains("""result"":true", PageCalls.CallForm(Site, tab, "FamilyContact/CellPhoneContacts"))
    End Sub

    ''' <summary>The need status tab adds an employment and a school for a need status of the secondary parent: each
    ''' saved under the need status, for that parent, from the given start date.</summary>
    <Fact>
    Public Sub EmploymentAndSchoolAreAddedForANeedStatus()
        Dim id = AddFamily("Need" & TestData.UniqueText())
        Dim status = Sql("INSERT INTO ""tlkpNeedStatus"" (""NeedStatus"", ""NeedStatusCode"", ""Inactive"") VALUES ('Working', 'W', false) RETURNING ""NeedStatusID""").ToString()
        Site.Post("/CaseManagement/Family/" & id & "/NeedStatus/Create", "FamilyID", id.ToString(), "StatusStartDate", "01/01/2026", "FamilyMemberID", "2", "NeedStatusID", status)
        Dim needStatus = Sql("SELECT ""FamilyNeedStatusID"" FROM ""tlnkFamilyNeedStatus"" WHERE ""FamilyID"" = " & id).ToString()
        Dim tab = Site.GetPage("/CaseManagement/Family/NeedStatus/" & id)
        PageCalls.CallForm(Site, PageCalls.CallForm(Site, tab, "FamilyEmployment/AddEmployment", "StartDate", "02/01/2026"), "FamilyEmployment/Create", "CompanyName", "Acme")
        PageCalls.CallForm(Site, PageCalls.CallButton(Site, tab, "FamilyEmployment/AddEmployment", "FamilySchool/AddSchool", "StartDate", "02/01/2026"), "FamilySchool/Create", "Name", "College")
        For Each table In {"tblFamilyEmployment", "tblFamilySchool"}
            Assert.Equal(needStatus & " 0 2026-02-01", Sql("SELECT concat_ws(' ', ""FamilyNeedStatusID"", ""ParentTypeID"", ""StartDate""::date) FROM """ & table & """ WHERE ""FamilyID"" = " & id))
        Next
    End Sub

    ''' <summary>A case note and a reminder changed through the Edit link of their tab and the form it opens; a contact's
    ''' Edit form shows its parent chosen from the family's parents.</summary>
    <Fact>
    Public Sub TabEditLinksOpenFormsThatSaveTheirRow()
        Dim id = AddFamily("Tab" & TestData.UniqueText())
        Dim note = "Note " & TestData.UniqueText()
        Site.Post("/CaseManagement/Family/" & id & "/CaseNotes/Create?parentId=" & id, "FamilyID", id.ToString(), "NotesDate", "01/01/2026", "Notes", note)
        Dim edit = Site.GetPage(Link(Site.GetPage("/CaseManagement/Family/CaseNotes/" & id), "/CaseNotes/Edit"))
        Site.Post(FormAction(edit, "/CaseNotes/Update"), "FamilyID", id.ToString(), "NotesDate", "01/01/2026", "Notes", note & " changed")
        Assert.Contains(note & " changed", Site.GetPage("/CaseManagement/Family/CaseNotes/" & id))

        Dim text = "Reminder " & TestData.UniqueText()
        Dim fields = {"FamilyID", id.ToString(), "DueDate", "05/01/2026", "Description", text, "ComplianceEntry", "false", "SelectTasks", ""}
        Site.Post("/CaseManagement/Family/" & id & "/Reminders/Create", fields.Concat({"SubmitFromAdd", "True"}).ToArray())
        edit = Site.GetPage(Link(Site.GetPage("/CaseManagement/Family/Reminders/" & id), "/Reminders/Edit"))
        fields(5) = text & " changed"
        Assert.Contains("The reminder was successfully updated!", Site.Post(FormAction(edit, "/Reminders/Update"), fields.Concat({"SubmitFromAdd", "False"}).ToArray()))

        Site.Post("/CaseManagement/FamilyContact/Create?parentId=" & id, "FamilyID", id.ToString(), "ParentTypeID", "2", "ContactTypeID", "1", "Detail", "(555) 123-4567")
        Assert.Contains("<option selected=""selected"" value=""2"">", Site.GetPage(Link(Site.GetPage("/CaseManagement/Family/Contact/" & id), "FamilyContact/Edit")))
    End Sub

    ''' <summary>A notice opened from its tab's Show link (no Edit action) is changed through the form that page shows.</summary>
    <Fact>
    Public Sub NoticeIsChangedFromItsTabLink()
        Dim id = AddFamily("Noa" & TestData.UniqueText())
        Dim text = "Notice " & TestData.UniqueText()
        Dim fields = {"FamilyID", id.ToString(), "NOADate", "03/01/2026", "EffectiveDate", "03/15/2026", "AppealDate", "03/20/2026", "NOAText", text, "FamilyNOATypeID", "5"}
        Site.Post("/CaseManagement/FamilyNOA/Create", fields)
        Dim tab = Site.GetPage("/CaseManagement/Family/NOA/" & id)
        Assert.DoesNotContain("FamilyNOA/Edit", tab)
        fields(9) = text & " changed"
        Assert.Contains("The family NOA was successfully saved!", Site.Post(FormAction(Site.GetPage(Link(tab, "FamilyNOA/Show")), "FamilyNOA/Update"), fields))
        Assert.Contains(text & " changed", Site.GetPage("/CaseManagement/Family/NOA/" & id))
    End Sub
End Class

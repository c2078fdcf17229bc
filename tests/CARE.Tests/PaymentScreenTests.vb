Imports System.Data.Entity.Core.EntityClient
Imports System.IO
Imports CAREData
Imports CAREData.ModelValidation

''' <summary>
''' The provider payment screens over HTTP as the administrator, each on its own case: a family in the
''' seeded division, a child aged three, a provider, a program and a schedule from 1 October 2026 paying 50 a day full
''' time (30 part time) with a family co-payment of 5 (3), eight hours a day on weekdays; an RMR of 45 a full-time day;
''' three days of attendance (8, 8 and 3 hours); a fixed payment of 100 a month from September 2026.
''' </summary>
<Collection("Site")>
Public Class PaymentScreenTests
    Private ReadOnly Site As SiteFixture
    Private Const Area As String = "/ProviderPayment/"
    Private Const October As String = "StartDate=10/1/2026&StopDate=10/31/2026"

    Public Sub New(site As SiteFixture)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub ProviderPaymentEntryCalculatesFromAttendanceAndSubmitsToTheQueue()
        Dim c = PaymentCase.Create()
        ' The menu's provider view: its duplicate check reads the provider as ProviderID_filter; the date rules name StartDate_filter.
        Dim page = Site.GetPage(Area & "ProviderPaymentEntry?PPEntryView=1")
        Dim check = Text.RegularExpressions.Regex.Match(page, "CheckDuplicatePayment"">.*?</form>", Text.RegularExpressions.RegexOptions.Singleline).Value
        Assert.Contains("name=""ProviderID_filter""", check)
        Assert.Contains("id=""StartDate_filter""", check)
        ' Calculate (which hands the provider on as an Integer), Submit (which queued the lines at any provider), its duplicate check,
        ' Attendance, the listing and the RMR compare (which take it as an Integer) refuse it empty; so do child absences and the waived fee
        ' their child (and the absence count its dates), and a new line its dates.
        Assert.Matches("(?s)CalculatePayment"">(?:(?!</form>).)*name=""ProviderID"" [^>]*data-required", page)
        Assert.Matches("(?s)SubmitPayment[^>]*>(?:(?!</form>).)*name=""ProviderID_filter"" [^>]*data-required", page)
        Assert.Equal(12, CountOf(page, "data-required=""data-required"""))
        Dim dates = "startDate=10/1/2026&stopDate=10/31/2026"
        Dim attendance = Site.GetPage(Area & $"ProviderPaymentEntry/Attendance?childID={c.Child}&providerID={c.Provider}&{dates}&setDefault=false")
        Assert.Equal(3, CountOf(attendance, "class=""attendance-row"""))
        Dim entry = $"View=1&ChildID={c.Child}&ProviderID={c.Provider}&ProviderID_filter={c.Provider}&{October}"
        Dim calculated = Site.Fetch(Site.Cookies, Area & "ProviderPaymentEntry/CalculatePayment", entry & "&PaymentSource=2")
        Assert.Contains("""result"":true", calculated)
        Assert.Contains("""isValidRights"":1", calculated)
        ' Three days of care (19 hours: full time) at the RMR (45, not the schedule's 50) less the co-payment of 5 a day.
        Dim detail = Site.GetPage(Area & $"ProviderPaymentEntry/ShowDetail?childID={c.Child}&providerID={c.Provider}&{dates}")
        Assert.Contains("<td class=""rate"">45.00</td><td class=""units"">3.0000</td><td class=""total"">120.00</td>", detail)
        Assert.Contains("Family fee 15.00", detail)
        Assert.Contains("""duplicatePymnt"":0", Site.Fetch(Site.Cookies, Area & "ProviderPaymentEntry/CheckDuplicatePayment", entry))

        Dim index = Site.Fetch(Site.Cookies, Area & "ProviderPaymentEntry/SubmitPayment?PPEntryView=1", entry & "&ControlNumber=PE" & c.Child)
        Assert.Contains("Submitted under control number PE" & c.Child, index)
        Assert.Equal(120D, CDec(PaymentCase.Scalar($"SELECT sum(""Total"") FROM ""tblProviderPaymentQueue"" WHERE ""ChildID"" = {c.Child} AND ""ControlNumber"" = 'PE{c.Child}'")))
        Assert.Contains("""duplicatePymnt"":1", Site.Fetch(Site.Cookies, Area & "ProviderPaymentEntry/CheckDuplicatePayment", entry))
        Assert.Contains("""result"":true", Site.Post(Area & "ProviderPaymentEntry/CalculatePayment_Multiple", "DivisionID", "1", "Startdate", "10/1/2026", "Stopdate", "10/31/2026",
                                                     "ChildID", c.Child, "ProviderID", c.Provider, "PaymentSource", "3", "IncludeAttendance", "1"))
        Assert.Contains("""result"":true", Site.Fetch(Site.Cookies, Area & "ProviderPaymentEntry/ClearAttendance", $"ChildID={c.Child}&ProviderID={c.Provider}&{dates}"))
    End Sub

    ''' <summary>Where recorded attendance stands, Pay from is filled with 3, which the page offers, and the payment is calculated from that attendance.</summary>
    <Fact>
    Public Sub ProviderPaymentEntryPaysFromRecordedAttendanceWhereItStands()
        Dim c = PaymentCase.Create()
        Dim entry = $"View=1&ChildID={c.Child}&ProviderID={c.Provider}&{October}"
        Assert.Contains("""source"":3", Site.Fetch(Site.Cookies, Area & "ProviderPaymentEntry/DefaultPaymentSource", entry))
        Assert.Contains("<option value=""3"">", Site.GetPage(Area & "ProviderPaymentEntry?PPEntryView=1"))
        Assert.Contains("""result"":true", Site.Fetch(Site.Cookies, Area & "ProviderPaymentEntry/CalculatePayment", entry & "&PaymentSource=3"))
        Assert.Contains("<td class=""units"">3.0000</td><td class=""total"">120.00</td>", Site.GetPage(Area & $"ProviderPaymentEntry/ShowDetail?childID={c.Child}&providerID={c.Provider}&startDate=10/1/2026&stopDate=10/31/2026"))
    End Sub

    ''' <summary>Calculate tells a user whose restricted rights on the family leave out Edit so, and saves none of the notes typed with it.</summary>
    <Fact>
    Public Sub ProviderPaymentEntryCalculateSavesNoNotesForAUserWhoMayNotEdit()
        Dim c = PaymentCase.Create()
        Dim users As New UtilitiesScreenTests(Site)
        Dim logon = users.NewUser(1, Nothing)
        Dim userID = PaymentCase.Scalar($"SELECT ""UserID"" FROM ""tlkpUser"" WHERE ""Logon"" = '{logon}'").ToString()
        Site.Post("/Utilities/UserRestrictedRights/Create?parentId=" & userID, "UserID", userID, "ObjectTypeID", "0", "ObjectID", c.Family, "Notes", "restricted",
                  "CanView", "true", "CanAdd", "false", "CanEdit", "false", "CanDelete", "false")
        Dim calculated = Site.Fetch(users.SignIn(logon, "Passw0rd1"), Area & "ProviderPaymentEntry/CalculatePayment", $"View=1&ChildID={c.Child}&ProviderID={c.Provider}&{October}&PaymentSource=2&Notes=typed")
        Assert.Contains("""isValidRights"":0", calculated)
        Assert.Equal(0L, CLng(PaymentCase.Scalar($"SELECT count(*) FROM ""tblTimeSheetResult"" WHERE ""ChildID"" = {c.Child} AND ""Notes"" = 'typed'")))
    End Sub

    ''' <summary>The entry page's Clear form posts, empties the user's calculated lines and returns to the page's view.</summary>
    <Fact>
    Public Sub ProviderPaymentEntryClearEmptiesTheCalculatedLines()
        Dim c = PaymentCase.Create()
        Site.GetPage(Area & $"ProviderPaymentEntry/Attendance?childID={c.Child}&providerID={c.Provider}&startDate=10/1/2026&stopDate=10/31/2026&setDefault=false")
        Assert.Contains("""result"":true", Site.Fetch(Site.Cookies, Area & "ProviderPaymentEntry/CalculatePayment", $"View=1&ChildID={c.Child}&ProviderID={c.Provider}&{October}&PaymentSource=2"))
        Assert.NotEqual(0L, CLng(PaymentCase.Scalar($"SELECT count(*) FROM ""tblTimeSheetResult"" WHERE ""ChildID"" = {c.Child}")))
        Assert.Contains("<h2>Provider Payment Entry</h2>", PageCalls.CallForm(Site, Site.GetPage(Area & "ProviderPaymentEntry?PPEntryView=1"), "/Clear"))
        Assert.Equal(0L, CLng(PaymentCase.Scalar($"SELECT count(*) FROM ""tblTimeSheetResult"" WHERE ""ChildID"" = {c.Child}")))
    End Sub

    ''' <summary>The waived/delinquent fee form takes the payment type coded WF and its post saves the fee.</summary>
    <Fact>
    Public Sub WaivedDelinquentFeeIsSavedUnderThePaymentTypeWF()
        Dim c = PaymentCase.Create()
        Dim form = Site.GetPage(Area & $"ProviderPaymentEntry/WaivedDelinquentFee?childID={c.Child}&providerID={c.Provider}&startDate=10/1/2026&stopDate=10/31/2026")
        Dim wf = PaymentCase.Scalar("SELECT ""PaymentTypeID"" FROM ""tlkpPaymentType"" WHERE ""PaymentTypeCode"" = 'WF'").ToString()
        Assert.Contains("name=""PaymentTypeID"" value=""" & wf & """", form)
        Dim fields = Text.RegularExpressions.Regex.Matches(form, "<input type=""hidden"" name=""(\w+)"" value=""([^""]*)""").Cast(Of Text.RegularExpressions.Match)().
            SelectMany(Function(m) {m.Groups(1).Value, Net.WebUtility.HtmlDecode(m.Groups(2).Value)}).ToArray()
        Site.Post(Area & "ProviderPaymentEntry/CreateWaivedDelinquentFee", fields)
        Assert.Equal(1L, CLng(PaymentCase.Scalar($"SELECT count(*) FROM ""tblProviderPaymentWaivedDelinquentFee"" WHERE ""ChildID"" = {c.Child} AND ""ProviderID"" = {c.Provider}")))
    End Sub

    ''' <summary>The child absences page, opened from the entry page, posts for the child's absence days in the period.</summary>
    <Fact>
    Public Sub ProviderPaymentEntryChildAbsencesCountsTheAbsenceDays()
        Dim c = PaymentCase.Create()
        PaymentCase.Scalar($"INSERT INTO ""tblChildAbsence"" (""ChildID"", ""AbsenceStartDate"", ""AbsenceStopDate"") VALUES ({c.Child}, '2026-10-05', '2026-10-07')")
        Dim absences = PageCalls.CallForm(Site, Site.GetPage(Area & "ProviderPaymentEntry?PPEntryView=0"), "/ChildAbsences", "ChildID", c.Child, "StartDate", "10/1/2026", "StopDate", "10/31/2026")
        Assert.Contains("""count"":3", PageCalls.CallForm(Site, absences, "GetChildAbsenceCount"))
    End Sub

    ''' <summary>A new payment line opens in place (a fragment) with its rules, and its save is checked against the RMR.</summary>
    <Fact>
    Public Sub ProviderPaymentEntryOpensANewLineInPlaceWithItsRulesAndTheRMRCheck()
        Dim c = PaymentCase.Create()
        Dim newLine = Attribute(Site.GetPage(Area & "ProviderPaymentEntry?PPEntryView=0"), "<form data-call method=""get"" action=""([^""]*NewDetail)""")
        Dim line = Site.GetPage(newLine & $"?View=0&ChildID={c.Child}&ProviderID={c.Provider}&{October}")
        Assert.DoesNotContain("<html", line)
        Assert.Contains("""Kind"":""ValidateCurrency"",""Field"":""Rate""", Attribute(line, "data-rules=""([^""]*)"""))
        ' The dates are asked of the chosen schedule only: an empty choice leaves them as typed.
        For Each field In {"StartDate", "StopDate"}
            Assert.Matches($"name=""{field}""[^>]*data-fill=""[^""]*PopulateStartAndStopDate""[^>]*data-when=""ScheduleID""", line)
        Next
        ' A full-time day at 75 is over the RMR of 45 (or, where another row's age bracket comes first, no RMR is found): the check refuses
        ' it with the controller's message.
        Dim rmr = Attribute(Attribute(line, "data-checks=""([^""]*)"""), """url"":""([^""]*ValidateRMR)""")
        ' The check reads the multipliers in force, which the agency sets up: one that applies to no provider type.
        PaymentCase.Scalar($"INSERT INTO ""tlkpRMRMultiplier"" (""RMRDescriptionID"", ""EffectiveDate"", ""Multiplier"", ""RMRMultiplierCode"", ""AppliesToExempt"", ""AppliesToNonExempt"")
            SELECT ""RMRDescriptionID"", '2026-01-01', 1, 'T', false, false FROM ""tlkpRMRDescription"" WHERE ""RMRDescription"" = 'T{c.Tag}'")
        Dim ids = PaymentCase.Scalar($"SELECT concat_ws(',', t.""PaymentTypeID"", r.""RateTypeID"", c.""CareTimeID"") FROM ""tlkpPaymentType"" t, ""tlkpRateType"" r, ""tlkpCareTime"" c
            WHERE t.""PaymentType"" = 'T{c.Tag}' AND r.""RateType"" = 'Daily' AND c.""CareTime"" = 'Full time'").ToString().Split(","c)
        Dim answer = Site.Post(rmr, "ChildID", c.Child, "ProviderID", c.Provider, "StartDate", "10/1/2026", "StopDate", "10/31/2026", "ProgramID", c.Program, "ScheduleID", c.Schedule,
                               "PaymentTypeID", ids(0), "RateTypeID", ids(1), "CareTimeID", ids(2), "Rate", "75", "EveningWeekendPercent", "0")
        Assert.Contains("""RMRValid"":""False""", answer)
        Assert.Contains("""RMRMsg"":""The ", answer)
    End Sub

    ''' <summary>Where no RMR multiplier is in force for the period (none set up before it), a new line's RMR check takes the
    ''' multiplier as 1 and passes a rate within the RMR, and the line is saved.</summary>
    <Fact>
    Public Sub ProviderPaymentEntrySavesANewLineWhereNoRMRMultiplierIsInForce()
        Dim c = PaymentCase.Create()
        ' A market rate of 45 a full-time day from 2025, before the multipliers (the tests' start in 2026), for each bracket of the child's age.
        PaymentCase.Scalar($"INSERT INTO ""tlkpRegionalMarketRate"" (""RMRDescriptionID"", ""EffectiveDate"", ""ProviderTypeID"", ""AgeBracketID"", ""CareTimeID"", ""RateTypeID"", ""Rate"")
            SELECT d.""RMRDescriptionID"", '2025-01-01', t.""ProviderTypeID"", b.""AgeBracketId"", c.""CareTimeID"", r.""RateTypeID"", 45
            FROM ""tlkpRMRDescription"" d, ""tlkpProviderType"" t, ""tlkpAgeBracket"" b, ""tlkpCareTime"" c, ""tlkpRateType"" r
            WHERE d.""RMRDescription"" = 'T{c.Tag}' AND t.""ProviderType"" = 'T{c.Tag}' AND b.""MinAge"" < 3 AND b.""MaxAge"" > 2 AND c.""CareTime"" = 'Full time' AND r.""RateType"" = 'Daily'")
        Dim newLine = Attribute(Site.GetPage(Area & "ProviderPaymentEntry?PPEntryView=0"), "<form data-call method=""get"" action=""([^""]*NewDetail)""")
        Dim line = Site.GetPage(newLine & $"?View=0&ChildID={c.Child}&ProviderID={c.Provider}&StartDate=10/1/2025&StopDate=10/31/2025")
        Dim ids = PaymentCase.Scalar($"SELECT concat_ws(',', t.""PaymentTypeID"", r.""RateTypeID"", c.""CareTimeID"") FROM ""tlkpPaymentType"" t, ""tlkpRateType"" r, ""tlkpCareTime"" c
            WHERE t.""PaymentType"" = 'T{c.Tag}' AND r.""RateType"" = 'Daily' AND c.""CareTime"" = 'Full time'").ToString().Split(","c)
        Dim entry = {"ProgramID", c.Program, "PaymentTypeID", ids(0), "RateTypeID", ids(1), "CareTimeID", ids(2), "Rate", "40", "Units", "3"}
        Dim rmr = Attribute(Attribute(line, "data-checks=""([^""]*)"""), """url"":""([^""]*ValidateRMR)""")
        Assert.Contains("""RMRValid"":""True""", Site.Post(rmr, {"ChildID", c.Child, "ProviderID", c.Provider, "StartDate", "10/1/2025", "StopDate", "10/31/2025", "EveningWeekendPercent", "0"}.Concat(entry).ToArray()))
        Assert.DoesNotContain("""result"":0", PageCalls.CallForm(Site, line, "/CreateDetail", entry))
        Assert.Equal(120D, CDec(PaymentCase.Scalar($"SELECT sum(""Total"") FROM ""tblTimeSheetResult"" WHERE ""ChildID"" = {c.Child}")))
    End Sub

    <Fact>
    Public Sub FixedPaymentEntryCalculatesAndSubmitsAMonthlyPayment()
        Dim c = PaymentCase.Create()
        Assert.Contains("Fixed Payment Entry", Site.GetPage(Area & "FixedPaymentEntry"))
        Dim entry = $"ProviderID={c.Provider}&ChildID={c.Child}&StartDate=10/1/2026&StopDate=11/30/2026"
        Assert.Contains("""result"":true", Site.Post(Area & "FixedPaymentEntry/CalculatePayment", "ProviderID", c.Provider, "ChildID", c.Child, "StartDate", "10/1/2026", "StopDate", "11/30/2026"))
        Assert.Contains("<td class=""total"">200.00</td>", Site.GetPage(Area & "FixedPaymentEntry/ShowDetail?" & entry))
        Assert.Contains("""duplicatePymnt"":0", Site.Fetch(Site.Cookies, Area & "FixedPaymentEntry/CheckDuplicatePayment", entry))

        Assert.Contains("Submitted under control number FX" & c.Child, Site.Fetch(Site.Cookies, Area & "FixedPaymentEntry/SubmitPayments", entry & "&ControlNumber=FX" & c.Child))
        Assert.Equal(200D, CDec(PaymentCase.Scalar($"SELECT ""Total"" FROM ""tblProviderPaymentQueue"" WHERE ""ChildID"" = {c.Child} AND ""ScheduleID"" IS NULL")))
        Assert.Contains("""duplicatePymnt"":1", Site.Fetch(Site.Cookies, Area & "FixedPaymentEntry/CheckDuplicatePayment", entry))
    End Sub

    ''' <summary>The date inputs carry the ids that the date rules name, and the child's division is checked before a calculation.</summary>
    <Fact>
    Public Sub FixedPaymentEntryDatesMeetTheirRulesAndTheDivisionIsChecked()
        Dim c = PaymentCase.Create()
        Dim page = Site.GetPage(Area & "FixedPaymentEntry")
        Assert.Contains("""Kind"":""ValidateDate"",""Field"":""StartDate_filter""", page)
        Assert.Contains("name=""StartDate"" id=""StartDate_filter""", page)
        ' The duplicate check and the submission convert the dates: their forms refuse them empty (their rules' messages); the check runs with them.
        Assert.Matches("(?s)CheckDuplicatePayment"">(?:(?!</form>).)*id=""StartDate_filter"" [^>]*data-required(?:(?!</form>).)*id=""StopDate_filter"" [^>]*data-required", page)
        Assert.Equal(4, CountOf(page, "data-required=""data-required"""))
        Assert.Contains("""duplicatePymnt"":0", PageCalls.CallForm(Site, page, "CheckDuplicatePayment", "ProviderID", c.Provider, "ChildID", c.Child))
        Dim division = Attribute(Attribute(page, "CalculatePayment"" data-checks=""([^""]*)"""), """url"":""([^""]*)""")
        Assert.Contains("""isValid"":true", Site.GetPage(division & "?childID=" & c.Child))
        Assert.Contains("Provider T" & c.Tag, Site.GetPage(Attribute(page, "data-fill=""([^""]*PopulateProviderName)""") & "?providerID=" & c.Provider))
    End Sub

    <Fact>
    Public Sub QueueIsLockedOneItemHeldAndTheRestPostedToAVoucher()
        Dim c = PaymentCase.Create()
        c.Queue()
        ' The page offers Lock while the queue is unlocked, and then Unlock only.
        PageCalls.CallForm(Site, Site.GetPage(Area & "ProviderPaymentQueue"), "AddPPQLock")
        Try
            Dim queue = Site.GetPage(Area & "ProviderPaymentQueue")
            Assert.Contains("The queue is locked by", queue)
            Assert.Contains("DeletePPQLock", queue)
            Assert.DoesNotContain("AddPPQLock", queue)
            ' Review lists the queue within the screen (its script calls ShowDetail), not on a page of its own.
            Assert.Contains("<form data-call method=""get"" action=""/ProviderPayment/ProviderPaymentQueue/ShowDetail"">", queue)
            Dim criteria = $"divisionID=0&childID={c.Child}&payFamily=2&onHold=2&fixedPayments=2&methodOfPayment=0&sortBy=0"
            Dim detail = Site.GetPage(Area & "ProviderPaymentQueue/ShowDetail?" & criteria)
            Assert.Equal(2, CountOf(detail, "class=""queue-row"""))
            Assert.Contains("<span id=""Total"">1,080.00</span>", detail)

            ' Hold the fixed payment; the queue shows it held, and posting takes the rest.
            Assert.Contains("""result"":true", Site.Post(Area & "ProviderPaymentQueue/Hold", "providerID", c.Provider, "childID", c.Child, "programID", c.Program,
                      "startDate", "10/1/2026", "stopDate", "11/30/2026", "userID", "1"))
            Assert.Contains("<span id=""TotalOnHold"">200.00</span>", Site.GetPage(Area & "ProviderPaymentQueue/ShowDetail?" & criteria))
            Assert.Contains("""success"":true", Site.Post(Area & "ProviderPaymentQueue/Post", "divisionID", "0", "childID", c.Child, "payFamily", "2", "onHold", "2", "fixedPayments", "2",
                      "methodOfPayment", "0", "voucherDate", "12/1/2026"))
            Assert.Equal(880D, CDec(PaymentCase.Scalar($"SELECT sum(""Total"") FROM ""tblAPLedger"" WHERE ""ChildID"" = {c.Child} AND ""LedgerDate"" = '2026-12-01'")))
            Assert.Equal(1L, CLng(PaymentCase.Scalar($"SELECT count(DISTINCT ""VoucherID"") FROM ""tblAPLedger"" WHERE ""ChildID"" = {c.Child}")))
            Assert.Equal(True, CBool(PaymentCase.Scalar($"SELECT bool_and(""OnHold"") FROM ""tblProviderPaymentQueue"" WHERE ""ChildID"" = {c.Child}")))
            ' The held payment is deleted from its row.
            Dim items = Text.RegularExpressions.Regex.Match(Site.GetPage(Area & "ProviderPaymentQueue/ShowDetail?" & criteria), "name=""Items"" value=""([^""]*)""").Groups(1).Value
            Assert.Contains("""result"":true", Site.Post(Area & "ProviderPaymentQueue/DeleteBulk", "Items", items))
            Assert.Equal(0L, CLng(PaymentCase.Scalar($"SELECT count(*) FROM ""tblProviderPaymentQueue"" WHERE ""ChildID"" = {c.Child}")))
        Finally
            Site.Post(Area & "ProviderPaymentQueue/DeletePPQLock")
        End Try
    End Sub

    ''' <summary>The queue filtered by a program group that none of the child's payments are in lists none of them, and its Post posts none, its HoldAll holds none.</summary>
    <Fact>
    Public Sub QueuePostedUnderAProgramGroupPostsOnlyWhatTheListShows()
        Dim c = PaymentCase.Create()
        c.Queue()
        Dim group = PaymentCase.Scalar($"INSERT INTO ""tlkpProgramGroup"" (""ProgramGroup"", ""TSEPreventPresentMonth"", ""TSEPreventFutureMonth"", ""TSEPreventPriorFiscalStart"") VALUES ('G{c.Tag}', false, false, false) RETURNING ""ProgramGroupID""").ToString()
        Assert.Equal(0, CountOf(Site.GetPage(Area & $"ProviderPaymentQueue/ShowDetail?divisionID=0&childID={c.Child}&programGroupID={group}&payFamily=2&onHold=2&fixedPayments=2&methodOfPayment=0&sortBy=0"), "class=""queue-row"""))
        Assert.Contains("""success"":true", PageCalls.CallForm(Site, Site.GetPage(Area & "ProviderPaymentQueue"), "ProviderPaymentQueue/Post", "childID", c.Child, "programGroupID", group))
        Assert.Equal(0L, CLng(PaymentCase.Scalar($"SELECT count(*) FROM ""tblAPLedger"" WHERE ""ChildID"" = {c.Child}")))
        Assert.Contains("""success"":true", PageCalls.CallForm(Site, Site.GetPage(Area & "ProviderPaymentQueue"), "HoldAll", "childID", c.Child, "programGroupID", group))
        Assert.Equal(0L, CLng(PaymentCase.Scalar($"SELECT count(*) FROM ""tblProviderPaymentQueue"" WHERE ""ChildID"" = {c.Child} AND ""OnHold""")))
    End Sub

    ''' <summary>The queue's items held by their queue IDs; held and released as filtered (HoldAll), a line deleted from the
    ''' list (DeleteDetail), the pre-voucher print format told, and the specialists listed for the criteria.</summary>
    <Fact>
    Public Sub QueueHoldsTheSelectedItems()
        Dim c = PaymentCase.Create()
        c.Queue()
        Dim criteria = $"divisionID=0&childID={c.Child}&payFamily=2&onHold=2&fixedPayments=2&methodOfPayment=0&sortBy=0"
        Dim items = Attribute(Site.GetPage(Area & "ProviderPaymentQueue/ShowDetail?" & criteria), "name=""Items"" value=""([^""]*)""")
        Dim hold = Attribute(Site.GetPage(Area & "ProviderPaymentQueue"), "<form data-call method=""post"" action=""([^""]*HoldSelected)""")
        Assert.Contains("""result"":true", Site.Post(hold, "SelectedItems", items, "hold", "true"))
        Assert.DoesNotContain("<span id=""TotalOnHold"">0.00</span>", Site.GetPage(Area & "ProviderPaymentQueue/ShowDetail?" & criteria))
        Dim queue = Site.GetPage(Area & "ProviderPaymentQueue")
        ' Each action of the criteria (Show, HoldAll, the duplicate check, Post, PrintAction) takes the division as an Integer: refused empty.
        Assert.Equal(5, CountOf(queue, "name=""divisionID"" value=""0"" data-required=""data-required"""))
        Assert.Contains("""success""", PageCalls.CallForm(Site, queue, "HoldAll", "childID", c.Child, "hold", "false"))
        Assert.Equal(0L, CLng(PaymentCase.Scalar($"SELECT count(*) FROM ""tblProviderPaymentQueue"" WHERE ""ChildID"" = {c.Child} AND ""OnHold""")))
        Assert.Contains("""action"":""Form""", PageCalls.CallForm(Site, queue, "PrintAction"))
        Dim specialist = "Spec" & c.Tag
        PaymentCase.Scalar($"INSERT INTO ""tlkpSpecialist"" (""FirstName"", ""LastName"", ""Active"") VALUES ('Sam', '{specialist}', true)")
        Assert.Contains($"{specialist},Sam", PageCalls.CallFill(Site, queue, "ProviderPaymentQueue/Specailist", "IncludeInactive", "false"))
        Dim before = CLng(PaymentCase.Scalar($"SELECT count(*) FROM ""tblProviderPaymentQueue"" WHERE ""ChildID"" = {c.Child}"))
        Assert.Contains("""result"":true", PageCalls.CallButton(Site, Site.GetPage(Area & "ProviderPaymentQueue/ShowDetail?" & criteria), "/Hold", "DeleteDetail"))
        Assert.Equal(before - 1, CLng(PaymentCase.Scalar($"SELECT count(*) FROM ""tblProviderPaymentQueue"" WHERE ""ChildID"" = {c.Child}")))
        ' More than a page (21 months of the fixed payment): the list's Next page form opens page 2, whose rows' actions work.
        PaymentCase.Scalar($"DO $$DECLARE m timestamp; BEGIN FOR m IN SELECT generate_series(timestamp '2026-12-01', '2028-08-01', interval '1 month') LOOP
            PERFORM ""spCalc_FixedPayments""(""criUserID"" => 1, ""criProviderID"" => {c.Provider}, ""criChildID"" => {c.Child}, ""criStartDate"" => m, ""criStopDate"" => m + interval '1 month - 1 day');
            PERFORM ""spSubmit_FixedPayments""(""criControlNumber"" => 'N{c.Child}', ""criProviderID"" => {c.Provider}, ""criChildID"" => {c.Child}, ""criUserID"" => 1); END LOOP; END$$")
        Dim page2 = PageCalls.CallForm(Site, Site.GetPage(Area & "ProviderPaymentQueue/ShowDetail?" & criteria), "ShowDetailPage")
        Assert.Contains("; page 2 of 2.", page2)
        before = CLng(PaymentCase.Scalar($"SELECT count(*) FROM ""tblProviderPaymentQueue"" WHERE ""ChildID"" = {c.Child}"))
        Assert.Contains("""result"":true", PageCalls.CallForm(Site, page2, "DeleteBulk"))
        Assert.Equal(before - 1, CLng(PaymentCase.Scalar($"SELECT count(*) FROM ""tblProviderPaymentQueue"" WHERE ""ChildID"" = {c.Child}")))
    End Sub

    <Fact>
    Public Sub HistoryFindsTheVoucherExportsItToTheFileAndVoidsIt()
        Dim c = PaymentCase.Create()
        c.Queue()
        c.Post()
        Dim exportFile = Path.Combine(Site.Root, ".run", "export", "Voucher" & c.Child & ".txt")
        Directory.CreateDirectory(Path.GetDirectoryName(exportFile))
        PaymentCase.Scalar("DELETE FROM ""tlkpOption"" WHERE ""OptionName"" IN ('VoucherExportFormat', 'ExportFileSummaryReport', 'VoucherExportToFile', 'DefaultExportFile');
            INSERT INTO ""tlkpOption"" (""OptionName"", ""OptionValue"") VALUES ('VoucherExportFormat', '3'), ('ExportFileSummaryReport', 'False'),
            ('VoucherExportToFile', 'True'), ('DefaultExportFile', '" & exportFile & "')")

        Dim criteria = $"DivisionID=0&ChildID={c.Child}&ProgramID=0&ProviderCategory=0&MethodOfPayment=0&Void=0&Exported=0&ExportedForDirectDeposit=0&Payee=2&FixedPayments=2&DisplayPreviouslyPrintedChecks=0&DataSource=1&VoucherDateFrom=12/1/2026&VoucherDateTo=12/31/2026"
        Dim summary = Site.GetPage(Area & "ProviderPaymentHistory/ShowSummary?" & criteria)
        Assert.Equal(2, CountOf(summary, "class=""voucher-row"""))
        Assert.Contains("<span id=""GrandTotal"">1,080.00</span>", summary)

        Dim form = Site.GetPage(Area & "ProviderPaymentHistory/ShowExportForm?" & criteria)
        Dim fields = FormFields(form)
        Assert.Contains("""duplicate"":false", Site.Fetch(Site.Cookies, Area & "ProviderPaymentHistory/CheckDuplicateExport", fields))
        Assert.Contains("File exported successfully.", Site.Fetch(Site.Cookies, Area & "ProviderPaymentHistory/Export", fields))
        Dim exported = File.ReadAllText(exportFile)
        Assert.Contains("PROVIDER T" & c.Tag.ToUpper() & "1080.0000", exported)
        Assert.Contains("""duplicate"":true", Site.Fetch(Site.Cookies, Area & "ProviderPaymentHistory/CheckDuplicateExport", fields))

        Site.Post(Area & "ProviderPaymentHistory/Void", "batchID", c.Batch, "voucherID", c.Voucher, "setVoid", "True", "dataSource", "1")
        Assert.Equal(2, CountOf(Site.GetPage(Area & "ProviderPaymentHistory/ShowSummary?" & criteria.Replace("Void=0", "Void=1")), "class=""voucher-row"""))
    End Sub

    ''' <summary>The search opens in place (a fragment), and the batch list is filled from the batch numbers.</summary>
    <Fact>
    Public Sub HistorySearchOpensInPlaceAndListsTheBatches()
        Dim c = PaymentCase.Create()
        c.Queue()
        c.Post()
        Dim page = Site.GetPage(Area & "ProviderPaymentHistory")
        Dim summary = Site.GetPage(Attribute(page, "<form data-call method=""get"" action=""([^""]*ShowSummary)""") & $"?DivisionID=0&ChildID={c.Child}&ProgramID=0&ProviderCategory=0&MethodOfPayment=0&Void=0&Exported=0&ExportedForDirectDeposit=0&Payee=2&FixedPayments=2&DisplayPreviouslyPrintedChecks=0&DataSource=1&VoucherDateFrom=12/1/2026&VoucherDateTo=12/31/2026")
        Assert.DoesNotContain("<html", summary)
        Assert.Equal(2, CountOf(summary, "class=""voucher-row"""))
        ' The search and the export take the division as an Integer, the export the program too: refused empty there (the garnishments' post takes them as they come).
        Assert.Matches("(?s)ShowSummary"">(?:(?!</form>).)*name=""DivisionID"" value=""0"" data-required", page)
        Assert.Matches("(?s)ShowExportForm""[^>]*>(?:(?!</form>).)*name=""DivisionID"" value=""0"" data-required(?:(?!</form>).)*name=""ProgramID"" value=""0"" data-required", page)
        Assert.Equal(3, CountOf(page, "data-required=""data-required"""))
        Assert.Contains($"""{c.Batch}"":""{c.Batch}""", Site.GetPage(Attribute(page, "data-fill=""([^""]*BatchNumberList)""") & "?dataSource=1"))
    End Sub

    ''' <summary>The funding source transfer lists the payments that the history's criteria find, and its form
    ''' (TransferFundingSource, with those criteria) moves them from their program to another.</summary>
    <Fact>
    Public Sub FundingSourceTransferMovesTheListedPaymentsToAnotherProgram()
        Dim c = PaymentCase.Create()
        c.Queue()
        c.Post()
        Dim other = PaymentCase.Scalar($"INSERT INTO ""tblProgram"" (""ProgramName"", ""Inactive"", ""RMRDescriptionID"", ""UseProviderRMR"") VALUES ('U{c.Tag}', false, 0, false) RETURNING ""ProgramID""")
        Dim criteria = $"DivisionID=0&ChildID={c.Child}&ProgramID={c.Program}&ProviderCategory=0&MethodOfPayment=0&Void=0&Exported=0&ExportedForDirectDeposit=0&Payee=2&FixedPayments=2&DisplayPreviouslyPrintedChecks=0&DataSource=1&VoucherDateFrom=12/1/2026&VoucherDateTo=12/31/2026"
        Dim page = Site.Fetch(Site.Cookies, Area & "ProviderPaymentHistory/FundingSourceTransfer", criteria)
        Assert.Contains($"<td>T{c.Tag}</td>", page)
        Dim form = Text.RegularExpressions.Regex.Match(page, "<form data-call method=""post"" action=""/ProviderPayment/ProviderPaymentHistory/TransferFundingSource"">.*?</form>", Text.RegularExpressions.RegexOptions.Singleline).Value
        Assert.Contains("<input type=""text"" id=""VoucherDateFrom"" name=""VoucherDateFrom"" value=""12/1/2026"" />", form)
        Dim fields = FormFields(form)
        Assert.Contains($"TransferProgramID={c.Program}&", fields)
        Assert.Contains("""total"":1080", PageCalls.CallButton(Site, page, "TransferFundingSource", "FundingSourceListing"))
        Assert.Contains("""result"":true", Site.Fetch(Site.Cookies, Area & "ProviderPaymentHistory/TransferFundingSource", fields.Replace("TransferProgramIDTo=0", "TransferProgramIDTo=" & other.ToString())))
        Assert.Equal(0L, PaymentCase.Scalar($"SELECT count(*) FROM ""tblAPLedger"" WHERE ""ChildID"" = {c.Child} AND ""ProgramID"" <> {other}"))
    End Sub

    <Fact>
    Public Sub CheckRegisterOpensTheDirectDepositExportOnlyWhereTheOptionEnablesIt()
        Dim page = Site.GetPage(Area & "CheckRegister")
        ' The list's Show: ShowList takes the bank account as an Integer, so it is refused empty.
        Assert.Contains("name=""bankAccountID"" value=""0"" data-required=""data-required""", page)
        Dim check = Text.RegularExpressions.Regex.Match(page, "data-checks='\[\{""url"":""([^""]*)"",""get"":true,""flag"":""enabled"",""ok"":true").Groups(1).Value
        Try
            For Each enabled In {"False", "True"}
                PaymentCase.Scalar($"UPDATE ""tlkpOption"" SET ""OptionValue"" = '{enabled}' WHERE ""OptionName"" = 'EnableDirectDepositExport'")
                Assert.Contains($"""enabled"":{enabled.ToLower()}", Site.GetPage(check))
            Next
        Finally
            PaymentCase.Scalar("UPDATE ""tlkpOption"" SET ""OptionValue"" = 'False' WHERE ""OptionName"" = 'EnableDirectDepositExport'")
        End Try
        Assert.Contains("""action"":""Form""", Site.GetPage(Text.RegularExpressions.Regex.Match(page, "action=""([^""]*/PrintAction)""").Groups(1).Value))
    End Sub

    <Fact>
    Public Sub CheckRegisterListsAPrintedCheckReconcilesAndVoidsIt()
        Dim c = PaymentCase.Create()
        c.Queue()
        c.Post()
        Dim number = 5000 + CInt(c.Child) Mod 100000
        Dim bank = PaymentCase.Scalar($"INSERT INTO ""tlkpBankAccount"" (""BankAccountCode"", ""Description"", ""BankAccountNumber"", ""NextCheckNumber"") VALUES ('B{c.Tag}', 'Test', '1', {number}) RETURNING ""BankAccountID""")

        ' Print the voucher's check from the bank account's next number (the print form posts to the voucher report).
        Dim printPage = Site.GetPage(Area & "CheckRegister/PrintCheck")
        Assert.Contains("Print checks", printPage)
        Assert.Contains($"""nextNumber"":{number}", PageCalls.CallFill(Site, printPage, "NextCheckNumber", "CheckBankAccountID", bank.ToString()))
        Dim pdf = Text.Encoding.GetEncoding("iso-8859-1").GetString(Site.FetchBytes(Site.Cookies, "/Reports/VoucherReport/PrintCheckReport",
            SiteFixture.Form("DivisionID", "0", "ChildID", c.Child, "DataSource", "1", "CheckBankAccountID", bank.ToString(), "CheckDate", "12/2/2026", "CheckRun", "False", "Address", "1")))
        Assert.StartsWith("%PDF-", pdf)
        Assert.Contains($"({number}) Tj", pdf)
        Dim check = PaymentCase.Scalar($"SELECT ""CheckID"" FROM ""tblCheck"" WHERE ""BankAccountID"" = {bank} AND ""CheckNumber"" = {number}")

        Assert.Contains("Check Register", Site.GetPage(Area & "CheckRegister"))
        ' The checks are listed on the Check Register page, whose script calls their Void and Reconcile (they answer JSON).
        Dim list = $"CheckRegister?bankAccountID={bank}&checkDateFrom=12/1/2026&checkDateTo=12/31/2026&void=0&cleared=0&dataSource=1"
        Dim page = Site.GetPage(Area & list)
        Assert.Contains($"<td>{number}</td><td>Provider T{c.Tag}</td>", page)
        Assert.Contains("src=""/Scripts/care.js""", page)
        Assert.Contains("<form data-call method=""post"" action=""/ProviderPayment/CheckRegister/Void"">", page)
        Assert.Contains("<span id=""NonReconciledTotal"">1,080.00</span>", page)
        Assert.Contains($"""nextNumber"":{number + 1}", Site.GetPage(Area & $"CheckRegister/NextCheckNumber?bankAccountID={bank}"))

        Site.Post(Area & "CheckRegister/Reconcile", "CheckID", check.ToString(), "IsReconcile", "True", "dataSource", "1")
        Assert.Contains("<span id=""ReconciledTotal"">1,080.00</span>", Site.GetPage(Area & list))
        Dim detail = Site.GetPage(Area & $"CheckRegister/Detail?CheckID={check}&dataSource=1&BankCode=B&CheckNumber={number}&PayeeName=P&CheckDate=12/2/2026&PrintDate=12/2/2026")
        Assert.Contains("<span id=""CheckTotal"">1,080.00</span>", detail)
        Assert.Contains($"<td>{c.Batch}</td><td>{c.Voucher}</td>", detail)

        Site.Post(Area & "CheckRegister/Void", "CheckID", check.ToString(), "dataSource", "1")
        Assert.Contains("<td>Yes</td><td>Yes</td><td>1,080.00</td>", Site.GetPage(Area & list))

        ' The history's check printing is refused a starting number already used in the account (the option on).
        PaymentCase.Scalar("UPDATE ""tlkpOption"" SET ""OptionValue"" = '1' WHERE ""OptionName"" = 'PreventCheckNumberReuse'")
        Try
            Dim print = Site.GetPage(Area & "ProviderPaymentHistory/PrintCheck")
            Assert.Contains("""duplicate"":""True""", PageCalls.CallCheck(Site, print, "PrintCheckReport", "CheckPreventCheckNumberReuse", "CheckBankAccountID", bank.ToString(), "StartingCheckNumber", number.ToString()))
            Assert.Contains("""duplicate"":""False""", PageCalls.CallCheck(Site, print, "PrintCheckReport", "CheckPreventCheckNumberReuse", "CheckBankAccountID", bank.ToString(), "StartingCheckNumber", (number + 1).ToString()))
        Finally
            PaymentCase.Scalar("UPDATE ""tlkpOption"" SET ""OptionValue"" = '0' WHERE ""OptionName"" = 'PreventCheckNumberReuse'")
        End Try

        ' The check is deleted from the register's list.
        Assert.Contains("""result"":true", PageCalls.CallForm(Site, Site.GetPage(Area & list), "CheckRegister/DeleteDetail"))
        Assert.DoesNotContain($"<td>{number}</td>", Site.GetPage(Area & list))
    End Sub

    ''' <summary>With DirectDepositExportFormat 2 the direct deposit export is the ACH file: 94-character records in
    ''' blocks of ten, the provider's account credited with the voucher (1,080.00), and the batch's and file's totals.</summary>
    <Fact>
    Public Sub DirectDepositExportInTheACHLayoutCreditsTheProvidersAccount()
        Dim c = PaymentCase.Create()
        c.Queue()
        c.Post()
        PaymentCase.Scalar($"UPDATE ""tblProvider"" SET ""DirectDeposit"" = true, ""BankTransitNumber"" = '121000358', ""BankAccountNumber"" = 'A{c.Child}' WHERE ""ProviderID"" = {c.Provider}")
        Dim bank = PaymentCase.Scalar($"INSERT INTO ""tlkpBankAccount"" (""BankAccountCode"", ""Description"", ""TransitNumber"", ""BankAccountNumber"", ""BankName"", ""NextCheckNumber"")
            VALUES ('D{c.Tag}', 'Deposits', '011000015', '9', 'First Bank', 700) RETURNING ""BankAccountID""")
        Dim format = PaymentCase.Scalar("SELECT ""OptionValue"" FROM ""tlkpOption"" WHERE ""OptionName"" = 'DirectDepositExportFormat'")
        PaymentCase.Scalar("UPDATE ""tlkpOption"" SET ""OptionValue"" = '2' WHERE ""OptionName"" = 'DirectDepositExportFormat'")
        Try
            Dim lines = Site.Post(Area & "ProviderPaymentHistory/DirectDepositExport", "DivisionID", "0", "ChildID", c.Child, "DataSource", "1",
                                  "CheckBankAccountID", bank.ToString(), "StartingCheckNumber", "", "CheckDate", "12/2/2026").TrimEnd().Split({vbCrLf, vbLf}, StringSplitOptions.None)
            Assert.Equal(10, lines.Length)
            Assert.All(lines, Sub(line) Assert.Equal(94, line.Length))
            Assert.StartsWith("101 011000015", lines(0))
            Assert.StartsWith("5220", lines(1))
            Assert.Equal("622121000358" & $"A{c.Child}".PadRight(17) & "0000108000" & c.Provider.PadRight(15) & $"PROVIDER T{c.Tag.ToUpper()}".PadRight(22) & "  001100001" & "0000001", lines(2))
            Assert.StartsWith("82200000010012100035000000000000000000108000", lines(3))
            Assert.StartsWith("9000001000001000000010012100035000000000000000000108000", lines(4))
            Assert.Equal(New String("9"c, 94), lines(9))
            Assert.Equal(700, CInt(PaymentCase.Scalar($"SELECT k.""CheckNumber"" FROM ""tblAPLedger"" l JOIN ""tblCheck"" k ON k.""CheckID"" = l.""CheckID"" WHERE l.""ChildID"" = {c.Child} LIMIT 1")))
        Finally
            PaymentCase.Scalar($"UPDATE ""tlkpOption"" SET ""OptionValue"" = '{format}' WHERE ""OptionName"" = 'DirectDepositExportFormat'")
        End Try
    End Sub

    ''' <summary>Payment entry offers a new payment line only to a user whose group may add payment entries.</summary>
    <Fact>
    Public Sub PaymentEntryOffersANewLineOnlyToAUserWhoMayAdd()
        Dim users As New UtilitiesScreenTests(Site)
        Dim groupID = users.NewGroupWithAllRights()
        Dim entryForm = PaymentCase.Scalar("SELECT ""ObjectID"" FROM ""tlkpObject"" WHERE ""CARENETObjectName"" = 'ProviderPaymentEntryForm'").ToString()
        Assert.Contains("Add False", Site.Post("/Utilities/Security/ToggleProperty", "ObjectID", entryForm, "propertyType", "Add", "GroupID", groupID.ToString()))
        Dim session = users.SignIn(users.NewUser(groupID, Nothing), "Passw0rd1")
        Const newLine = "<input type=""submit"" value=""New payment line"" />"
        Assert.Contains(newLine, Site.GetPage(Area & "ProviderPaymentEntry?PPEntryView=1"))
        Assert.DoesNotContain(newLine, Site.Fetch(session, Area & "ProviderPaymentEntry?PPEntryView=1", Nothing))
    End Sub

    ''' <summary>With PreventChangesPostPaymentSubmit on, a schedule whose payments were posted keeps its stop date
    ''' after them, as one with queued payments does.</summary>
    <Fact>
    Public Sub PostedPaymentsHoldTheSchedulesStopDate()
        Dim c = PaymentCase.Create()
        c.Queue()
        c.Post()
        ChildProviderData.WithOption("PreventChangesPostPaymentSubmit", "True",
            Sub() Assert.Contains("Stop date must be on or after the latest service date for all payments made for this schedule.",
                                  Site.Post("/CaseManagement/Schedule/Update/" & c.Schedule, "ChildID", c.Child, "ProviderID", c.Provider, "StopDate", "10/15/2026")))
        Assert.Equal(DBNull.Value, PaymentCase.Scalar($"SELECT ""StopDate"" FROM ""tblSchedule"" WHERE ""ScheduleID"" = {c.Schedule}"))
    End Sub

    ''' <summary>With SyncScheduleRateBook on, a schedule whose rate-book rate (60 a day) is above the RMR (45) is
    ''' not saved, and its rows keep their rate.</summary>
    <Fact>
    Public Sub TheRateBookSyncRefusesARateAboveTheRMR()
        Dim c = PaymentCase.Create()
        PaymentCase.Scalar($"WITH b AS (INSERT INTO ""tblRateBook"" (""ProviderID"", ""RateBookName"") VALUES ({c.Provider}, 'B') RETURNING ""RateBookID""),
            d AS (INSERT INTO ""tblRateBookDetail"" (""RateBookID"") SELECT ""RateBookID"" FROM b RETURNING ""RateBookDetailID""),
            r AS (INSERT INTO ""tblRateBookDetailRate"" (""RateBookDetailID"", ""EffectiveDate"", ""StartAge"", ""StopAge"", ""RateTypeID"", ""FullTimeRate"", ""PartTimeRate"")
                  SELECT ""RateBookDetailID"", '2026-01-01', 0, 13, ""RateTypeID"", 60, 40 FROM d, ""tlkpRateType"" WHERE ""RateType"" = 'Daily')
            UPDATE ""tblScheduleDetail"" SET ""RateBookDetailID"" = (SELECT ""RateBookDetailID"" FROM d) WHERE ""ScheduleID"" = {c.Schedule}")
        ChildProviderData.WithOption("SyncScheduleRateBook", "1",
            Sub() Assert.Contains("This schedule has one or more rate book detail entries in excess of the Regional Market Rate.",
                                  Site.Post("/CaseManagement/Schedule/Update/" & c.Schedule, "ChildID", c.Child, "ProviderID", c.Provider, "StartDate", "10/01/2026", "ProviderPaymentNotes", "")))
        Assert.Equal(50D, CDec(PaymentCase.Scalar($"SELECT ""FullTimeRate"" FROM ""tblScheduleDetail"" WHERE ""ScheduleID"" = {c.Schedule}")))
    End Sub

    ''' <summary>The several children's payment lines (ShowDetail_Multiple, which sets no HasEditRights) offer Edit.</summary>
    <Fact>
    Public Sub SeveralChildrensPaymentLinesOfferEdit()
        Dim c = PaymentCase.Create()
        Dim list = {"DivisionID", "1", "Startdate", "10/1/2026", "Stopdate", "10/31/2026", "ChildID", c.Child, "ProviderID", c.Provider, "IncludeAttendance", "0"}
        Assert.Contains("""result"":true", Site.Post(Area & "ProviderPaymentEntry/CalculatePayment_Multiple", list.Concat({"PaymentSource", "1"}).ToArray()))
        Assert.Contains("action=""/ProviderPayment/ProviderPaymentEntry/EditDetail""", Site.GetPage(Area & "ProviderPaymentEntry/ShowDetail_Multiple?" & SiteFixture.Form(list)))
    End Sub

    ''' <summary>A form's fields that carry a value, as the browser posts them.</summary>
    Private Shared Function FormFields(form As String) As String
        Return String.Join("&", Text.RegularExpressions.Regex.Matches(form, "name=""(\w+)"" value=""([^""]*)""").Cast(Of Text.RegularExpressions.Match).
                                  Select(Function(m) m.Groups(1).Value & "=" & Uri.EscapeDataString(Net.WebUtility.HtmlDecode(m.Groups(2).Value))))
    End Function

    ''' <summary>The first group of a pattern in a page, its entities decoded (an address, or the JSON of an attribute).</summary>
    Private Shared Function Attribute(page As String, pattern As String) As String
        Return Net.WebUtility.HtmlDecode(Text.RegularExpressions.Regex.Match(page, pattern).Groups(1).Value)
    End Function

    Private Shared Function CountOf(text As String, part As String) As Integer
        Return (text.Length - text.Replace(part, "").Length) \ part.Length
    End Function
End Class

''' <summary>
''' The rules the payment screens rest on, through the data layer and the procedures. In the site's collection: the
''' site's start reloads the procedures, which a calculation running beside it would lose.
''' </summary>
<Collection("Site")>
Public Class PaymentRuleTests

    <Fact>
    Public Sub CalculationFromTheScheduleComparesTheRateWithTheRMR()
        Dim c = PaymentCase.Create()
        Using db As New CAREEntities
            Dim repository As New ProviderPaymentEntryRepository(db, "admin")
            Dim calculate = Function()
                                repository.Calculate(CInt(c.Child), CInt(c.Provider), #10/1/2026#, #10/31/2026#, False)
                                Return repository.ReturnDetail(CInt(c.Child), CInt(c.Provider), #10/1/2026#, #10/31/2026#).Single()
                            End Function
            ' October's 22 weekdays at the RMR of 45 (the schedule says 50), less 5 a day.
            Dim capped = calculate()
            Assert.Equal({45D, 22D, 880D}, {capped.Rate, capped.Units, capped.Total})
            Assert.True(capped.RMRCapped)

            ' An RMR above the schedule's rate leaves the rate; four hours a day is part time (30, co-payment 3; no RMR).
            PaymentCase.Scalar($"UPDATE ""tlkpRegionalMarketRate"" SET ""Rate"" = 60 WHERE ""RateTypeID"" = 2 AND ""ProviderTypeID"" = (SELECT ""ProviderTypeID"" FROM ""tblProvider"" WHERE ""ProviderID"" = {c.Provider})")
            Dim uncapped = calculate()
            Assert.Equal({50D, 22D, 990D}, {uncapped.Rate, uncapped.Units, uncapped.Total})
            Assert.False(uncapped.RMRCapped)
            PaymentCase.Scalar($"UPDATE ""tblScheduleDetail"" SET ""Hours"" = 4 WHERE ""ScheduleID"" = {c.Schedule}")
            Dim partTime = calculate()
            Assert.Equal({2, 30D, 594D}, {CDec(partTime.CareTimeID), partTime.Rate, partTime.Total})
        End Using
    End Sub

    <Fact>
    Public Sub AMonthAboveTheMonthlyRMRLosesTheExcess()
        Dim c = PaymentCase.Create()
        Using db As New CAREEntities
            Dim repository As New ProviderPaymentEntryRepository(db, "admin")
            repository.Calculate(CInt(c.Child), CInt(c.Provider), #10/1/2026#, #10/31/2026#, False)
            Dim total = Function() repository.ReturnDetail(CInt(c.Child), CInt(c.Provider), #10/1/2026#, #10/31/2026#).Sum(Function(p) p.Total)
            ' A warning (option 2) for the regular total changes nothing; calculating monthly (3) takes 880 down to 800.
            Assert.False(repository.CompareTotalToRMR(CInt(c.Child), CInt(c.Provider), #10/1/2026#, #10/31/2026#, 880D, 800D, 2, False))
            Assert.Equal(880D, total())
            repository.CompareTotalToRMR(CInt(c.Child), CInt(c.Provider), #10/1/2026#, #10/31/2026#, 880D, 800D, 3, True)
            Assert.Equal(800D, total())
        End Using
    End Sub

    <Fact>
    Public Sub GarnishmentTakesItsShareUpToItsTotalAndPaysItsPayee()
        Dim c = PaymentCase.Create()
        c.Queue()
        c.Post()
        Dim payee = PaymentCase.Create()
        ' 10 percent of the voucher (1,080) is 108, but only 50 is owed.
        PaymentCase.Scalar($"INSERT INTO ""tblProviderGarnishment"" (""ProviderID"", ""GarnishmentType"", ""GarnishmentRate"", ""GarnishmentTotal"", ""StartDate"", ""StopDate"", ""PayTo"")
            VALUES ({c.Provider}, 1, 10, 50, '2026-01-01', '2026-12-31', {payee.Provider})")
        Using db As New CAREEntities
            ' Posting from the voucher history and from the check register, each answering that it posted.
            Assert.True(New ProviderPaymentHistoryRepository(db, "admin").PostGarnishment())
            Assert.True(New CheckRepository(db, "admin").PostGarnishment())
        End Using
        Dim garnished = $"SELECT sum(""Total"") FROM ""tblAPLedger"" WHERE ""ProviderGarnishmentID"" = (SELECT max(""ProviderGarnishmentID"") FROM ""tblProviderGarnishment"" WHERE ""ProviderID"" = {c.Provider})"
        Assert.Equal(-50D, CDec(PaymentCase.Scalar(garnished & $" AND ""ProviderID"" = {c.Provider} AND ""VoucherID"" = {c.Voucher}")))
        Assert.Equal(50D, CDec(PaymentCase.Scalar(garnished & $" AND ""ProviderID"" = {payee.Provider} AND ""BatchID"" = {c.Batch}")))
    End Sub

    <Fact>
    Public Sub ADuplicatePaymentIsRefusedWithoutTheDuplicateSubmissionRight()
        Dim c = PaymentCase.Create()
        c.Queue()
        Dim logon = TestData.NewUser("ProviderPaymentEditForm")
        PaymentCase.Scalar($"INSERT INTO ""tlnkUserDivision"" (""UserID"", ""DivisionID"") SELECT ""UserID"", 1 FROM ""tlkpUser"" WHERE ""Logon"" = '{logon}'")
        Using db As New CAREEntities
            Dim repository As New ProviderPaymentEntryRepository(db, logon)
            Assert.Equal(CByte(1), repository.CheckDuplicatePayment(CInt(c.Child), CInt(c.Provider), #10/1/2026#, #10/31/2026#))
            Dim refused = Assert.Throws(Of ModelValidationException)(Function() repository.Submit(CInt(c.Child), CInt(c.Provider), Nothing, 0, 0, #10/1/2026#, #10/31/2026#, "DUP", 0))
            Assert.Equal("You do not have permission to submit duplicate payments.", refused.Message)
            ' Another month is no duplicate.
            Assert.Equal(CByte(0), repository.CheckDuplicatePayment(CInt(c.Child), CInt(c.Provider), #12/1/2026#, #12/31/2026#))
        End Using
    End Sub

    <Fact>
    Public Sub PostingMakesOneBatchWithAVoucherForEachPayee()
        Dim c = PaymentCase.Create()
        c.Queue()
        ' The fixed payment goes to the family, the schedule's payment to the provider: two payees.
        PaymentCase.Scalar($"UPDATE ""tblProviderPaymentQueue"" SET ""PayFamily"" = true WHERE ""ChildID"" = {c.Child} AND ""ScheduleID"" IS NULL")
        Assert.Equal(2, CInt(PaymentCase.Scalar($"SELECT ""sinsAPLedger""(""criDivisionID"" => 0, ""criProviderID"" => {c.Provider}, ""criFixedPayments"" => 2, ""criPostUserID"" => 1)")))
        Dim ledger = $"FROM ""tblAPLedger"" WHERE ""ChildID"" = {c.Child}"
        Assert.Equal(1L, CLng(PaymentCase.Scalar("SELECT count(DISTINCT ""BatchID"") " & ledger)))
        Assert.Equal(2L, CLng(PaymentCase.Scalar("SELECT count(DISTINCT ""VoucherID"") " & ledger)))
        Assert.Equal(200D, CDec(PaymentCase.Scalar("SELECT sum(""Total"") " & ledger & " AND ""PayFamily"" = 1")))
        Assert.Equal(0L, CLng(PaymentCase.Scalar($"SELECT count(*) FROM ""tblProviderPaymentQueue"" WHERE ""ChildID"" = {c.Child}")))
    End Sub
End Class

''' <summary>A payment case of the tests' own (see PaymentScreenTests) and the SQL that makes and moves it.</summary>
Friend Class PaymentCase
    Public Family, Child, Provider, Schedule, Program, Tag As String
    Public Batch, Voucher As String

    Public Shared Function Create() As PaymentCase
        Dim c As New PaymentCase With {.Family = TestData.NextID("FamilyID"), .Child = TestData.NextID("ChildID"),
            .Provider = TestData.NextID("ProviderID"), .Schedule = TestData.NextID("ScheduleID"), .Tag = TestData.UniqueText()}
        Scalar(CaseSql.Replace("{F}", c.Family).Replace("{C}", c.Child).Replace("{P}", c.Provider).Replace("{S}", c.Schedule).Replace("{T}", c.Tag))
        c.Program = Scalar($"SELECT ""ProgramID"" FROM ""tblProgram"" WHERE ""ProgramName"" = 'T{c.Tag}'").ToString()
        Return c
    End Function

    ''' <summary>October's payment from the schedule and the fixed payments of October and November, in the queue.</summary>
    Public Sub Queue()
        Scalar($"SELECT ""spCalc""(""criChildID"" => {Child}, ""criProviderID"" => {Provider}, ""criStartDate"" => '2026-10-01', ""criStopDate"" => '2026-10-31', ""criUserID"" => 1);
            SELECT ""sinsProviderPaymentQueue""(""criChildID"" => {Child}, ""criProviderID"" => {Provider}, ""criStartDate"" => '2026-10-01', ""criStopDate"" => '2026-10-31', ""criControlNumber"" => 'Q{Child}', ""criUserID"" => 1);
            SELECT ""spCalc_FixedPayments""(""criUserID"" => 1, ""criProviderID"" => {Provider}, ""criChildID"" => {Child}, ""criStartDate"" => '2026-10-01', ""criStopDate"" => '2026-11-30');
            SELECT ""spSubmit_FixedPayments""(""criControlNumber"" => 'F{Child}', ""criProviderID"" => {Provider}, ""criChildID"" => {Child}, ""criUserID"" => 1)")
    End Sub

    ''' <summary>The queued payments posted as vouchers dated 1 December 2026.</summary>
    Public Sub Post()
        Scalar($"SELECT ""sinsAPLedger""(""criDivisionID"" => 0, ""criChildID"" => {Child}, ""criFixedPayments"" => 2, ""criVoucherDate"" => '2026-12-01', ""criPostUserID"" => 1)")
        Batch = Scalar($"SELECT max(""BatchID"") FROM ""tblAPLedger"" WHERE ""ChildID"" = {Child}").ToString()
        Voucher = Scalar($"SELECT max(""VoucherID"") FROM ""tblAPLedger"" WHERE ""ChildID"" = {Child}").ToString()
    End Sub

    ''' <summary>Runs SQL on the test database; the first value it returns.</summary>
    Public Shared Function Scalar(sql As String) As Object
        Using db As New CAREEntities
            Dim connection = CType(db.Connection, EntityConnection).StoreConnection
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = sql
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Const CaseSql As String = "
INSERT INTO ""tlkpProviderType"" (""ProviderType"", ""ProviderTypeExempt"") VALUES ('T{T}', false);
INSERT INTO ""tlkpRMRDescription"" (""RMRDescription"") VALUES ('T{T}');
INSERT INTO ""tlkpAgeBracket"" (""AgeBracket"", ""MinAge"", ""MaxAge"") VALUES ('T{T}', 0, 13);
INSERT INTO ""tlkpPaymentType"" (""PaymentType"", ""PaymentTypeCode"", ""ShowTSE"") VALUES ('T{T}', 'T', true);
INSERT INTO ""tlkpAgeGroup"" (""AgeGroup"", ""AgeGroupCode"") VALUES ('T{T}', 'T');
INSERT INTO ""tblProgram"" (""ProgramName"", ""Inactive"", ""RMRDescriptionID"", ""UseProviderRMR"")
    SELECT 'T{T}', false, ""RMRDescriptionID"", false FROM ""tlkpRMRDescription"" WHERE ""RMRDescription"" = 'T{T}';
INSERT INTO ""tlkpRegionalMarketRate"" (""RMRDescriptionID"", ""EffectiveDate"", ""ProviderTypeID"", ""AgeBracketID"", ""CareTimeID"", ""RateTypeID"", ""Rate"")
    SELECT d.""RMRDescriptionID"", '2026-01-01', t.""ProviderTypeID"", b.""AgeBracketId"", c.""CareTimeID"", r.""RateTypeID"", 45
    FROM ""tlkpRMRDescription"" d, ""tlkpProviderType"" t, ""tlkpAgeBracket"" b, ""tlkpCareTime"" c, ""tlkpRateType"" r
    WHERE d.""RMRDescription"" = 'T{T}' AND t.""ProviderType"" = 'T{T}' AND b.""AgeBracket"" = 'T{T}' AND c.""CareTime"" = 'Full time' AND r.""RateType"" = 'Daily';
INSERT INTO ""tblFamily"" (""FamilyID"", ""DivisionID"", ""PrimaryFirstName"", ""PrimaryLastName"", ""WaiveFee"", ""Spanish"", ""SingleParent"", ""Paperless"",
    ""SSNConsent"", ""Certified"", ""OnAid"", ""NoLongerOnAid"", ""TwoParent"", ""SecondaryAddSMS"", ""PrimaryAddSMS"")
    VALUES ({F}, 1, 'Pat', 'T{T}', false, false, false, false, false, false, false, false, false, false, false);
INSERT INTO ""tblChild"" (""FamilyID"", ""ChildID"", ""FirstName"", ""LastName"", ""BirthDate"", ""ConcurrentCare"", ""LOA"", ""FosterChild"", ""GuardianChild"",
    ""Exclude9600"", ""CD9608OnFile"", ""EntryDate"", ""ExcludeFromFoodProgram"") VALUES ({F}, {C}, 'Ann', 'T{T}', '2023-06-01', false, false, false, false, false, false, now(), false);
INSERT INTO ""tblProvider"" (""ProviderID"", ""ProviderTypeID"", ""ProviderCategory"", ""ProviderName"", ""HoldPayments"", ""AbsenceCharge"", ""FCCNetwork"", ""Relative"",
    ""Denied"", ""SpanishSpeaking"", ""Paperless"", ""TrustlineApproval"", ""AgencyOwnedCenter"", ""Purge"", ""ICReport"", ""RMRDescriptionID"", ""LimitPrograms"", ""InitialSave"",
    ""Address1"", ""City"", ""State"", ""ZipCode"")
    SELECT {P}, t.""ProviderTypeID"", 1, 'Provider T{T}', false, false, false, false, false, false, false, false, false, false, false, d.""RMRDescriptionID"", 0, false,
           '1 Main St', 'Springfield', 'CA', '90000'
    FROM ""tlkpProviderType"" t, ""tlkpRMRDescription"" d WHERE t.""ProviderType"" = 'T{T}' AND d.""RMRDescription"" = 'T{T}';
INSERT INTO ""tlnkChildProgram"" (""ChildID"", ""ProgramID"") SELECT {C}, ""ProgramID"" FROM ""tblProgram"" WHERE ""ProgramName"" = 'T{T}';
INSERT INTO ""tblSchedule"" (""ScheduleID"", ""ChildID"", ""ProviderID"", ""StartDate"", ""PrimaryProvider"", ""IncludeInProjection"", ""IncludeInFamilyFee"", ""PayFamily"",
    ""Related"", ""SiblingDiscount"", ""PayActual"", ""PayEnrolled"", ""Premium"", ""SpecialNeedsRMRMultiplier"", ""UseCurrentDate"", ""EntryDate"", ""AgeGroupID"")
    SELECT {S}, {C}, {P}, '2026-10-01', true, true, true, false, false, false, false, false, false, false, false, now(), ""AgeGroupID"" FROM ""tlkpAgeGroup"" WHERE ""AgeGroup"" = 'T{T}';
INSERT INTO ""tblScheduleDetail"" (""ScheduleID"", ""PaymentTypeID"", ""Variable"", ""Hours"", ""Evening"", ""Weekend"", ""RateTypeID"", ""FullTimeRate"", ""PartTimeRate"",
    ""FullTimeCoPay"", ""PartTimeCoPay"", ""ProgramID"", ""Breakfast"", ""Lunch"", ""Snack"", ""Dinner"", ""FixedFee"")
    SELECT {S}, t.""PaymentTypeID"", false, 8, false, false, r.""RateTypeID"", 50, 30, 5, 3, g.""ProgramID"", false, false, false, false, false
    FROM ""tlkpPaymentType"" t, ""tblProgram"" g, ""tlkpRateType"" r WHERE t.""PaymentType"" = 'T{T}' AND g.""ProgramName"" = 'T{T}' AND r.""RateType"" = 'Daily';
INSERT INTO ""tblAttendanceHistory"" (""ChildID"", ""ProviderID"", ""AttendanceDate"", ""TotalHours"", ""Breakfast"", ""Lunch"", ""Snack"", ""Dinner"")
    VALUES ({C}, {P}, '2026-10-05', 8, false, false, false, false), ({C}, {P}, '2026-10-06', 8, false, false, false, false), ({C}, {P}, '2026-10-07', 3, false, false, false, false);
INSERT INTO ""tblFixedPayment"" (""ChildID"", ""ProviderID"", ""ProgramID"", ""Description"", ""Amount"", ""StartDate"", ""Recurrence"", ""PaymentTypeID"")
    SELECT {C}, {P}, g.""ProgramID"", 'Supplies', 100, '2026-09-01', 1, t.""PaymentTypeID""
    FROM ""tlkpPaymentType"" t, ""tblProgram"" g WHERE t.""PaymentType"" = 'T{T}' AND g.""ProgramName"" = 'T{T}';"
End Class

' Drives the attendance, attendance sheet, family fee, cash receipt, fee history and projection
' screens over HTTP through the shared SiteFixture, then checks both the answers and the rows left
' in the database. Each test builds its own AttendanceFeeData and finds its addresses as a browser
' would: from a button's formaction (Button), a data-fill attribute (Fill), a form's action or a
' data-checks descriptor. It posts flat name/value arrays, often scraped from the page by
' FormFields. Most expected amounts follow from the scenario: 21 scheduled weekdays at 4 a day
' give 84, and at 5 hours a day give 105 hours. Where a test here changes options itself, it
' resets them in a Finally block. The second class calls the database functions directly and needs
' no site.
Imports System.Net
Imports System.Text.RegularExpressions

''' <summary>
''' The attendance tracking and family fee screens run over HTTP as a user runs them, each on its own
''' family, child and provider (AttendanceFeeData).
''' </summary>
<Collection("Site")>
Public Class AttendanceFeeScreenTests
    ''' <summary>
    ''' The collection fixture that xUnit gives each class of the "Site" collection. Those classes
    ''' share one instance, and their tests do not run in parallel with each other.
    ''' </summary>
    Private ReadOnly Site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.Site = site
    End Sub

    ''' <summary>The fields a page's first form posts: inputs with their values (checkboxes when checked) and each
    ''' select's chosen option.</summary>
    Friend Shared Function FormFields(page As String) As String()
        ' Only the inner HTML of the page's first form is read. The non-greedy match stops at the
        ' first </form>, and Singleline lets it span lines. A page without a form gives an empty
        ' string and no fields.
        Dim form = Regex.Match(page, "<form[^>]*>(.*?)</form>", RegexOptions.Singleline).Groups(1).Value
        Dim fields As New List(Of String)
        ' The result alternates name and value, which is the flat shape Site.Post takes.
        For Each m As Match In Regex.Matches(form, "<input([^>]*)/?>")
            Dim name = Regex.Match(m.Groups(1).Value, "name=""([^""]*)""").Groups(1).Value
            ' Nameless inputs are dropped, as are checkboxes and radios whose tag text does not
            ' contain "checked" anywhere, as a browser leaves them out.
            If name = "" OrElse ((m.Value.Contains("type=""checkbox""") OrElse m.Value.Contains("type=""radio""")) AndAlso Not m.Value.Contains("checked")) Then Continue For
            ' A missing value attribute gives "". Values are HTML-decoded the way a browser
            ' submits them, so "&amp;" goes out as "&".
            fields.Add(name) : fields.Add(WebUtility.HtmlDecode(Regex.Match(m.Groups(1).Value, "value=""([^""]*)""").Groups(1).Value))
        Next
        ' Only selects written exactly as <select name="..."> are matched. Their fields come after
        ' all the inputs, whatever their place in the page.
        For Each m As Match In Regex.Matches(form, "<select name=""([^""]*)"">(.*?)</select>", RegexOptions.Singleline)
            Dim chosen = Regex.Match(m.Groups(2).Value, "<option value=""([^""]*)"" selected")
            ' The selected option's value, else the first option's value, as a browser posts a
            ' single select with nothing selected. A select with no options gives "".
            fields.Add(m.Groups(1).Value) : fields.Add(If(chosen.Success, chosen, Regex.Match(m.Groups(2).Value, "<option value=""([^""]*)""")).Groups(1).Value)
        Next
        Return fields.ToArray()
    End Function

    ''' <summary>A child's attendance of the days on the monthly attendance screen: calculated from the schedule, each
    ''' absence (day, absence type, total hours) set on its day, submitted; the screen's answer.</summary>
    Friend Shared Function EnterAttendance(site As SiteFixture, childID As Integer, providerID As Integer, startDate As String, stopDate As String,
                                           ParamArray absences As Object()) As String
        ' Criteria as name/value pairs; the same array goes to all three calls, so the grid drawn
        ' is the one just calculated.
        Dim criteria = {"ChildID", childID.ToString(), "ProviderID", providerID.ToString(), "StartDate", startDate, "StopDate", stopDate, "View", "1", "AttView", "1"}
        ' Calculating first fills the working attendance rows from the schedule, and ShowDetail
        ' draws those rows as the grid.
        site.Post("/AttendanceTracking/AttendanceEntry/CalculateAttendance", criteria)
        Dim grid = site.Post("/AttendanceTracking/AttendanceEntry/ShowDetail", criteria)
        Dim fields = FormFields(grid)
        ' absences is read in threes: day of month, absence type ID, total hours. For example, 5,
        ' sickID, 0 sets the row of the 5th to that type with no hours.
        For i = 0 To absences.Length - 1 Step 3
            ' The row is found by its day cell, the number and a word such as "5 Wed", and the
            ' first AbsenceTypeID_ field after it. Its numeric suffix also keys that row's
            ' TotalHours_ field.
            Dim id = Regex.Match(grid, "<td>" & absences(i).ToString() & " \w+</td>.*?name=""AbsenceTypeID_(\d+)""", RegexOptions.Singleline).Groups(1).Value
            ' In the flat array each value sits right after its name, hence the +1.
            fields(Array.IndexOf(fields, "AbsenceTypeID_" & id) + 1) = absences(i + 1).ToString()
            fields(Array.IndexOf(fields, "TotalHours_" & id) + 1) = absences(i + 2).ToString()
        Next
        Return site.Post("/AttendanceTracking/AttendanceEntry/SubmitAttendance", fields)
    End Function

    Private Shared Function Value(page As String, id As String) As String
        ' The text of the element with this id up to its next tag, for example "84.00" from
        ' id="grandtotal">84.00<. It gives "" when there is no such element.
        Return Regex.Match(page, "id=""" & id & """>([^<]*)<").Groups(1).Value
    End Function

    ''' <summary>The address a button of the screen at the menu's address calls (a submit button's formaction).</summary>
    Private Function Button(screen As String, text As String) As String
        ' The screen is fetched again on every call. The label goes into the pattern unescaped and
        ' must follow the tag's attributes exactly, so it is matched as a regular expression. No
        ' matching button gives "".
        Return Regex.Match(Site.GetPage(screen), "formaction=""([^""]*)""[^>]*>" & text & "<").Groups(1).Value
    End Function

    ''' <summary>The address that a page's element fills itself from (data-fill) for an action.</summary>
    Private Shared Function Fill(page As String, action As String) As String
        ' Only a data-fill address ending in "/" plus the action matches; callers append their own
        ' query string.
        Return Regex.Match(page, "data-fill=""([^""]*/" & action & ")""").Groups(1).Value
    End Function

    Private Function March(d As AttendanceFeeData) As String()
        ' The monthly view's criteria for all of March, the schedule's whole range; the integer
        ' IDs become strings in the array.
        Return {"ChildID", d.ChildID, "ProviderID", d.ProviderID, "StartDate", "03/01/2025", "StopDate", "03/31/2025", "View", "1", "AttView", "1"}
    End Function

    Private Function Count(sql As String, ParamArray args() As Object) As Integer
        ' count(*) comes back as a Long, so it is narrowed here for Assert.Equal against an
        ' Integer.
        Return CInt(AttendanceFeeData.Scalar(sql, args))
    End Function

    <Fact>
    Public Sub MonthlyAttendanceIsCalculatedFromTheScheduleSubmittedAndADuplicateRefused()
        ' A fresh family, child and provider, so the counts by ChildID below see only this test's
        ' rows.
        Dim d As New AttendanceFeeData
        Assert.Contains("name=""StartDate""", Site.GetPage("/AttendanceTracking/AttendanceEntry/Index?AttendanceView=1"))
        ' Posted to the Calculate button's own formaction, so the test follows the address the
        ' page offers.
        Assert.Contains("""result"":true,""isValidRights"":1", Site.Post(Button("/AttendanceTracking/AttendanceEntry?AttendanceView=1", "Calculate"), March(d)))
        Dim grid = Site.Post("/AttendanceTracking/AttendanceEntry/ShowDetail", March(d))
        ' One day cell for each of March's 31 days.
        Assert.Equal(31, Regex.Matches(grid, "class=""day""").Count)
        ' Time inputs only on the 21 scheduled weekdays of March 2025.
        Assert.Equal(21, Regex.Matches(grid, "name=""TimeIn_").Count)
        Assert.Contains("""success"":""True""", Site.Post("/AttendanceTracking/AttendanceEntry/SubmitAttendance", FormFields(grid)))
        ' Submitting moves the grid to history: 21 days × 5 hours = 105. The next assertion shows
        ' the working rows are emptied.
        Assert.Equal(105D, CDec(AttendanceFeeData.Scalar("SELECT sum(""TotalHours"") FROM ""tblAttendanceHistory"" WHERE ""ChildID"" = @p0", d.ChildID)))
        Assert.Equal(0, Count("SELECT count(*) FROM ""tblAttendance"" WHERE ""ChildID"" = @p0", d.ChildID))

        Site.Post("/AttendanceTracking/AttendanceEntry/CalculateAttendance", March(d))
        grid = Site.Post("/AttendanceTracking/AttendanceEntry/ShowDetail", March(d))
        ' The same month calculated and submitted again answers success "-1", the refusal of a
        ' duplicate.
        Assert.Contains("""success"":""-1""", Site.Post("/AttendanceTracking/AttendanceEntry/SubmitAttendance", FormFields(grid)))

        ' An unexcused absence over the limit (no unexcused days allowed by the system options) is refused.
        Dim up = AttendanceFeeData.Scalar("INSERT INTO ""tlkpAbsenceType"" (""AbsenceType"",""AbsenceTypeCode"",""Excused"",""AbsenceTypeInactive"") VALUES ('Unexcused','UP',false,false) RETURNING ""AbsenceTypeID""")
        ' No UP absence is on file for this child, yet currUnexcused is 1: the day being checked
        ' is counted, which exceeds the maximum of 0.
        Dim check = Site.GetPage($"/AttendanceTracking/AttendanceEntry/ValidateAbsence?ChildID={d.ChildID}&AbsenceTypeID={up}&AbsenceDate=03/05/2025&View=1")
        Assert.Contains("""unexcusedIsValid"":""False"",""maxUnexcused"":""0"",""currUnexcused"":""1""", check)
        ' With no maximum set, the unexcused days are not limited.
        ChildProviderData.WithOption("MaximumUnexcusedDays", "", Sub() Assert.Contains("""unexcusedIsValid"":""True""", Site.GetPage($"/AttendanceTracking/AttendanceEntry/ValidateAbsence?ChildID={d.ChildID}&AbsenceTypeID={up}&AbsenceDate=03/05/2025&View=1")))
    End Sub

    <Fact>
    Public Sub BulkAttendanceOfAProvidersChildrenWithAndWithoutAClassroomIsListedAndSubmitted()
        Dim d As New AttendanceFeeData
        ' The new classroom's ID is kept as a string because the criteria arrays below are
        ' strings.
        Dim classroom = CStr(AttendanceFeeData.Scalar("INSERT INTO ""tblClassroom"" (""ProviderID"",""ClassName"",""MentalHealthCare"") VALUES (@p0,'Room',false) RETURNING ""ClassroomID""", d.ProviderID))
        ' The schedule is placed in the classroom so that the second week's filter by ClassroomID
        ' still finds the child.
        AttendanceFeeData.Execute("UPDATE ""tblSchedule"" SET ""ClassroomID"" = @p0 WHERE ""ScheduleID"" = @p1", CInt(classroom), d.ScheduleID)
        ' Two Monday-to-Friday weeks: the first with no classroom (all the provider's children),
        ' the second filtered to the new classroom.
        For Each week In {({"", "03/03/2025", "03/07/2025"}), ({classroom, "03/10/2025", "03/14/2025"})}
            Dim criteria As String() = {"ProviderID", d.ProviderID, "ClassroomID", week(0), "StartDate", week(1), "StopDate", week(2), "AttView", "4"}
            Assert.Contains("""result"":true", Site.Post("/AttendanceTracking/AttendanceEntry/CalculateBulkAttendance", criteria))
            Dim grid = Site.Post("/AttendanceTracking/AttendanceEntry/ShowDetail", criteria)
            ' Five day cells, one per day of each week.
            Assert.Equal(5, Regex.Matches(grid, "class=""day""").Count)
            If week(0) = "" Then
                ' Each row's absence check names its child: an unexcused absence (none allowed) is flagged here as on the monthly grid.
                Dim up = AttendanceFeeData.Scalar("INSERT INTO ""tlkpAbsenceType"" (""AbsenceType"",""AbsenceTypeCode"",""Excused"",""AbsenceTypeInactive"") VALUES ('Unexcused','UP',false,false) RETURNING ""AbsenceTypeID""")
                ' The decoded grid carries each row's checks as JSON. Group 1 is the check's
                ' address, group 2 the date and group 3 the child, each without its leading "=".
                Dim check = Regex.Match(WebUtility.HtmlDecode(grid), "\{""url"":""([^""]*)"",""flag"":""unexcusedIsValid"",""ok"":true,""with"":\{""AbsenceTypeID"":""AbsenceTypeID_\d+"",""AbsenceDate"":""=([^""]*)"",""View"":""=1"",""childID"":""=(\d+)""")
                Assert.Equal(d.ChildID.ToString(), check.Groups(3).Value)
                ' Posts the check as the page's script would, with the UP type just made; none is
                ' allowed, so it is refused.
                Assert.Contains("""unexcusedIsValid"":""False""", Site.Post(check.Groups(1).Value, "childID", check.Groups(3).Value, "AbsenceTypeID", up.ToString(), "AbsenceDate", check.Groups(2).Value, "View", "1"))
            End If
            ' The bulk grid posts to its form's own action, not a fixed address.
            Dim submit = Regex.Match(grid, "<form[^>]* id=""attendance"" method=""post"" action=""([^""]*)""").Groups(1).Value
            ' The bulk submit answers success "1", where the monthly submit answers "True".
            Assert.Contains("""success"":""1""", Site.Post(submit, FormFields(grid)))
        Next
        ' Two weeks × 5 days × 5 hours = 50.
        Assert.Equal(50D, CDec(AttendanceFeeData.Scalar("SELECT sum(""TotalHours"") FROM ""tblAttendanceHistory"" WHERE ""ChildID"" = @p0", d.ChildID)))
        ' A day of the provider's attendance on the daily screen.
        Dim daily As String() = {"View", "2", "ProviderID", d.ProviderID, "ChildID", d.ChildID, "ClassroomID", classroom, "AttendanceDate", "03/17/2025"}
        Assert.Contains("""result"":true", Site.Post(Button("/AttendanceTracking/AttendanceEntry?AttendanceView=2", "Calculate"), daily))
        ' The daily screen's grid for Monday 17 March, calculated just before through the daily
        ' Calculate button.
        Dim day = Site.Post("/AttendanceTracking/AttendanceEntry/ShowDetail_Daily", daily)
        Assert.Contains("""success"":""True""", Site.Post(Regex.Match(day, "<form[^>]* id=""attendance"" method=""post"" action=""([^""]*)""").Groups(1).Value, FormFields(day)))
        ' One more scheduled day of 5 hours: 50 + 5 = 55.
        Assert.Equal(55D, CDec(AttendanceFeeData.Scalar("SELECT sum(""TotalHours"") FROM ""tblAttendanceHistory"" WHERE ""ChildID"" = @p0", d.ChildID)))
    End Sub

    <Fact>
    Public Sub TheEntryFillsTheNamesTheGridChecksEachDaysAbsenceBeforeItPostsAndOpensADaysNewLine()
        Dim d As New AttendanceFeeData
        Dim index = Site.GetPage("/AttendanceTracking/AttendanceEntry?AttendanceView=1")
        ' The name begins with the child's first name and the fixed part of the last name; the
        ' unique text follows.
        Assert.StartsWith("Kim Child", Site.GetPage(Fill(index, "PopulateChildName") & "?ChildID=" & d.ChildID))
        ' The provider list for the child's dates offers the new provider as an option.
        Assert.Contains($"<option value=""{d.ProviderID}"">Provider ", Site.GetPage(Fill(index, "PopulateProviderList") & $"?ChildID={d.ChildID}&StartDate=03/01/2025&StopDate=03/31/2025"))
        Site.Post(Button("/AttendanceTracking/AttendanceEntry?AttendanceView=1", "Calculate"), March(d))
        ' Decoded so the JSON held in attributes reads with plain quotes for the pattern below.
        Dim grid = WebUtility.HtmlDecode(Site.Post("/AttendanceTracking/AttendanceEntry/ShowDetail", March(d)))
        ' The submit button's checks: an unexcused absence over the limit (none allowed by the system options) is flagged.
        Dim check = Regex.Match(grid, "\{""url"":""([^""]*)"",""flag"":""unexcusedIsValid"",""ok"":true,""with"":\{""AbsenceTypeID"":""AbsenceTypeID_(\d+)"",""AbsenceDate"":""=([^""]*)"",""View"":""=1""")
        Dim up = AttendanceFeeData.Scalar("INSERT INTO ""tlkpAbsenceType"" (""AbsenceType"",""AbsenceTypeCode"",""Excused"",""AbsenceTypeInactive"") VALUES ('Unexcused','UP',false,false) RETURNING ""AbsenceTypeID""")
        Assert.Contains("""unexcusedIsValid"":""False""", Site.Post(check.Groups(1).Value, "childID", d.ChildID, "AbsenceTypeID", up, "AbsenceDate", check.Groups(3).Value, "View", "1"))
        ' The day's key for the new-line calls is the row's attendance ID.
        Dim day = check.Groups(2).Value
        ' DetailNew opens the day's first extra line, numbered 1; DetailLine with counter 2 opens
        ' the second, so the counter numbers the line's fields.
        Assert.Contains($"<input form=""attendance"" name=""TimeIn_{day}_1_Add""", Site.GetPage(Fill(grid, "DetailNew") & "?attendanceID=" & day))
        Assert.Contains($"<input form=""attendance"" name=""TimeIn_{day}_2_Add""", Site.Post(Fill(grid, "DetailLine"), "attendanceID", day, "counter", "2"))
    End Sub

    <Fact>
    Public Sub SubmittedAttendanceIsFoundInHistoryAndDeleted()
        Dim d As New AttendanceFeeData
        ' Runs the two database functions the entry screen rests on, defaulting then submitting
        ' March, so history holds the 21 scheduled days without going through the grid.
        AttendanceFeeData.Execute("SELECT ""sfrmAttendanceEntry_DefaultAttendance""(@p0, @p1, @p2, @p3), ""sfrmAttendanceEntry_SubmitAttendance""(@p0, @p1, @p2, @p3)",
                                  d.ChildID, d.ProviderID, AttendanceFeeData.MarchStart, AttendanceFeeData.MarchStop)
        Dim history = Site.GetPage($"/AttendanceTracking/AttendanceHistory/ShowDetail?ChildID={d.ChildID}&ProviderID={d.ProviderID}&StartDate=03/01/2025&StopDate=03/31/2025")
        ' 21 days × 5 hours, shown without decimals.
        Assert.Equal("105", Value(history, "total"))
        ' The delete form may or may not carry data-call; its action ends in Delete. The whole
        ' form is kept so its own fields can be posted.
        Dim deleteForm = Regex.Match(history, "<form (?:data-call )?method=""post"" action=""([^""]*Delete)""[^>]*>.*?</form>", RegexOptions.Singleline)
        Assert.Contains("""success"":true", Site.Post(deleteForm.Groups(1).Value, FormFields(deleteForm.Value)))
        ' Every history row of the child is gone, not just one day.
        Assert.Equal(0, Count("SELECT count(*) FROM ""tblAttendanceHistory"" WHERE ""ChildID"" = @p0", d.ChildID))
    End Sub

    <Fact>
    Public Sub ADayOfAttendanceIsDeletedWithItsDetails()
        Dim d As New AttendanceFeeData
        AttendanceFeeData.Execute("SELECT ""sfrmAttendanceEntry_DefaultAttendance""(@p0, @p1, @p2, @p3), ""sfrmAttendanceEntry_SubmitAttendance""(@p0, @p1, @p2, @p3)",
                                  d.ChildID, d.ProviderID, AttendanceFeeData.MarchStart, AttendanceFeeData.MarchStop)
        ' The smallest history ID that has detail rows, so the day deleted is one whose details
        ' can be checked afterwards.
        Dim day = CInt(AttendanceFeeData.Scalar("SELECT min(""AttendanceHistoryID"") FROM ""tblAttendanceHistoryDetail"" WHERE ""AttendanceHistoryID"" IN " &
                                                "(SELECT ""AttendanceHistoryID"" FROM ""tblAttendanceHistory"" WHERE ""ChildID"" = @p0)", d.ChildID))
        ' The daily history page is opened for that row's own date, formatted as the screen reads
        ' it.
        Dim daily = Site.GetPage($"/AttendanceTracking/AttendanceHistory/ShowDetail_Daily?ChildID={d.ChildID}&ProviderID={d.ProviderID}&AttendanceDate=" &
                                 CDate(AttendanceFeeData.Scalar("SELECT ""AttendanceDate"" FROM ""tblAttendanceHistory"" WHERE ""AttendanceHistoryID"" = @p0", day)).ToString("MM/dd/yyyy"))
        ' A plain link (GET) to the delete deletes nothing, nor does the day's Delete form while the family's records may not be
        ' deleted (a data restriction); then the form does.
        Site.GetPage("/AttendanceTracking/AttendanceHistory/DeleteDaily?AttendanceID=" & day)
        ' A security row for the admin logon's user on this family, with CanDelete false, is the
        ' data restriction.
        AttendanceFeeData.Execute("INSERT INTO ""tlnkFamilySecurity"" (""UserID"", ""FamilyID"", ""CanView"", ""CanAdd"", ""CanEdit"", ""CanDelete"") " &
                                  "SELECT ""UserID"", @p0, true, true, true, false FROM ""tlkpUser"" WHERE ""Logon"" = 'admin'", d.FamilyID)
        Assert.Contains("""success"":false", PageCalls.CallForm(Site, daily, "DeleteDaily?AttendanceID=" & day))
        ' The day is still there after both the GET and the restricted post.
        Assert.Equal(1, Count("SELECT count(*) FROM ""tblAttendanceHistory"" WHERE ""AttendanceHistoryID"" = @p0", day))
        ' Removing the row lifts the restriction, so the same form is posted again.
        AttendanceFeeData.Execute("DELETE FROM ""tlnkFamilySecurity"" WHERE ""FamilyID"" = @p0", d.FamilyID)
        Assert.Contains("""success"":true", PageCalls.CallForm(Site, daily, "DeleteDaily?AttendanceID=" & day))
        ' The sum of both counts is 0 only when the day and all its details are gone.
        Assert.Equal(0, Count("SELECT (SELECT count(*) FROM ""tblAttendanceHistory"" WHERE ""AttendanceHistoryID"" = @p0) + " &
                              "(SELECT count(*) FROM ""tblAttendanceHistoryDetail"" WHERE ""AttendanceHistoryID"" = @p0)", day))
    End Sub

    <Fact>
    Public Sub TheHistoryOpensInPlaceAndItsDeleteIsRefusedWhileTheFamilyIsLocked()
        Dim d As New AttendanceFeeData
        AttendanceFeeData.Execute("SELECT ""sfrmAttendanceEntry_DefaultAttendance""(@p0, @p1, @p2, @p3), ""sfrmAttendanceEntry_SubmitAttendance""(@p0, @p1, @p2, @p3)",
                                  d.ChildID, d.ProviderID, AttendanceFeeData.MarchStart, AttendanceFeeData.MarchStop)
        Dim index = Site.GetPage("/AttendanceTracking/AttendanceHistory?AttendanceView=1")
        ' The delete criteria page opened through its form on the index.
        Dim dates = PageCalls.CallForm(Site, index, "DeleteDateCriteria")
        Assert.Contains("name=""CriteriaStartDate""", dates)
        ' With no accounting closing date (the seed's option is empty) both show it empty, not as the least date.
        Assert.Contains("Accounting closing date: </p>", index)
        Assert.Contains("Accounting closing date: </p>", dates)
        ' The criteria form's GET action, which shows the history in place.
        Dim show = Regex.Match(index, "<form data-call id=""criteria"" method=""get"" action=""([^""]*)""").Groups(1).Value
        Dim history = WebUtility.HtmlDecode(Site.GetPage(show & $"?ChildID={d.ChildID}&ProviderID={d.ProviderID}&StartDate=03/01/2025&StopDate=03/31/2025"))
        ' The Delete form's first data-checks entry: its address (1) and the AttendanceDate value
        ' without its "=" (2).
        Dim check = Regex.Match(history, "action=""[^""]*/Delete"" data-checks='\[\{""url"":""([^""]*)"",""flag"":""result"",""with"":\{""AttendanceDate"":""=([^""]*)""")
        ' Result 0 while nothing blocks the family's delete.
        Assert.Contains("""result"":0", Site.Post(check.Groups(1).Value, "childID", d.ChildID, "AttendanceDate", check.Groups(2).Value))
        AttendanceFeeData.Execute("INSERT INTO ""tblFENVARIO8501Queue"" (""FamilyID"",""EffectiveDate"") VALUES (@p0, '2025-04-01')", d.FamilyID)
        ' A queue row for the family, effective 1 April, makes the same check answer 1, which
        ' refuses the delete.
        Assert.Contains("""result"":1", Site.Post(check.Groups(1).Value, "childID", d.ChildID, "AttendanceDate", check.Groups(2).Value))
    End Sub

    <Fact>
    Public Sub TheNewSheetFillsInTheChildsProvider()
        Dim d As New AttendanceFeeData
        Dim page = Site.GetPage("/AttendanceTracking/AttendanceSheet/NewAttendanceSheet")
        ' ChildProviderInfo answers the child's provider for the dates as pvID, here the new
        ' provider.
        Assert.Contains($"""pvID"":{d.ProviderID}", Site.GetPage(Fill(page, "ChildProviderInfo") & $"?ChildID={d.ChildID}&StartDate=03/01/2025&StopDate=03/31/2025"))
        ' The child's and the provider's names beside their IDs.
        Assert.Contains("""name"":""Kim Child", PageCalls.CallFill(Site, page, "ChildName", "ChildID", d.ChildID.ToString()))
        Assert.Contains("""name"":""Provider ", PageCalls.CallFill(Site, page, "providerName", "ProviderID", d.ProviderID.ToString()))
        ' A Child ID that no child has gives an empty name.
        Assert.Contains("""name"":""""", PageCalls.CallFill(Site, page, "ChildName", "ChildID", "999999999"))
        ' The provider's name fills once the child's fill has set Provider ID: a field a fill sets is changed, so what is on it fills.
        Assert.Matches("<input name=""ProviderID"" data-fill=""[^""]*/ChildProviderInfo""[^>]*data-on=""ChildID""", page)
        ' The check is on the script's text itself: a fill that changes a field's value raises
        ' change, which in turn runs the fills listening on that field.
        Assert.Contains("el.value !== was) el.dispatchEvent(new Event(""change""", Site.GetPage("/Scripts/care.js"))
    End Sub

    <Fact>
    Public Sub AnAttendanceSheetIsCreatedWithItsFirstStatus()
        Dim d As New AttendanceFeeData
        Dim page = Site.GetPage("/AttendanceTracking/AttendanceSheet/NewAttendanceSheet")
        ' The new sheet form offers a program field, which the post below fills from the scenario.
        Assert.Contains("name=""ProgramID""", page)
        ' A fresh status, so the link row checked below can only come from this sheet's creation.
        Dim status = CInt(AttendanceFeeData.Scalar("INSERT INTO ""tlkpTimeSheetStatus"" (""TimeSheetStatus"",""TimeSheetStatusCode"",""TimeSheetStatusInactive"") VALUES ('Received','R',false) RETURNING ""TimeSheetStatusID"""))
        Dim answer = Site.Post("/AttendanceTracking/AttendanceSheet/CreateAttendanceSheet", "UserID", "1", "DateCreated", Date.Today.ToString("MM/dd/yyyy"),
                               "ChildID", d.ChildID, "ProviderID", d.ProviderID, "StartDate", "03/01/2025", "StopDate", "03/31/2025", "ProgramID", d.ProgramID, "AttendanceSheetStatusID", status)
        ' The new sheet's ID comes from the JSON answer's "id".
        Dim sheet = CInt(Regex.Match(answer, """id"":(\d+)").Groups(1).Value)
        Assert.Equal(d.ChildID, CInt(AttendanceFeeData.Scalar("SELECT ""ChildID"" FROM ""tblTimeSheet"" WHERE ""TimeSheetID"" = @p0", sheet)))
        ' Exactly one link row joins the sheet to the status given at creation.
        Assert.Equal(1, Count("SELECT count(*) FROM ""tlnkTimeSheetTimeSheetStatus"" WHERE ""TimeSheetID"" = @p0 AND ""TimeSheetStatusID"" = @p1", sheet, status))
    End Sub

    <Fact>
    Public Sub ASheetStatusIsLoggedWithAControlNumberAndFoundBySearch()
        Dim d As New AttendanceFeeData
        ' The sheet is inserted directly; only its status entry goes through the screen.
        Dim sheet = CInt(AttendanceFeeData.Scalar("INSERT INTO ""tblTimeSheet"" (""ChildID"",""ProviderID"",""StartDate"",""StopDate"",""DateCreated"",""UserID"") VALUES (@p0,@p1,'2025-03-01','2025-03-31',now(),1) RETURNING ""TimeSheetID""", d.ChildID, d.ProviderID))
        Dim status = AttendanceFeeData.Scalar("INSERT INTO ""tlkpTimeSheetStatus"" (""TimeSheetStatus"",""TimeSheetStatusCode"",""TimeSheetStatusInactive"") VALUES ('Received','R',false) RETURNING ""TimeSheetStatusID""").ToString()
        ' Next control number fills its field (data-fill); the search's results show in place (data-call).
        Dim index = Site.GetPage("/AttendanceTracking/AttendanceSheetStatusEntry")
        Assert.Contains("data-on=""NextControlNumber"" data-key=""controlNumber""", index)
        ' The fill answers nothing but a JSON object with a numeric controlNumber.
        Assert.Matches("^\{""controlNumber"":\d+\}$", PageCalls.CallFill(Site, index, "UpdateControlNumber"))
        Dim page = Site.Post("/AttendanceTracking/AttendanceSheetStatusEntry/Create", "AttendanceSheetID", sheet, "AttendanceSheetStatusID", status, "StatusDate", "03/05/2025", "ControlNumber", "4711")
        ' The answer names the sheet and the date as M/d/yyyy.
        Assert.Contains($"for sheet {sheet} on 3/5/2025", page)
        ' The control number posted is stored on the sheet itself.
        Assert.Equal(4711, CInt(AttendanceFeeData.Scalar("SELECT ""ControlNumber"" FROM ""tblTimeSheet"" WHERE ""TimeSheetID"" = @p0", sheet)))
        Dim search = Site.GetPage("/AttendanceTracking/AttendanceSheetStatusEntry/ShowSearch")
        Assert.Contains("<form data-call method=""get""", search)
        ' The search by child, month 3 and year 2025 lists the sheet's ID in a cell.
        Assert.Contains($"<td>{sheet}</td>", PageCalls.CallForm(Site, search, "/Search", "ChildID", d.ChildID.ToString(), "Month", "3", "Year", "2025"))
    End Sub

    <Fact>
    Public Sub FeesAreCalculatedEditedSubmittedToTheQueueAndADuplicateFlagged()
        Dim d As New AttendanceFeeData
        Dim criteria As String() = {"DivisionID", "1", "FamilyID", d.FamilyID, "StartDate", "03/01/2025", "StopDate", "03/31/2025", "PreviouslyBilled", "2"}
        Assert.Contains("""result"":true", Site.Post(Button("/FamilyFee/FamilyFeeEntry", "Calculate"), criteria))
        Dim summary = Site.GetPage($"/FamilyFee/FamilyFeeEntry/ShowDetail?DivisionID=1&FamilyID={d.FamilyID}&StartDate=03/01/2025&StopDate=03/31/2025")
        ' 21 weekdays × 4 a day from the 3500 bracket = 84.00.
        Assert.Equal("84.00", Value(summary, "grandtotal"))
        ' The family has one calculated result row here; Scalar takes the first.
        Dim line = CInt(AttendanceFeeData.Scalar("SELECT ""ResultID"" FROM ""tblFamilyFeeResult"" WHERE ""FamilyID"" = @p0", d.FamilyID))
        Dim edit = Site.GetPage($"/FamilyFee/FamilyFeeEntry/Edit?familyFeeEntryID={line}")
        Dim fields = FormFields(edit)
        ' Only Total is changed; every other field goes back as the edit form sent it.
        fields(Array.IndexOf(fields, "Total") + 1) = "90.00"
        Assert.Equal("90.00", Value(Site.Post("/FamilyFee/FamilyFeeEntry/Update", fields), "total"))
        Assert.Contains("""result"":true", Site.Post("/FamilyFee/FamilyFeeEntry/Submit", criteria))
        ' The queue holds the edited 90, not a recalculated 84.
        Assert.Equal(90D, CDec(AttendanceFeeData.Scalar("SELECT sum(""Total"") FROM ""tblFamilyFeeQueue"" WHERE ""FamilyID"" = @p0", d.FamilyID)))
        Site.Post("/FamilyFee/FamilyFeeEntry/Calculate", criteria)
        ' Once March's fees are in the queue, a new calculation of the same criteria is flagged as
        ' a duplicate.
        Assert.Contains("""duplicate"":true", Site.Post("/FamilyFee/FamilyFeeEntry/CheckDuplicate", criteria))
        Assert.Contains("""result"":true", Site.Post(Button("/FamilyFee/FamilyFeeEntry", "Clear"), criteria))
        ' Clear removes the family's calculated results.
        Assert.Equal(0, Count("SELECT count(*) FROM ""tblFamilyFeeResult"" WHERE ""FamilyID"" = @p0", d.FamilyID))
    End Sub

    <Fact>
    Public Sub TheEntryOpensFeesByClassroomTheTotalAndANewLineOfTheFamilysChildren()
        Dim d As New AttendanceFeeData
        Dim index = Site.GetPage("/FamilyFee/FamilyFeeEntry")
        ' The criteria as one query string, reused for GET and for the calculation.
        Dim criteria = $"DivisionID=1&FamilyID={d.FamilyID}&StartDate=03/01/2025&StopDate=03/31/2025&PreviouslyBilled=2&DataSource=2"
        ' The "Fees by classroom" page opens with the family's ID already in its field.
        Assert.Contains($"name=""FamilyID"" value=""{d.FamilyID}""", Site.GetPage(Button("/FamilyFee/FamilyFeeEntry", "Fees by classroom") & "?" & criteria))
        Site.Fetch(Site.Cookies, Button("/FamilyFee/FamilyFeeEntry", "Calculate"), criteria)
        ' UpdateTotals takes the family as famID, hence the replace. The total may come with
        ' trailing zeros, as 84 or 84.00.
        Assert.Matches("""FeeTotal"":84(\.0+)?\}", Site.GetPage(Fill(index, "UpdateTotals") & "?" & criteria.Replace("FamilyID", "famID")))
        ' The "New fee entry" link's address, read from the index.
        Dim newLine = Site.GetPage(Regex.Match(index, "href=""([^""]*)"">New fee entry<").Groups(1).Value)
        ' The family's children come as JSON objects of id and name; the new child is among them.
        Assert.Contains($"{{""id"":{d.ChildID},""name"":""", Site.GetPage(Fill(newLine, "GetFamilyChildren") & "?familyID=" & d.FamilyID))
    End Sub

    ''' <summary>A line entered on the new fee entry form is stored with the payment type the entry names by its code, 05.</summary>
    <Fact>
    Public Sub ANewFeeLineIsStoredWithTheFamilyFeePaymentType()
        Dim d As New AttendanceFeeData
        Dim newLine = Site.GetPage(Regex.Match(Site.GetPage("/FamilyFee/FamilyFeeEntry"), "href=""([^""]*)"">New fee entry<").Groups(1).Value)
        ' Any care time; the data's constructor makes sure at least one exists.
        Dim careTime = AttendanceFeeData.Scalar("SELECT min(""CareTimeID"") FROM ""tlkpCareTime""").ToString()
        ' 21 units at a rate of 4 give the total of 84 posted with the line.
        Assert.Contains("Line ", PageCalls.CallForm(Site, newLine, "/Create", "familyID", d.FamilyID.ToString(), "ChildID", d.ChildID.ToString(), "ProgramID", d.ProgramID.ToString(),
            "ProviderID", d.ProviderID.ToString(), "StartDate", "03/01/2025", "StopDate", "03/31/2025", "CareTimeID", careTime, "RateTypeID", "2", "Rate", "4", "Units", "21", "Total", "84"))
        ' The code is compared as stored, "05" exactly.
        Assert.Equal("05", AttendanceFeeData.Scalar("SELECT t.""PaymentTypeCode"" FROM ""tblFamilyFeeResult"" r JOIN ""tlkpPaymentType"" t ON t.""PaymentTypeID"" = r.""PaymentTypeID"" WHERE r.""FamilyID"" = @p0", d.FamilyID))
    End Sub

    ''' <summary>The fee summary of more families than a page holds links its next page (ShowDetailPage), which lists the rest.</summary>
    <Fact>
    Public Sub TheFeeSummaryLinksItsNextPage()
        ' A specialist with a unique last name, so the criteria below select only the families
        ' linked here.
        Dim specialist = AttendanceFeeData.Scalar("INSERT INTO ""tlkpSpecialist"" (""FirstName"", ""LastName"", ""Active"") VALUES ('Sue', @p0, true) RETURNING ""SpecialistID""", "Pages" & TestData.UniqueText())
        ' 21 new families, one more than a summary page lists.
        For i = 1 To 21
            ' Each family is its own AttendanceFeeData, with its own brackets and a fee of 84.
            AttendanceFeeData.Execute("INSERT INTO ""tlnkFamilySpecialist"" (""FamilyID"", ""SpecialistID"", ""PrimarySpecialist"") VALUES (@p0, @p1, true)", New AttendanceFeeData().FamilyID, specialist)
        Next
        Dim criteria As String() = {"DivisionID", "1", "SpecialistID", specialist.ToString(), "StartDate", "03/01/2025", "StopDate", "03/31/2025", "PreviouslyBilled", "2"}
        Assert.Contains("""result"":true", Site.Post(Button("/FamilyFee/FamilyFeeEntry", "Calculate"), criteria))
        Dim summary = Site.GetPage(Button("/FamilyFee/FamilyFeeEntry", "Show") & "?" & SiteFixture.Form(criteria))
        ' 20 totals on the first page.
        Assert.Equal(20, Regex.Matches(summary, "class=""total""").Count)
        ' Decoded because the href carries its query with &amp;.
        Dim nextPage = WebUtility.HtmlDecode(Regex.Match(summary, "href=""([^""]*)"">Next page<").Groups(1).Value)
        Assert.Contains("ShowDetailPage?Page=2", nextPage)
        ' The 21st family is alone on page 2.
        Assert.Equal(1, Regex.Matches(Site.GetPage(nextPage), "class=""total""").Count)
        ' Clear leaves no results of these families behind.
        Assert.Contains("""result"":true", Site.Post(Button("/FamilyFee/FamilyFeeEntry", "Clear"), criteria))
    End Sub

    <Fact>
    Public Sub TheQueueIsListedAndPostedAsAnInvoice()
        Dim d As New AttendanceFeeData
        Dim filter As String() = {"DivisionID", "1", "FamilyID", d.FamilyID, "StartDate", "03/01/2025", "StopDate", "03/31/2025", "InvoiceDate", "04/01/2025"}
        ' With no default invoice date (DefaultInvoiceDate 0) the field opens empty, not as the least date.
        Assert.Contains("<input name=""InvoiceDate"" value="""" />", Site.GetPage("/FamilyFee/FamilyFeeQueue"))
        ' Calculates March and moves it to the queue in one statement, so the queue can be filled
        ' again after it is deleted.
        Dim queue = Sub() AttendanceFeeData.Execute("SELECT ""spCalc""(""criOption"" => 3, ""criFamilyID"" => @p0, ""criStartDate"" => @p1, ""criStopDate"" => @p2, ""criUserID"" => 1), ""spAR_InsertFee""(""criFamilyID"" => @p0, ""criUserID"" => 1)",
                                                    d.FamilyID, AttendanceFeeData.MarchStart, AttendanceFeeData.MarchStop)
        queue()
        ' "Delete the filtered set" empties the family's queue.
        Assert.Contains("""result"":true", Site.Post(Button("/FamilyFee/FamilyFeeQueue", "Delete the filtered set"), filter))
        Assert.Equal(0, Count("SELECT count(*) FROM ""tblFamilyFeeQueue"" WHERE ""FamilyID"" = @p0", d.FamilyID))
        queue()
        ' The refilled queue holds 21 × 4 = 84.00.
        Assert.Equal("84.00", Value(Site.GetPage($"/FamilyFee/FamilyFeeQueue/ShowDetail?DivisionID=1&FamilyID={d.FamilyID}&StartDate=03/01/2025&StopDate=03/31/2025"), "grandtotal"))
        ' The queue screen's own totals fill answers the same 84, with or without trailing zeros.
        Assert.Matches("""FeeTotal"":84(\.0+)?\}", PageCalls.CallFill(Site, Site.GetPage("/FamilyFee/FamilyFeeQueue"), "UpdateTotals", "FamilyID", d.FamilyID.ToString(), "StartDate", "03/01/2025", "StopDate", "03/31/2025"))
        Assert.Contains("""result"":true", Site.Post(Button("/FamilyFee/FamilyFeeQueue", "Post"), filter))
        ' Posting empties the family's queue.
        Assert.Equal(0, Count("SELECT count(*) FROM ""tblFamilyFeeQueue"" WHERE ""FamilyID"" = @p0", d.FamilyID))
        ' The ledger now carries the 84 posted.
        Assert.Equal(84D, d.Balance())
        ' The invoice is dated with the filter's InvoiceDate, 1 April.
        Assert.Equal(New Date(2025, 4, 1), CDate(AttendanceFeeData.Scalar("SELECT ""InvoiceDate"" FROM ""tblARLedger"" WHERE ""FamilyID"" = @p0", d.FamilyID)))
    End Sub

    <Fact>
    Public Sub ACashReceiptIsAppliedToTheInvoicePostedAndPrinted()
        Dim d As New AttendanceFeeData
        ' The March invoice number, kept to find the receipt's ledger line later.
        Dim invoice = d.PostMarchFees()
        ' The receipt's transaction type is the lowest ID whose code is '02' once trimmed.
        Dim payment = CInt(AttendanceFeeData.Scalar("SELECT min(""TransactionTypeID"") FROM ""tlkpTransactionType"" WHERE trim(""TransactionTypeCode"") = '02'"))
        Dim receipt As String() = {"familyID", d.FamilyID, "referenceNumber", "CK" & d.FamilyID, "transactionDate", "04/15/2025", "transactionTypeID", payment,
                       "paymentMethodID", "", "transactionAmount", "60", "zeroBalance", "false", "applyAmount", "true", "UserID", "1", "DivisionID", "1"}
        Assert.Contains("name=""transactionAmount""", Site.GetPage("/FamilyFee/CashReceiptEntry/Index"))
        ' Clears any earlier entries under this reference, so the application below starts from
        ' zero.
        Assert.Contains("""result"":true", Site.GetPage($"/FamilyFee/CashReceiptEntry/ClearExistingTransaction?familyID={d.FamilyID}&ReferenceNumber=CK{d.FamilyID}&transactionAmount=0"))
        ' Auto apply puts all 60 on the invoice of 84, so nothing of the receipt remains.
        Assert.Contains("""amountRemaining"":0", Site.Post(Button("/FamilyFee/CashReceiptEntry", "Auto apply"), receipt))
        Dim invoices = Site.GetPage("/FamilyFee/CashReceiptEntry/ShowDetail?" & SiteFixture.Form(receipt))
        ' The invoice's amount due as shown, with a dollar sign and two decimals.
        Assert.Equal("$84.00", Value(invoices, "due"))
        Assert.Equal("$60.00", Value(invoices, "applied"))
        Site.Post("/FamilyFee/CashReceiptEntry/Post", "DivisionID", "1", "UserID", "1")
        ' 84 due − 60 received = 24.
        Assert.Equal(24D, d.Balance())
        ' The receipt is posted as a −60 ledger line under the invoice it was applied to and its
        ' own reference.
        Assert.Equal(-60D, CDec(AttendanceFeeData.Scalar("SELECT ""Total"" FROM ""tblARLedger"" WHERE ""InvoiceID"" = @p0 AND ""ReferenceNo"" = @p1", invoice, "CK" & d.FamilyID)))
        ' The reference is now known for the family.
        Assert.Contains("""exists"":1", Site.GetPage($"/FamilyFee/CashReceiptEntry/CheckReferenceNumber?familyID={d.FamilyID}&referenceNumber=CK{d.FamilyID}"))
        Dim print = Site.GetPage("/FamilyFee/CashReceiptEntry/Print?UserID=1")
        Dim printAction = Regex.Match(print, "<form method=""post"" action=""([^""]*)""").Groups(1).Value
        ' Read as ISO-8859-1 so that each byte of the PDF maps to one character and its text
        ' operators can be matched as strings.
        Dim pdf = Text.Encoding.GetEncoding("iso-8859-1").GetString(Site.FetchBytes(Site.Cookies, printAction, SiteFixture.Form("UserID", "1", "FamilyID", CStr(d.FamilyID), "ReferenceNo", "CK" & d.FamilyID, "ExportFormat", "PDF")))
        Assert.StartsWith("%PDF", pdf)
        ' Tj draws a string in a PDF; the reference appears as its own string.
        Assert.Contains("(CK" & d.FamilyID & ") Tj", pdf)
        ' The receipt's amount box, beside its "$": what it applied.
        Assert.Matches("\(60\.0000\) Tj ET\s+BT [^(]*\(\$\) Tj", pdf)
    End Sub

    <Fact>
    Public Sub TheReceiptChecksItsReferenceBeforeItIsAppliedAndShowsAnInvoicesTransactionsInPlace()
        Dim d As New AttendanceFeeData
        Dim invoice = d.PostMarchFees()
        ' The reference check's address from the screen's data-checks: a GET whose answer carries
        ' the flag "exists".
        Dim check = Regex.Match(Site.GetPage("/FamilyFee/CashReceiptEntry"), "data-checks='\[\{""url"":""([^""]*)"",""get"":true,""flag"":""exists""").Groups(1).Value
        ' The transaction type is given here as the literal ID 2.
        Dim receipt As String() = {"familyID", d.FamilyID, "referenceNumber", "R" & d.FamilyID, "transactionDate", "04/15/2025", "transactionTypeID", "2",
                                   "paymentMethodID", "", "transactionAmount", "60", "zeroBalance", "false", "applyAmount", "true", "UserID", "1", "DivisionID", "1"}
        ' The reference is unknown before the receipt is applied.
        Assert.Contains("""exists"":0", Site.GetPage(check & "?" & SiteFixture.Form(receipt)))
        Site.Post(Button("/FamilyFee/CashReceiptEntry", "Auto apply"), receipt)
        ' Auto apply alone, before any posting, makes the reference known.
        Assert.Contains("""exists"":1", Site.GetPage(check & "?" & SiteFixture.Form(receipt)))
        ' The invoice detail form's action from the receipt's invoice list.
        Dim detail = Regex.Match(Site.GetPage("/FamilyFee/CashReceiptEntry/ShowDetail?" & SiteFixture.Form(receipt)), "<form data-call method=""get"" action=""([^""]*ShowInvoiceDetail[^""]*)""").Groups(1).Value
        ' Decoded because the action holds &amp;; the invoice's detail starts with its summary
        ' row.
        Assert.Contains($"<tr class=""summary""><td>{invoice}</td>", Site.GetPage(WebUtility.HtmlDecode(detail)))
    End Sub

    ''' <summary>The receipt lists the family's programs and opens a new invoice for it; an invoice of the receipt takes an
    ''' amount applied to it (SaveInvoice) or to its line (SaveDetail), and its receipt line is saved (UpdateInvoice): the invoice
    ''' list shows each applied, and each lowers the family's balance once posted.</summary>
    <Fact>
    Public Sub TheReceiptsInvoicesTakeTheAmountAppliedAndItsProgramsAndNewInvoiceOpen()
        Dim d As New AttendanceFeeData
        Dim invoice = d.PostMarchFees()
        Dim screen = "/FamilyFee/CashReceiptEntry"
        ' The receipt as one query string; every button below is opened with it.
        Dim receipt = SiteFixture.Form("familyID", d.FamilyID, "referenceNumber", "S" & d.FamilyID, "transactionDate", "04/15/2025", "transactionTypeID", "2", "paymentMethodID", "",
                                       "transactionAmount", "60", "zeroBalance", "false", "applyAmount", "true", "UserID", "1", "DivisionID", "1", "ProgramFilter", "", "DisplayIDs", "1")
        Assert.Contains("Kim Child", Site.GetPage(Button(screen, "Programs") & "?" & receipt))
        ' The new invoice page names the receipt's reference.
        Dim newInvoice = Site.GetPage(Button(screen, "New invoice") & "?" & receipt)
        Assert.Contains($"for receipt S{d.FamilyID}", newInvoice)
        ' The new invoice's form carries the invoice's own rules (the amount applied), which care.js checks before it posts.
        Assert.Contains("&quot;Field&quot;:&quot;AmountApplied&quot;,&quot;ComparisonField&quot;:null,&quot;Message&quot;:&quot;A valid amount must be numeric.&quot;", newInvoice)
        ' Clears the receipt's entries, so the three amounts below start from nothing applied.
        Assert.Contains("""result"":true", Site.GetPage(Button(screen, "Clear the receipt's entries") & "?" & receipt))
        Dim invoices = Site.GetPage(Button(screen, "Invoices") & "?" & receipt)
        ' 50 applied to the invoice leaves 60 − 50 = 10 of the receipt.
        Assert.Contains("""amountRemaining"":10", PageCalls.CallForm(Site, invoices, "SaveInvoice", "amountApplied", "50"))
        ' 5 more applied to the invoice's line leaves 10 − 5 = 5.
        Assert.Contains("""amountRemaining"":5", PageCalls.CallButton(Site, invoices, "SaveInvoice", "SaveDetail", "amountApplied", "5"))
        ' The invoice list is fetched again so its UpdateInvoice form reflects the two entries
        ' just saved.
        Assert.Contains("""isNew"":true", PageCalls.CallForm(Site, Site.GetPage(Button(screen, "Invoices") & "?" & receipt), "UpdateInvoice", "AppliedAmount", "20"))
        ' Three result rows, one per save, all on the March invoice.
        Assert.Equal(3, Count("SELECT count(*) FROM ""tblCashReceiptResult"" WHERE ""FamilyID"" = @p0 AND ""InvoiceID"" = @p1", d.FamilyID, invoice))
        ' 50 + 5 + 20 = 75 shown as applied, more than the receipt's 60.
        Assert.Equal("$75.00", Value(Site.GetPage(Button(screen, "Invoices") & "?" & receipt), "applied"))
        Site.Post(Button(screen, "Post"), "DivisionID", "1", "UserID", "1")
        ' After posting, 84 − 75 = 9.
        Assert.Equal(9D, d.Balance())
    End Sub

    <Fact>
    Public Sub TheFeeScreensFillInTheFamilysName()
        Dim d As New AttendanceFeeData
        ' The family's last name, which is unique, so finding it proves the fill looked up this
        ' family.
        Dim name = CStr(AttendanceFeeData.Scalar("SELECT ""PrimaryLastName"" FROM ""tblFamily"" WHERE ""FamilyID"" = @p0", d.FamilyID))
        ' Each screen's page is fetched for its own PopulateFamilyName address.
        For Each screen In {"FamilyFeeAdjustment", "FamilyFeeHistory", "FamilyFeeQueue"}
            Assert.Contains(name, Site.GetPage(Fill(Site.GetPage("/FamilyFee/" & screen), "PopulateFamilyName") & "?familyID=" & d.FamilyID))
        Next
        ' The history's PrintAction answers with the action PrintStatement.
        Assert.Contains("""action"":""PrintStatement""", Site.GetPage(Regex.Match(Site.GetPage("/FamilyFee/FamilyFeeHistory"), "action=""([^""]*/PrintAction)""").Groups(1).Value))
    End Sub

    ''' <summary>The history opens the statement page for a month (ShowCriteriaForm), which prints the family's statement
    ''' of that month (the standard format reads the month from Month and Year), and the other formats' page the fields their layouts read.</summary>
    <Fact>
    Public Sub TheStatementIsPrintedFromItsPageForItsMonth()
        Dim d As New AttendanceFeeData
        ' March is posted so the statement has ledger lines to print.
        d.PostMarchFees()
        ' The month and year that the statement's date is built from are refused empty on both pages.
        Dim history = Site.GetPage("/FamilyFee/FamilyFeeHistory")
        Assert.Contains("name=""SelectedMonth"" data-required=""data-required""", history)
        Assert.Contains("name=""SelectedYear"" data-required=""data-required""", history)
        ' The statement page is opened for April 2025 and carries the month and year into its own
        ' fields.
        Dim statement = PageCalls.CallForm(Site, history, "ShowCriteriaForm", "DivisionID", "1", "SelectedMonth", "4", "SelectedYear", "2025")
        Assert.Contains("name=""Month"" data-required=""data-required"" value=""4""", statement)
        Assert.Contains("name=""Year"" data-required=""data-required"" value=""2025""", statement)
        Dim name = CStr(AttendanceFeeData.Scalar("SELECT ""PrimaryLastName"" FROM ""tblFamily"" WHERE ""FamilyID"" = @p0", d.FamilyID))
        ' The standard format's form, whose action names the statement report.
        Dim form = Regex.Match(statement, "<form method=""post"" action=""([^""]*FamilyFeeStatementReport[^""]*)"">.*?</form>", RegexOptions.Singleline)
        Dim fields = FormFields(form.Value).ToList()
        ' The family is filled in; every other field goes back as the form holds it.
        fields(fields.IndexOf("FamilyID") + 1) = d.FamilyID.ToString()
        Dim pdf = Text.Encoding.GetEncoding("iso-8859-1").GetString(Site.FetchBytes(Site.Cookies, WebUtility.HtmlDecode(form.Groups(1).Value), SiteFixture.Form(fields.ToArray())))
        Assert.StartsWith("%PDF", pdf)
        Assert.Contains(name, pdf)
        ' The standard statement covers all of April, printed as M/d/yyyy.
        Assert.Contains("(From 4/1/2025 To 4/30/2025)", pdf)
        ' The other formats' page offers what their layouts read: GARNEVIA (17) the remittance instructions saved on the page and
        ' the due date it parses, refused empty; SELVITOR (8) its header and the due date, and the start that it converts, refused empty.
        Dim reopen = Function() PageCalls.CallForm(Site, history, "ShowCriteriaForm", "DivisionID", "1", "SelectedMonth", "4", "SelectedYear", "2025")
        Try
            ' Switching the statement option in the table changes which format's page opens.
            AttendanceFeeData.Execute("UPDATE ""tlkpOption"" SET ""OptionValue"" = '17' WHERE ""OptionName"" = 'FamilyFeeStatement'")
            ' SaveReport stores the instructions, and the reopened page shows them in its field.
            PageCalls.CallForm(Site, reopen(), "SaveReport", "remittanceInstructions", "Pay at the desk")
            statement = reopen()
            Assert.Contains("name=""remittanceInstructions"" value=""Pay at the desk""", statement)
            Assert.Contains("name=""DueDate"" data-required=""data-required""", statement)
            ' The report's answer carries the saved instructions as a PDF string.
            Assert.Contains("(Pay at the desk)", PageCalls.CallForm(Site, statement, "FamilyFeeStatementReport", "FamilyID", d.FamilyID.ToString(), "DueDate", "05/15/2025"))
            AttendanceFeeData.Execute("UPDATE ""tlkpOption"" SET ""OptionValue"" = '8' WHERE ""OptionName"" = 'FamilyFeeStatement'")
            ' SELVITOR's procedure gives the tear-off comment and the remittance name saved on its page.
            PageCalls.CallForm(Site, reopen(), "SaveReport", "tearOffComment", "Tear here", "remittanceName", "Fee office")
            statement = reopen()
            Assert.Contains("name=""StartDate"" data-required=""data-required""", statement)
            Dim selvitor = PageCalls.CallForm(Site, statement, "FamilyFeeStatementReport", "FamilyID", d.FamilyID.ToString(), "DueDate", "05/15/2025")
            ' SELVITOR's report carries the due date and both saved texts.
            For Each s In {"(5/15/2025)", "(Tear here)", "(Fee office)"}
                Assert.Contains(s, selvitor)
            Next
        Finally
            ' The option is set back to '0' whatever it held before the test, and every statement
            ' setting row is removed.
            AttendanceFeeData.Execute("UPDATE ""tlkpOption"" SET ""OptionValue"" = '0' WHERE ""OptionName"" = 'FamilyFeeStatement'")
            AttendanceFeeData.Execute("DELETE FROM ""tblFamilyFeeStatementSetting""")
        End Try
    End Sub

    <Fact>
    Public Sub AnAdjustmentForAChangedIncomeIsCalculatedAndPosted()
        Dim d As New AttendanceFeeData
        d.PostMarchFees()
        d.SetIncome(5000)
        Dim criteria As String() = {"divisionID", "1", "familyID", d.FamilyID, "startDate", "03/01/2025", "stopDate", "03/31/2025", "variable", "0", "transactionDate", "05/01/2025"}
        Assert.Contains("Accounting closing date: </p>", Site.GetPage("/FamilyFee/FamilyFeeAdjustment"))
        Assert.Contains("""result"":true", Site.Post(Button("/FamilyFee/FamilyFeeAdjustment", "Calculate"), criteria))
        Assert.Equal("105.00", Value(Site.GetPage("/FamilyFee/FamilyFeeAdjustment/List?" & SiteFixture.Form(criteria)), "grandtotal"))
        ' Clear removes the family's adjustment results.
        Assert.Contains("""result"":true", Site.Post(Button("/FamilyFee/FamilyFeeAdjustment", "Clear"), criteria))
        Assert.Equal(0, Count("SELECT count(*) FROM ""tblFamilyFeeAdjustmentResult"" WHERE ""FamilyID"" = @p0", d.FamilyID))
        ' Calculated again after the clear so that there is something to post.
        Site.Post("/FamilyFee/FamilyFeeAdjustment/Calculate", criteria)
        Assert.Contains("""result"":true", Site.Post("/FamilyFee/FamilyFeeAdjustment/Post", criteria))
        ' 84 + 105 = 189, March's fee at the new income.
        Assert.Equal(189D, d.Balance())
        ' Posted under the adjustment type, it is counted by the next Calculate, which offers it no more.
        Site.Post("/FamilyFee/FamilyFeeAdjustment/Calculate", criteria)
        ' Nothing is left to adjust once the adjustment is posted.
        Assert.Equal("0.00", Value(Site.GetPage("/FamilyFee/FamilyFeeAdjustment/List?" & SiteFixture.Form(criteria)), "grandtotal"))
    End Sub

    <Fact>
    Public Sub APostedTransactionIsVoidedFromHistory()
        Dim d As New AttendanceFeeData
        Dim invoice = d.PostMarchFees()
        ' The history summary of this family only, with criteria as the screen sends them.
        Dim search = $"/FamilyFee/FamilyFeeHistory/ShowSummary?divisionID=0&familyID={d.FamilyID}&dataSource=1&balanceType=0&familyTerminationStatus=2&void=2&agencyID=0&limitToProgram=false"
        Dim summary = Site.GetPage(search)
        ' The balance shown with no decimals.
        Assert.Equal("84", Value(summary, "balance"))
        Dim voidForm = Regex.Match(summary, "<form (?:data-call )?method=""post"" action=""([^""]*VoidTransaction)"">.*?</form>", RegexOptions.Singleline)
        ' The void form posts its own fields; result 1 means the line was voided.
        Assert.Contains("""result"":1", Site.Post(voidForm.Groups(1).Value, FormFields(voidForm.Value)))
        Assert.Equal("0", Value(Site.GetPage(search), "balance"))
        ' Voided lines are left out of Balance, so the ledger sum is 0.
        Assert.Equal(0D, d.Balance())
    End Sub

    ''' <summary>The history offers its Add; a line added asks its transaction type, which the ledger's key requires, and is
    ''' stored under it with an invoice of its own (number and date), whose Detail shows the line and whose Void voids it alone.</summary>
    <Fact>
    Public Sub ALineAddedToTheHistoryIsStoredUnderItsTransactionTypeAndInvoice()
        Dim d As New AttendanceFeeData
        Dim march = d.PostMarchFees()
        Dim search = $"/FamilyFee/FamilyFeeHistory/ShowSummary?divisionID=0&familyID={d.FamilyID}&dataSource=1&balanceType=0&familyTerminationStatus=2&void=2&agencyID=0&limitToProgram=false"
        ' The Add link for this family, decoded because its href holds &amp;.
        Dim add = Site.GetPage(WebUtility.HtmlDecode(Regex.Match(Site.GetPage(search), "href=""([^""]*/Add\?familyID=" & d.FamilyID & ")""").Groups(1).Value))
        Assert.Contains("name=""TransactionTypeID""", add)
        ' Code '01' is matched exactly here, without trim.
        Dim feeType = AttendanceFeeData.Scalar("SELECT ""TransactionTypeID"" FROM ""tlkpTransactionType"" WHERE ""TransactionTypeCode"" = '01'").ToString()
        Dim careTime = AttendanceFeeData.Scalar("SELECT min(""CareTimeID"") FROM ""tlkpCareTime""").ToString()
        PageCalls.CallForm(Site, add, "/Create", "ChildID", d.ChildID.ToString(), "ProgramID", d.ProgramID.ToString(), "ProviderID", d.ProviderID.ToString(), "StartDate", "03/01/2025",
                           "StopDate", "03/31/2025", "CareTimeID", careTime, "RateTypeID", "2", "Rate", "4", "Units", "21", "Total", "84", "TransactionTypeID", feeType)
        ' March's 84 plus the added line's 84.
        Assert.Equal(168D, d.Balance())
        ' The ledger line that is not March's, so it belongs to the added line's own invoice.
        Dim line = AttendanceFeeData.Row("SELECT ""InvoiceID"", ""InvoiceDate"" FROM ""tblARLedger"" WHERE ""FamilyID"" = @p0 AND ""InvoiceID"" <> @p1", d.FamilyID, march)
        ' The added line's invoice is dated today.
        Assert.Equal(Date.Today, CDate(line(1)))
        ' The summary row of that invoice, found by its number in the first cell.
        Dim row = Regex.Match(Site.GetPage(search), "<tr class=""summary""><td>" & line(0).ToString() & "</td>.*?</tr>", RegexOptions.Singleline).Value
        ' The invoice's Detail shows the added line, whose stop date is the end of March.
        Assert.Contains("<td>03/31/2025</td>", Site.GetPage(WebUtility.HtmlDecode(Regex.Match(row, "href=""([^""]*/Detail[^""]*)""").Groups(1).Value)))
        Dim voidForm = Regex.Match(row, "<form (?:data-call )?method=""post"" action=""([^""]*VoidTransaction)"">.*?</form>", RegexOptions.Singleline)
        Assert.Contains("""result"":1", Site.Post(voidForm.Groups(1).Value, FormFields(voidForm.Value)))
        ' Only the added line's invoice is voided; March's 84 remains.
        Assert.Equal(84D, d.Balance())
    End Sub

    <Fact>
    Public Sub ProjectedFeesListOverADateRange()
        Dim d As New AttendanceFeeData
        ' The family screen runs the projection where the option is on.
        Site.Post("/Utilities/SystemOption/UpdateOptions", "OptionCategory", "General", "Enable9600FamilyFeeProjection", "1")
        Try
            ' The answer is not checked; the call only leaves the projection rows the list below
            ' reads.
            Site.GetPage($"/CaseManagement/Family/FamilyFeeProjectionResult?FamilyID={d.FamilyID}&EffectiveDate=03/01/2025&CalledByNOA=0")
        Finally
            Site.Post("/Utilities/SystemOption/UpdateOptions", "OptionCategory", "General", "Enable9600FamilyFeeProjection", "0")
        End Try
        ' The family that ListByDateRange takes as an Integer, and its dates, are refused empty on the page.
        Dim index = Site.GetPage("/FamilyFee/FamilyFeeProjectionResult")
        ' FamilyID is required on the page.
        Assert.Contains("<input name=""FamilyID"" data-required=""data-required"" />", index)
        Assert.Matches("(?s)name=""StartDate"" data-required=""data-required"".*name=""StopDate"" data-required=""data-required""", index)
        Dim page = Site.GetPage($"/FamilyFee/FamilyFeeProjectionResult/ListByDateRange?FamilyID={d.FamilyID}&StartDate=03/01/2025&StopDate=03/31/2025")
        ' The March projection lines total 21 × 4 = 84.00.
        Assert.Equal("84.00", Value(page, "linestotal"))
        ' A line opens and saves by the key that the inherited Edit(id) and Update(id) take.
        Dim edit = Site.GetPage(WebUtility.HtmlDecode(Regex.Match(page, "href=""([^""]*/Edit\?[^""]*)"">Edit<").Groups(1).Value))
        Dim fields = FormFields(edit)
        ' Only Total changes; the line is posted back to the edit form's own action.
        fields(Array.IndexOf(fields, "Total") + 1) = "90.00"
        ' The update answers the new total.
        Assert.Equal("90.00", Value(Site.Post(Regex.Match(edit, "<form method=""post"" action=""([^""]*)""").Groups(1).Value, fields), "total"))
    End Sub
    ''' <summary>With the MOT calculation on (EnableMOTCalculation 1): the family screen's projection runs spCalc_MOT,
    ''' which projects the family's fees (84.00 in March) as the projection without it does, and leaves the fee entry's results.</summary>
    <Fact>
    Public Sub ProjectionWithTheMOTCalculationCalculatesTheFees()
        Dim d As New AttendanceFeeData
        Dim options = {"Enable9600FamilyFeeProjection", "EnableMOTCalculation"}
        ' Current values, Nothing for an option that has no row, so each can be put back as it
        ' was.
        Dim before = options.Select(Function(o) AttendanceFeeData.Scalar("SELECT ""OptionValue"" FROM ""tlkpOption"" WHERE ""OptionName"" = @p0", o)).ToArray()
        For Each o In options
            ' Deleted and then inserted as '1', which works whether the option row existed or not.
            AttendanceFeeData.Execute("DELETE FROM ""tlkpOption"" WHERE ""OptionName"" = @p0; INSERT INTO ""tlkpOption"" (""OptionName"", ""OptionValue"") VALUES (@p0, '1')", o)
        Next
        Try
            Site.GetPage($"/CaseManagement/Family/FamilyFeeProjectionResult?FamilyID={d.FamilyID}&EffectiveDate=03/01/2025&CalledByNOA=0")
        Finally
            For i = 0 To 1
                AttendanceFeeData.Execute("DELETE FROM ""tlkpOption"" WHERE ""OptionName"" = @p0", options(i))
                ' Reinserted only when the option had a row before; otherwise it is left absent.
                If before(i) IsNot Nothing Then AttendanceFeeData.Execute("INSERT INTO ""tlkpOption"" (""OptionName"", ""OptionValue"") VALUES (@p0, @p1)", options(i), before(i))
            Next
        End Try
        ' Only the March lines are summed, those starting before April: 21 × 4 = 84.
        Assert.Equal(84D, CDec(AttendanceFeeData.Scalar("SELECT sum(""Total"") FROM ""tblFamilyFeeProjectionResult"" WHERE ""FamilyID"" = @p0 AND ""StartDate"" < '2025-04-01'", d.FamilyID)))
        ' The fee entry's result table is left without rows for the family. count(*) is a Long,
        ' hence 0L.
        Assert.Equal(0L, AttendanceFeeData.Scalar("SELECT count(*) FROM ""tblFamilyFeeResult"" WHERE ""FamilyID"" = @p0", d.FamilyID))
    End Sub
End Class

''' <summary>The calculations the attendance and fee screens rest on, run through the procedures as the repositories call them.</summary>
Public Class AttendanceFeeCalculationTests

    ''' <summary>
    ''' Takes no fixture and no site: it calls the database functions the repositories call.
    ''' </summary>
    <Fact>
    Public Sub AttendanceDefaultsToTheScheduledDaysAndCountsUnexcusedAbsencesInTheFiscalYear()
        ' 7 hours a day for this scenario.
        Dim d As New AttendanceFeeData(7)
        ' The default attendance answers 31, one for each day of March.
        Assert.Equal(31, CInt(AttendanceFeeData.Scalar("SELECT ""AttendanceEntry_Default""(@p0, @p1, NULL, @p2, @p3)", d.ChildID, d.ProviderID, AttendanceFeeData.MarchStart, AttendanceFeeData.MarchStop)))
        ' Detail rows only on the 21 scheduled weekdays.
        Assert.Equal(21L, AttendanceFeeData.Scalar("SELECT count(*) FROM ""tblAttendanceDetail"" x JOIN ""tblAttendance"" a ON a.""AttendanceID"" = x.""AttendanceID"" WHERE a.""ChildID"" = @p0", d.ChildID))
        ' 21 days × 7 hours = 147.
        Assert.Equal(147D, CDec(AttendanceFeeData.Scalar("SELECT sum(""TotalHours"") FROM ""tblAttendance"" WHERE ""ChildID"" = @p0", d.ChildID)))
        ' An unexcused (UP) absence already on file in the fiscal year, one of another type, and one before 1 July.
        Dim up = CInt(AttendanceFeeData.Scalar("INSERT INTO ""tlkpAbsenceType"" (""AbsenceType"",""AbsenceTypeCode"",""Excused"",""AbsenceTypeInactive"") VALUES ('Unexcused','UP',false,false) RETURNING ""AbsenceTypeID"""))
        Dim sick = CInt(AttendanceFeeData.Scalar("INSERT INTO ""tlkpAbsenceType"" (""AbsenceType"",""AbsenceTypeCode"",""Excused"",""AbsenceTypeInactive"") VALUES ('Sick','S',true,false) RETURNING ""AbsenceTypeID"""))
        ' UP on 3 and 4 February (two days), sick on 10 February, and UP on 28 June 2024.
        AttendanceFeeData.Execute("INSERT INTO ""tblChildAbsence"" (""AbsenceTypeID"",""ChildID"",""AbsenceStartDate"",""AbsenceStopDate"") VALUES (@p1,@p0,'2025-02-03','2025-02-04'),(@p2,@p0,'2025-02-10','2025-02-10'),(@p1,@p0,'2024-06-28','2024-06-28')", d.ChildID, up, sick)
        ' 2 UP days on file plus the day checked = 3. The June day does not count.
        Assert.Equal(3, CInt(AttendanceFeeData.Scalar("SELECT ""Total"" FROM ""AttendanceEntry_ValidateUnexcused""(@p0, @p1, @p2)", d.ChildID, New Date(2025, 3, 5), up)))
        ' For the sick type: 1 day on file plus the day checked = 2.
        Assert.Equal(2, CInt(AttendanceFeeData.Scalar("SELECT ""Total"" FROM ""AttendanceEntry_ValidateUnexcused""(@p0, @p1, @p2)", d.ChildID, New Date(2025, 3, 5), sick)))
        ' Hours on a day the child is absent fail the logic check.
        AttendanceFeeData.Execute("SELECT ""sfrmAttendanceEntry_Absence""(@p0, @p1, @p2)", d.ChildID, New Date(2025, 3, 5), sick)
        ' March 5 is returned as the day whose hours conflict with the recorded absence.
        Assert.Equal(New Date(2025, 3, 5), CDate(AttendanceFeeData.Scalar("SELECT ""AttendanceDate"" FROM ""AttendanceEntryValidate""(@p0, @p1, @p2, @p3)", d.ChildID, d.ProviderID, AttendanceFeeData.MarchStart, AttendanceFeeData.MarchStop)))
    End Sub

    Private Shared Function MarchFee(d As AttendanceFeeData) As Object()
        ' The fee for March with every other argument NULL; Row gives Nothing when the function
        ' returns no row.
        Return AttendanceFeeData.Row("SELECT ""Rate"", ""Units"", ""Total"" FROM ""FamilyFee_Compute""(@p0, NULL, NULL, NULL, NULL, NULL, NULL, @p1, @p2)", d.FamilyID, AttendanceFeeData.MarchStart, AttendanceFeeData.MarchStop)
    End Function

    <Fact>
    Public Sub TheFeeTakesTheIncomeBracketAndTheFullOrPartTimeRateAndNothingWhenWaived()
        ' At 5 hours the fee is taken at the part-time rate and at 6 hours at the full-time rate.
        Dim partTime As New AttendanceFeeData(5), fullTime As New AttendanceFeeData(6)
        ' 3500 bracket: 4 a day × 21 = 84.
        Assert.Equal({4D, 21D, 84D}, MarchFee(partTime).Select(Function(v) CDec(v)).ToArray())
        ' 8 a day × 21 = 168.
        Assert.Equal({8D, 21D, 168D}, MarchFee(fullTime).Select(Function(v) CDec(v)).ToArray())
        partTime.SetIncome(2999)
        ' Below the lowest bracket of 3000 there is no fee row.
        Assert.Null(MarchFee(partTime))
        fullTime.SetIncome(5000)
        ' An income of exactly 5000 takes the 5000 bracket's full-time 18: 18 × 21 = 378.
        Assert.Equal(378D, CDec(MarchFee(fullTime)(2)))
        AttendanceFeeData.Execute("UPDATE ""tblFamily"" SET ""WaiveFee"" = true WHERE ""FamilyID"" = @p0", fullTime.FamilyID)
        ' A waived family gets no fee row.
        Assert.Null(MarchFee(fullTime))
    End Sub

    <Fact>
    Public Sub AReceiptIsAppliedToTheOldestInvoicesFirstAndPostedAgainstThem()
        Dim d As New AttendanceFeeData
        Dim march = d.PostMarchFees()
        ' The schedule is extended through April so that April can be calculated and posted.
        AttendanceFeeData.Execute("UPDATE ""tblSchedule"" SET ""StopDate"" = '2025-04-30' WHERE ""ScheduleID"" = @p0", d.ScheduleID)
        ' April's fees are calculated, queued and posted under a 1 May invoice date.
        AttendanceFeeData.Execute("SELECT ""spCalc""(""criOption"" => 3, ""criFamilyID"" => @p0, ""criStartDate"" => '2025-04-01', ""criStopDate"" => '2025-04-30', ""criUserID"" => 1), ""spAR_InsertFee""(""criFamilyID"" => @p0, ""criUserID"" => 1), ""spAR_InsertLedger""(""criFamilyID"" => @p0, ""criInvoiceDate"" => '2025-05-01')", d.FamilyID)
        Dim april = CInt(AttendanceFeeData.Scalar("SELECT max(""InvoiceID"") FROM ""tblARLedger"" WHERE ""FamilyID"" = @p0", d.FamilyID))
        Assert.Equal(172D, d.Balance()) ' 84 for March, 22 April weekdays at 4
        ' A receipt of 100 is auto-applied under this reference.
        AttendanceFeeData.Execute("SELECT ""sfrmCashReceiptEntry_AutoApply_NET""(@p0, '2025-05-10', (SELECT min(""TransactionTypeID"") FROM ""tlkpTransactionType"" WHERE trim(""TransactionTypeCode"") = '02'), NULL, @p1, 100, 1)", d.FamilyID, "R" & d.FamilyID)
        Dim applied = AttendanceFeeData.Row("SELECT sum(""AppliedAmount"") FILTER (WHERE ""InvoiceID"" = @p1), sum(""AppliedAmount"") FILTER (WHERE ""InvoiceID"" = @p2) FROM ""tblCashReceiptResult"" WHERE ""FamilyID"" = @p0", d.FamilyID, march, april)
        ' Applied amounts are stored negative: the older March invoice takes its full 84, and
        ' April takes the remaining 16.
        Assert.Equal({-84D, -16D}, {CDec(applied(0)), CDec(applied(1))})
        ' Nothing of the 100 remains.
        Assert.Equal(0D, CDec(AttendanceFeeData.Scalar("SELECT * FROM ""sfrmCashReceiptEntry_TransactionAmountRemaining""(@p0, @p1, 100)", d.FamilyID, "R" & d.FamilyID)))
        ' Posting the applied receipt puts it on the ledger.
        AttendanceFeeData.Execute("SELECT ""spAR_InsertReceipt""(NULL, 1)")
        ' 172 − 100 = 72.
        Assert.Equal(72D, d.Balance())
    End Sub
End Class

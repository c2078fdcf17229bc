Imports System.Net
Imports System.Text.RegularExpressions

''' <summary>
''' The Setup screens over HTTP on the started site, as a user goes through them: the
''' screen's Add form (the shared templates) is filled and posted, the new row shows in the screen's list,
''' its Edit form changes it and Delete removes it.
''' </summary>
<Collection("Site")>
Public Class SetupScreenTests
    Private ReadOnly Site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.Site = site
    End Sub

    <Theory>
    <InlineData("AbsenceType")>
    <InlineData("AccountCode", Nothing, Nothing, "Program Provider")>
    <InlineData("AgeBracket")>
    <InlineData("AgeGroup")>
    <InlineData("BankAccount")>
    <InlineData("AttendanceSheetStatus")>
    <InlineData("AttendanceSheetStatusGroup")>
    <InlineData("AttendanceSheetStatusGroupProgram", "AttendanceSheetStatusGroup", Nothing, "Program")>
    <InlineData("AttendanceSheetText")>
    <InlineData("BillingCategory")>
    <InlineData("CareTime")>
    <InlineData("CaseNumber")>
    <InlineData("CertificateReportType")>
    <InlineData("CertificateText")>
    <InlineData("ChildStatus")>
    <InlineData("ComplianceTask")>
    <InlineData("ContactType")>
    <InlineData("DirectDepositAccountType")>
    <InlineData("Division")>
    <InlineData("DocumentCategory")>
    <InlineData("EducationLevel")>
    <InlineData("Eligibility")>
    <InlineData("Employer", "IndustryType")>
    <InlineData("Ethnicity")>
    <InlineData("FamilyFeeDescription")>
    <InlineData("FamilyFeeSchedule", "FamilyFeeDescription", "/ListContentByEffectiveDate?IsNew=false&Size=0&EffectiveDate=01/01/2026&DescriptionID=")>
    <InlineData("FamilyMember")>
    <InlineData("FamilyNOACategory")>
    <InlineData("FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument")>
    <InlineData("FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument")>
    <InlineData("FamilyNOATemplate", "FamilyNOACategory", Nothing, "Program")>
    <InlineData("FamilyRequiredDocument")>
    <InlineData("FamilyStatus")>
    <InlineData("FixedFeeType")>
    <InlineData("FoodProgramEligibility", "FoodProgramEligibilityStatus")>
    <InlineData("FoodProgramEligibilityStatus")>
    <InlineData("FullTimeCutoff")>
    <InlineData("FullTimeCutoffByProgram", Nothing, Nothing, "Program")>
    <InlineData("Gender")>
    <InlineData("GradeLevel")>
    <InlineData("Holiday")>
    <InlineData("Immunization")>
    <InlineData("IncomeSource")>
    <InlineData("IndustryType")>
    <InlineData("IntakeTransactionType")>
    <InlineData("MaritalStatus")>
    <InlineData("NativeLanguage")>
    <InlineData("NeedStatus")>
    <InlineData("NoCareReason")>
    <InlineData("OtherRateDescription")>
    <InlineData("ParticipantOtherDocumentsST110A")>
    <InlineData("PaymentMethod")>
    <InlineData("PaymentType")>
    <InlineData("PovertyThreshold")>
    <InlineData("Program")>
    <InlineData("ProgramGroup")>
    <InlineData("ProgramGroupProgram", "ProgramGroup", Nothing, "Program")>
    <InlineData("ProviderClassification")>
    <InlineData("ProviderNOATemplate")>
    <InlineData("ProviderNonOperationalDayType")>
    <InlineData("ProviderOtherDocumentsST110A")>
    <InlineData("ProviderRequiredDocument")>
    <InlineData("ProviderStatus")>
    <InlineData("ProviderType")>
    <InlineData("RMRDescription")>
    <InlineData("RMRMultiplier", Nothing, Nothing, "RMRDescription")>
    <InlineData("Race")>
    <InlineData("Rank")>
    <InlineData("RateBook")>
    <InlineData("RateBookDetailDescription", "BillingCategory", Nothing, "Program")>
    <InlineData("RateType")>
    <InlineData("RegionalMarketRate")>
    <InlineData("Relationship")>
    <InlineData("ScheduleMemo")>
    <InlineData("ScheduleStatus")>
    <InlineData("SchoolTrackTemplate")>
    <InlineData("SMSTemplate")>
    <InlineData("SpecialNeed")>
    <InlineData("Specialist")>
    <InlineData("SpecialistUser", Nothing, Nothing, "Specialist")>
    <InlineData("TerminationReason")>
    <InlineData("TransactionType")>
    <InlineData("VendorType")>
    <InlineData("ZipCodeGroup")>
    <InlineData("ZipCodeGroupZipCode", "ZipCodeGroup")>
    Public Sub ScreenAddsListsEditsAndDeletesARow(screen As String, Optional parent As String = Nothing, Optional listedUnderParent As String = Nothing, Optional keys As String = Nothing)
        Dim path = "/Setup/" & screen
        Dim tag = "T" & DateTime.Now.ToString("HHmmssfff")
        Dim add = Site.GetPage(path & "/Add")
        Dim fields = Filled(add, tag, tag)
        ' The market rate's keys are typed in: they name an age bracket, provider type and RMR that exist.
        If screen = "RegionalMarketRate" Then
            For Each k In {({"AgeBracketID", "tlkpAgeBracket", "AgeBracketId", """AgeBracket"", ""MinAge"", ""MaxAge""", "'Any', 90, 99"}),
                           ({"ProviderTypeID", "tlkpProviderType", "ProviderTypeID", """ProviderType"", ""ProviderTypeExempt""", "'Any', false"}),
                           ({"RMRDescriptionID", "tlkpRMRDescription", "RMRDescriptionID", """RMRDescription""", "'Any'"})}
                fields(Array.IndexOf(fields, k(0)) + 1) = AttendanceFeeData.Scalar($"WITH n AS (INSERT INTO ""{k(1)}"" ({k(3)}) SELECT {k(4)} WHERE NOT EXISTS " &
                    $"(SELECT 1 FROM ""{k(1)}"") RETURNING ""{k(2)}"") SELECT coalesce((SELECT ""{k(2)}"" FROM n), (SELECT min(""{k(2)}"") FROM ""{k(1)}""))").ToString()
            Next
        End If
        ' A new age bracket may not overlap another: it takes the ages above those of the brackets other tests left.
        If screen = "AgeBracket" Then
            Dim above = CInt(AttendanceFeeData.Scalar("SELECT ceil(coalesce(max(""MaxAge""), 0)) + 1 FROM ""tlkpAgeBracket"""))
            fields(Array.IndexOf(fields, "MinAge") + 1) = above.ToString()
            fields(Array.IndexOf(fields, "MaxAge") + 1) = (above + 1).ToString()
        End If
        Dim AddOn = Function(other As String)
                        Dim otherAdd = Site.GetPage("/Setup/" & other & "/Add")
                        Return Regex.Match(Site.Post(FormAction(otherAdd), Filled(otherAdd, tag, tag)), "/Setup/" & other & "/Edit/(\d+)\?").Groups(1).Value
                    End Function
        ' The rows that the screen's keys name (a program, provider, RMR description, specialist) are made first on their own screens.
        For Each key In If(keys, "").Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            fields(Array.IndexOf(fields, key & "ID") + 1) = If(key = "Provider", ChildProviderData.NewProvider(Site, "Provider " & tag).ToString(), AddOn(key))
        Next
        Dim parentId As String = Nothing
        If parent IsNot Nothing Then
            ' A row that the screen lists only with its parent (joined in the list's query) gets a new parent row.
            parentId = AddOn(parent)
            fields(Array.IndexOf(fields, parent & "ID") + 1) = parentId
        End If
        Dim created = Site.Post(FormAction(add), fields)
        Dim id = Regex.Match(created, path & "/Edit/(\d+)\?").Groups(1).Value
        Assert.True(id <> "", "Create did not show the new row: " & created)
        ' A list of many pages is read where it shows the parent's rows alone.
        Dim list = path & If(listedUnderParent Is Nothing, "", listedUnderParent & parentId)
        Assert.Contains(path & "/Edit/" & id & "?", Site.GetPage(list))

        Dim edit = Site.GetPage(path & "/Edit/" & id)
        Dim changed = Filled(edit, tag, tag & "E")
        Dim updated = Site.Post(FormAction(edit), changed)
        Assert.DoesNotContain("class=""error""", updated)
        If changed.Contains(tag & "E") Then Assert.Contains(tag & "E", updated)

        Assert.Contains("successfully deleted", Site.Post(path & "/Delete/" & id))
        Assert.DoesNotContain(path & "/Edit/" & id & "?", Site.GetPage(list))
        If parent IsNot Nothing Then Site.Post("/Setup/" & parent & "/Delete/" & parentId)
    End Sub

    <Fact>
    Public Sub AddWithoutRequiredFieldsIsRefusedWithTheValidatorsMessages()
        ' VendorTypeValidator adds its rules to the list that its base validator starts.
        Dim refused = Site.Post("/Setup/VendorType/Create", "Name", "", "Code", "C1", "GLNumber", "")
        Assert.Contains("<h2>Add Vendor Type</h2>", refused)
        Assert.Contains("<li>You must enter a name.</li>", refused)
        Assert.Contains("<li>You must enter a GL Number.</li>", refused)
        Assert.DoesNotContain("<li>You must enter a code.</li>", refused)
    End Sub

    <Fact>
    Public Sub SchoolDistrictIsAddedRenamedFoundAndDeletedThroughItsCriteria()
        Dim name = "District " & DateTime.Now.ToString("HHmmssfff")
        Dim saved = Site.Post("/Setup/SchoolDistrict/SaveSchoolDistrict", "Mode", "Add", "DistrictID", "0", "DistrictName", name)
        Dim id = Regex.Match(saved, """DistrictID"":(\d+)").Groups(1).Value
        Assert.Contains("value=""" & name & """", Site.GetPage("/Setup/SchoolDistrict/Index/" & id))

        Site.Post("/Setup/SchoolDistrict/SaveSchoolDistrict", "Mode", "Edit", "DistrictID", id, "DistrictName", name & "E")
        Assert.Contains("<td>" & name & "E</td>", Site.GetPage("/Setup/SchoolDistrict/Search?id=&Name=" & Uri.EscapeDataString(name)))

        ' The school's form shows the district's name as its ID is typed.
        Assert.Contains("""name"":""" & name & "E""", Site.Fill(Site.GetPage("/Setup/School/Add"), "SchoolDistrictID", id))
        ' The district goes with its own vacation.
        AttendanceFeeData.Execute("INSERT INTO ""tlkpSchoolDistrictVacation"" (""SchoolDistrictID"", ""Description"") VALUES (@p0, 'Break')", CInt(id))
        Site.Post("/Setup/SchoolDistrict/DeleteSchoolDistrict", "DistrictID", id)
        Assert.DoesNotContain(name, Site.GetPage("/Setup/SchoolDistrict"))
        Assert.Equal(0L, CLng(AttendanceFeeData.Scalar("SELECT (SELECT count(*) FROM ""tlkpSchoolDistrict"" WHERE ""SchoolDistrictID"" = @p0) + " &
            "(SELECT count(*) FROM ""tlkpSchoolDistrictVacation"" WHERE ""SchoolDistrictID"" = @p0)", CInt(id))))
        ' A district added from the list's Add gets its key as the screen's Add gives it (it was stored under 0).
        Dim add = Site.GetPage(WebUtility.HtmlDecode(Regex.Match(Site.GetPage("/Setup/SchoolDistrict/List"), "<a href=""([^""]*/Add[^""]*)"">Add</a>").Groups(1).Value))
        Dim listed = Regex.Match(Site.Post(FormAction(add), "Name", name), "/Setup/SchoolDistrict/Edit/(\d+)\?").Groups(1).Value
        Assert.True(CInt(listed) > CInt(id), listed)
    End Sub

    <Fact>
    Public Sub RankScheduleIsCopiedToAnotherEffectiveDate()
        Dim source = New Date(2000 + DateTime.Now.Second Mod 50, 1, 1)
        Dim destination = source.AddMonths(6)
        ' The date's list offers its add (AddRank) and the deletion of its schedule (DeleteRankSchedule, in place).
        Dim List = Function(effective As Date) Site.GetPage("/Setup/Rank/ListByEffectiveDate?parentId=0&EffectiveDate=" & effective.ToString("MM/dd/yyyy"))
        Dim add = SendForm(List(source), "Rank/AddRank", False)
        Assert.Contains("value=""" & source.ToString("MM/dd/yyyy") & " 00:00:00""", add)
        Site.Post(FormAction(add), "EffectiveDate", source.ToString("MM/dd/yyyy"), "FamilySize", "7", "FamilyIncome", "4321", "Percentile", "5", "Value", "2")

        Site.Post("/Setup/Rank/CopyRankSchedule", "SourceDate", source.ToString("MM/dd/yyyy"), "DestinationDate", destination.ToString("MM/dd/yyyy"))
        Assert.Contains("<td>4321.0000</td>", Site.GetPage("/Setup/Rank/ListByEffectiveDate?EffectiveDate=" & destination.ToString("MM/dd/yyyy")))

        For Each effective In {source, destination}
            Assert.Equal("The entry was successfully deleted.", SendForm(List(effective), "Rank/DeleteRankSchedule", True))
            Assert.DoesNotContain("<td>4321.0000</td>", List(effective))
        Next
    End Sub

    ''' <summary>A description's fee schedule of a date, chosen on its page (the descriptions listed, their dates
    ''' filled), a fee added through its Add link, listed in place, and the schedule deleted.</summary>
    <Fact>
    Public Sub FeeScheduleOfADateIsChosenAddedToListedAndDeleted()
        Dim tag = TestData.UniqueText()
        Dim description = Regex.Match(Site.Post("/Setup/FamilyFeeDescription/Create?parentId=0", "Name", "Scale " & tag), "/Setup/FamilyFeeDescription/Edit/(\d+)\?").Groups(1).Value
        Dim page = Function() Site.GetPage("/Setup/FamilyFeeSchedule/ListByEffectiveDate?DescriptionID=" & description & "&EffectiveDate=01/01/2031&IsNew=false")
        Dim list = page()
        Assert.Contains("<option value=""" & description & """>Scale " & tag & "</option>", list)
        Dim add = Site.GetPage(WebUtility.HtmlDecode(Regex.Match(list, "href=""([^""]*/AddFee\?[^""]*)""").Groups(1).Value))
        Site.Post(FormAction(add), "EffectiveDate", "01/01/2031", "FamilyFeeDescriptionID", description, "FamilySize", "3", "FamilyIncome", "2500", "HourlyFee", "1", "RateTypeID", "1", "Percentile", "0")
        list = page()
        Assert.Contains("<td>2500.0000</td>", list)
        Dim dates = Regex.Match(list, "data-fill=""([^""]+)""[^>]*data-on=""DescriptionID""").Groups(1).Value
        Assert.Contains("1/1/2031", Site.GetPage(dates & "?DescriptionID=" & description))
        Dim delete = Regex.Match(list, "<form data-call method=""post"" action=""([^""]+)"">\s*<input type=""hidden"" name=""DescriptionID"" value=""(\d+)"" /><input type=""hidden"" name=""EffectiveDate"" value=""([^""]+)""")
        Assert.Contains("successfully deleted", Site.Post(delete.Groups(1).Value, "DescriptionID", delete.Groups(2).Value, "EffectiveDate", delete.Groups(3).Value))
        Assert.DoesNotContain("<td>2500.0000</td>", page())
    End Sub

    ''' <summary>A care time saved with hours that overlap another's is flagged on the care times' list (DateRangeOverlap).</summary>
    <Fact>
    Public Sub ACareTimeWhoseHoursOverlapAnothersIsFlaggedOnTheList()
        Dim tag = "T" & DateTime.Now.ToString("HHmmssfff")
        For Each hours In {({"300", "302"}), ({"301", "303"})}
            Site.Post("/Setup/CareTime/Create?parentId=0", "Code", tag, "Name", tag & hours(0), "HoursStart", hours(0), "HoursStop", hours(1))
        Next
        Assert.Contains("The hours overlap another care time.", Site.GetPage("/Setup/CareTime"))
    End Sub

    ''' <summary>A care time saved from its edit form is not compared with itself (Update leaves out form("CareTimeID")).</summary>
    <Fact>
    Public Sub ACareTimeSavedUnchangedFromItsEditFormIsNotFlagged()
        Dim tag = "T" & DateTime.Now.ToString("HHmmssfff")
        ' Hours above those of the care times that other tests left.
        Dim above = CInt(AttendanceFeeData.Scalar("SELECT ceil(coalesce(max(""HoursStop""), 0)) + 1 FROM ""tlkpCareTime"""))
        Dim created = Site.Post("/Setup/CareTime/Create?parentId=0", "Code", tag, "Name", tag, "HoursStart", above.ToString(), "HoursStop", (above + 1).ToString())
        Dim edit = Site.GetPage(Regex.Match(created, "/Setup/CareTime/Edit/\d+").Value)
        Site.Post(FormAction(edit), Filled(edit, tag, tag))
        Assert.DoesNotContain("The hours overlap another care time.", Site.GetPage("/Setup/CareTime"))
    End Sub

    ''' <summary>The holidays' page lists them by pages (HolidayListContent), its pager opening the next in place (HolidayListContentPage);
    ''' the selector's other year opens in place with its copy (HolidaySelectorDetail, CopyFedsHolidays); the copy to all providers is posted only.</summary>
    <Fact>
    Public Sub HolidaysAreListedByPages()
        Dim tag = TestData.UniqueText()
        Dim add = Site.GetPage(WebUtility.HtmlDecode(Regex.Match(Site.GetPage("/Setup/Holiday"), "href=""([^""]*/Holiday/Add[^""]*)""").Groups(1).Value))
        ' Several dates save a holiday each and open the last one's page.
        Assert.Matches("/Setup/Holiday/Edit/\d+", Site.Post(FormAction(add), "Date", String.Join(",", Enumerable.Range(1, 21).Select(Function(d) "01/" & d.ToString("00") & "/1950")), "Name", tag, "Federal", "false"))
        Dim page = Site.GetPage("/Setup/Holiday")
        Assert.Equal(20, Regex.Matches(page, "/Setup/Holiday/Edit/").Count)
        Dim last = Regex.Matches(Regex.Match(page, "<form data-call method=""get"" [^>]*class=""pages"">.*?</form>", RegexOptions.Singleline).Value, "name=""Page"" value=""(\d+)""").Cast(Of Match)().Last().Groups(1).Value
        Assert.Contains("<td>1/1/1950</td><td>" & tag & "</td>", PageCalls.CallForm(Site, page, "HolidayListContentPage", "Page", last))
        Dim year = PageCalls.CallForm(Site, Site.GetPage("/Setup/Holiday/HolidaySelector"), "HolidaySelectorDetail", "Year", "2031")
        Assert.Contains("<td>12/25/2031</td>", year)
        AttendanceFeeData.Execute("DELETE FROM ""tlkpHoliday"" WHERE ""HolidayDate"" >= '2031-01-01' AND ""HolidayDate"" < '2032-01-01'")
        PageCalls.CallForm(Site, year, "CopyFedsHolidays")
        Assert.Equal(1L, CLng(AttendanceFeeData.Scalar("SELECT count(*) FROM ""tlkpHoliday"" WHERE ""HolidayDate"" = '2031-12-25'")))
        AttendanceFeeData.Execute("DELETE FROM ""tlkpHoliday"" WHERE ""Holiday"" = @p0", tag)
        ' The copy to all providers is the selector's posted form only: a plain link (GET) copies nothing.
        Assert.DoesNotContain("""result"":0", Site.GetPage("/Setup/Holiday/CopyToAllProviders"))
    End Sub

    ''' <summary>A row added to an income scale of a date through its page's Add link, listed there in place, and copied to another date.</summary>
    <Fact>
    Public Sub EligibilityScaleOfADateIsAddedToAndListed()
        Dim list = Function() Site.GetPage("/Setup/FoodProgramEligibility/ListByEffectiveDate?EffectiveDate=07/01/2032&IsNew=false")
        Dim add = Site.GetPage(WebUtility.HtmlDecode(Regex.Match(list(), "href=""([^""]*/AddEligibility\?[^""]*)""").Groups(1).Value))
        Assert.Contains("value=""07/01/2032", add)
        Dim status = AttendanceFeeData.Scalar("INSERT INTO ""tlkpFoodProgramEligibilityStatus"" (""FoodProgramEligibilityStatus"", ""FoodProgramEligibilityStatusCode"") VALUES ('Free', 'F') RETURNING ""FoodProgramEligibilityStatusID""")
        Site.Post(FormAction(add), "EffectiveDate", "07/01/2032", "FamilySize", "4", "IncomeStart", "1", "IncomeStop", "98765", "FoodProgramEligibilityStatusID", status.ToString())
        Assert.Contains("<td>98765.0000</td>", list())
        ' The scale is copied to another date by the copy page's form; a plain link (GET) copies nothing.
        Dim copied = Function() CInt(AttendanceFeeData.Scalar("SELECT count(*) FROM ""tlkpFoodProgramEligibility"" WHERE ""EffectiveDate"" = '2033-07-01'"))
        Dim before = copied()
        Site.GetPage("/Setup/FoodProgramEligibility/CopyEligibilitySchedule?SourceDate=07/01/2032&DestinationDate=07/01/2033")
        Assert.Equal(before, copied())
        Assert.Contains("""success"":-1", PageCalls.CallForm(Site, Site.GetPage("/Setup/FoodProgramEligibility/CopyEligibilityCriteria?EffectiveDate=07/01/2032"), "CopyEligibilitySchedule", "DestinationDate", "07/01/2033"))
        Assert.True(copied() > before)
    End Sub

    ''' <summary>The program search shows a typed ID's name (LookupName), and lists the programs of a display choice in place.</summary>
    <Fact>
    Public Sub ProgramSearchNamesTheIDAndListsByDisplay()
        Dim index = Site.GetPage("/Setup/Program")
        Dim program = AttendanceFeeData.Scalar("SELECT min(""ProgramID"") FROM ""tblProgram""")
        Dim lookup = Regex.Match(index, "data-fill=""([^""]+)""[^>]*data-on=""ProgramID""").Groups(1).Value
        Assert.Contains("""name"":""" & AttendanceFeeData.Scalar("SELECT ""ProgramName"" FROM ""tblProgram"" WHERE ""ProgramID"" = @p0", program).ToString() & """", Site.GetPage(lookup & "?id=" & program.ToString()))
        Dim listing = Regex.Match(index, "<form data-call=""data-call"" method=""get"" action=""([^""]+)""").Groups(1).Value
        Assert.Contains("/Setup/Program/Edit/" & program.ToString() & "?", Site.GetPage(listing & "?Display=2"))
    End Sub

    <Fact>
    Public Sub RateBookRatesOfAnEffectiveDateAreListedAndOpenedByTheirToken()
        Dim tag = TestData.UniqueText()
        Dim book = Regex.Match(Site.Post("/Setup/RateBook/Create?parentId=0", "ProviderID", "", "Name", "Book " & tag), "/Setup/RateBook/Edit/(\d+)\?").Groups(1).Value
        Dim description = Regex.Match(Site.Post("/Setup/RateBookDetailDescription/Create?parentId=0", "Name", "Care " & tag, "FullFee", "false"), "/Setup/RateBookDetailDescription/Edit/(\d+)\?").Groups(1).Value
        Dim detail = Site.Post("/Setup/RateBook/CreateDetailRate", "RateBookID", book, "RateBookDetailID", "0", "DescriptionID", description, "RateBookDetailDisplay", "1", "Mode", "Add", "NewEffectiveDate", "01/01/2036")
        Dim detailID = Regex.Match(detail, "id=""RateBookDetailRate_RateBookDetailID"" name=""RateBookDetailID"" value=""(\d+)""").Groups(1).Value
        Dim ratesPage = "/Setup/RateBook/RateBookDetailRate?RateBookDetailID=" & detailID & "&EffectiveDate=01/01/2036&RateBookDetailDisplay=1"
        ' The rates page adds an age bracket's rates through its Add link (NewDetailRate), whose form holds the detail and date.
        Dim add = Site.GetPage(WebUtility.HtmlDecode(Regex.Match(Site.GetPage(ratesPage), "href=""([^""]*/NewDetailRate\?[^""]*)""").Groups(1).Value))
        Assert.Contains("45.5000", CallForm(Site, add, "SaveRateBookDetailRate", "StartAge", "0", "StopAge", "24", "FullTimeRateDaily", "45.5"))

        ' The rates page renders its listing (RateBookDetailRateListing), whose rows link the token actions.
        Dim rates = Site.GetPage(ratesPage)
        Dim Link = Function(action As String) WebUtility.HtmlDecode(Regex.Match(rates, "href=""(/Setup/RateBook/" & action & "\?TokenID=0.0000_24.0000&[^""]+)""").Groups(1).Value)
        Dim shown = Site.GetPage(Link("ShowRateBookDetailRate"))
        Assert.Contains("45.5", shown)
        Assert.Contains("name=""String_ID"" value=""0.0000_24.0000""", Site.GetPage(Link("EditDetailRate")))
        ' The rate's page edits it through EditDetailRate as well; Delete(id) takes an Integer, so neither page offers it.
        Assert.Contains("name=""String_ID"" value=""0.0000_24.0000""", Site.GetPage(WebUtility.HtmlDecode(Regex.Match(shown, "href=""(/Setup/RateBook/EditDetailRate\?TokenID=0.0000_24.0000&[^""]+)""").Groups(1).Value)))
        Assert.DoesNotContain("/Setup/RateBook/Delete/0.0000_24.0000", rates & shown)
    End Sub

    ''' <summary>The rate book page opens a new detail, its new rate sheet and the detail saved from it in place
    ''' (data-call), each a fragment carrying its rules and forms; the saved detail is deleted from its own form; a book
    ''' from a provider keeps its name.</summary>
    <Fact>
    Public Sub RateBookDetailsOpenInPlaceWithTheirRules()
        Dim tag = TestData.UniqueText()
        Dim book = Regex.Match(Site.Post("/Setup/RateBook/Create?parentId=0", "ProviderID", "", "Name", "Book " & tag), "/Setup/RateBook/Edit/(\d+)\?").Groups(1).Value
        Dim description = Regex.Match(Site.Post("/Setup/RateBookDetailDescription/Create?parentId=0", "Name", "Care " & tag, "FullFee", "false"), "/Setup/RateBookDetailDescription/Edit/(\d+)\?").Groups(1).Value
        ' The description that the details list takes and the book and mode that RateBookModification reads are refused
        ' empty on the page; the book opens for its modification with them.
        Dim index = Site.GetPage("/Setup/RateBook")
        Assert.Contains("<select name=""DescriptionID"" data-required=""data-required""", index)
        Assert.Contains("<input name=""RateBookID"" data-required=""data-required"" /></label> <label>Mode (Add or Edit) <input name=""Mode"" data-required=""data-required"" />", index)
        Assert.Contains("value=""Book " & tag & """", Site.GetPage("/Setup/RateBook/RateBookModification?RateBookID=" & book & "&Mode=Edit"))
        Dim detail = SendForm(index, "RateBook/NewDetail", True, "RateBookID", book, "RateBookDetailID", "0", "RateBookDetailDisplay", "1", "DescriptionID", description)
        Dim sheet = SendForm(detail, "RateBook/NewRateSheet", True)
        Assert.Contains("A valid effective date is required.", WebUtility.HtmlDecode(Regex.Match(sheet, "data-rules=""([^""]*)""").Groups(1).Value))
        Dim saved = SendForm(sheet, "RateBook/CreateDetailRate", True, "Mode", "Add", "NewEffectiveDate", "01/01/2036", "CopyingRates", "false")
        Dim detailID = AttendanceFeeData.Scalar($"SELECT ""RateBookDetailID"" FROM ""tblRateBookDetail"" WHERE ""RateBookID"" = {book}").ToString()
        Assert.Contains("name=""RateBookDetailID"" value=""" & detailID & """", saved)
        Assert.All({detail, sheet, saved}, Sub(fragment) Assert.DoesNotContain("<html", fragment))
        ' Its advanced setting opens in place as the detail offers it, and its form saves the detail's inactive date.
        Dim setting = SendForm(saved, "RateBook/AdvanceSetting", True)
        SendForm(setting, "RateBook/UpdateRateBookDetail", True, "InactiveDate", "06/30/2036")
        Assert.Equal(#6/30/2036#, CDate(AttendanceFeeData.Scalar($"SELECT ""InactiveDate"" FROM ""tblRateBookDetail"" WHERE ""RateBookDetailID"" = {detailID}")))
        ' A book from a provider is saved under the name typed (the view is handed it as ProviderName).
        Dim named = SendForm(SendForm(Site.GetPage("/Setup/RateBook"), "RateBook/RateBookFromProvider", True, "NewRateBook", "true", "RateBookName", "Provider " & tag), "RateBook/SaveRateBook", True)
        Assert.Equal("Provider " & tag, AttendanceFeeData.Scalar($"SELECT ""RateBookName"" FROM ""tblRateBook"" WHERE ""RateBookID"" = {Regex.Match(named, "\d+").Value}").ToString())
        Assert.Contains("""validate"":true", SendForm(saved, "RateBook/DeleteDetailRate", True))
        Assert.Equal(0L, CLng(AttendanceFeeData.Scalar($"SELECT count(*) FROM ""tblRateBookDetail"" WHERE ""RateBookID"" = {book}")))
    End Sub

    ''' <summary>The specialists' page lists a display's specialists in place and opens a specialist's worker
    ''' numbers, showing its active one as its ID is typed; the program group's form names the report format typed.</summary>
    <Fact>
    Public Sub SpecialistPageOpensItsListsAndWorkerNumbers()
        ' An inactive specialist (display 1), first of the list by its name.
        Dim name = "Aaa" & TestData.UniqueText()
        Dim id = Regex.Match(Site.Post("/Setup/Specialist/Create?parentId=0", "FirstName", "Ann", "LastName", name, "AgencyID", "1", "Active", "false"), "/Setup/Specialist/Edit/(\d+)\?").Groups(1).Value
        Dim index = Site.GetPage("/Setup/Specialist")
        Assert.Contains(name, SendForm(index, "Specialist/SpecialistListContent", True, "Display", "1"))
        Assert.Contains("""WorkerNumber"":", Site.Fill(index, "ID", id))
        Assert.Contains("/Setup/SpecialistWorkerNumber?parentId=" & id, SendForm(index, "Specialist/WorkNumbers", False, "ID", id))
        Assert.Contains("""name"":", Site.Fill(Site.GetPage("/Setup/ProgramGroup/Add"), "TimeSheetReportFormatID", "1"))
    End Sub

    ''' <summary>The market rate page opens its new description form in place, and a description's list of a date
    ''' deletes that date's schedule in place.</summary>
    <Fact>
    Public Sub MarketRateDescriptionIsMadeInPlaceAndADatesScheduleDeleted()
        Dim name = "RMR " & TestData.UniqueText()
        Dim form = SendForm(Site.GetPage("/Setup/RegionalMarketRate"), "RegionalMarketRate/OpenRMRDescription", True)
        SendForm(form, "RegionalMarketRate/CreateDescription", True, "Description", name)
        Dim id = AttendanceFeeData.Scalar("SELECT ""RMRDescriptionID"" FROM ""tlkpRMRDescription"" WHERE ""RMRDescription"" = @p0", name).ToString()
        Dim list = Site.GetPage("/Setup/RegionalMarketRate/ListByEffectiveDate?parentId=0&DescriptionID=" & id & "&ProviderTypeID=0&AgeBracketID=0&CareTimeID=0&RateTypeID=0&IsNew=false&EffectiveDate=01/01/2032")
        Assert.Equal("The entry was successfully deleted.", SendForm(list, "RegionalMarketRate/DeleteRMRSchedule", True))
    End Sub

    ''' <summary>A description that a rate book detail uses is refused; one that none uses is deleted, though a
    ''' detail's own ID is the same number.</summary>
    <Fact>
    Public Sub RateBookDetailDescriptionInUseIsRefusedAndAnUnusedOneDeleted()
        Dim tag = TestData.UniqueText()
        Dim book = Regex.Match(Site.Post("/Setup/RateBook/Create?parentId=0", "ProviderID", "", "Name", "Book " & tag), "/Setup/RateBook/Edit/(\d+)\?").Groups(1).Value
        Dim Create = Function(name As String) Regex.Match(Site.Post("/Setup/RateBookDetailDescription/Create?parentId=0", "Name", name & tag, "FullFee", "false"), "/Setup/RateBookDetailDescription/Edit/(\d+)\?").Groups(1).Value
        Dim used = Create("Used "), unused = Create("Unused ")
        Site.Post("/Setup/RateBook/CreateDetailRate", "RateBookID", book, "RateBookDetailID", "0", "DescriptionID", used, "RateBookDetailDisplay", "1", "Mode", "Add", "NewEffectiveDate", "01/01/2036")
        AttendanceFeeData.Execute("INSERT INTO ""tblRateBookDetail"" (""RateBookDetailID"", ""RateBookID"", ""RateBookDetailDescriptionID"") VALUES (@p0, @p1, @p2) ON CONFLICT DO NOTHING", CInt(unused), CInt(book), CInt(used))
        Assert.Contains("The description cannot be deleted.", Site.Post("/Setup/RateBookDetailDescription/Delete/" & used))
        Assert.Contains("successfully deleted", Site.Post("/Setup/RateBookDetailDescription/Delete/" & unused))
    End Sub

    ''' <summary>A case number mask keeps the length typed for it.</summary>
    <Fact>
    Public Sub CaseNumberMaskKeepsTheTypedLength()
        Dim length = New Random().Next(100, 1000000).ToString()
        Site.Post("/Setup/CaseNumberInputMask/Create?parentId=0", "ID", length, "Length", length, "Value", "M" & length)
        Assert.Contains("<td>M" & length & "</td><td>" & length & "</td>", Site.GetPage("/Setup/CaseNumberInputMask"))
        Site.Post("/Setup/CaseNumberInputMask/Delete/" & length)
    End Sub

    ''' <summary>The track copy's criteria (a fragment) open in place, and its Paste (JSON) is called there.</summary>
    <Fact>
    Public Sub TrackCopyOpensInPlaceWithItsPaste()
        Dim index = Site.GetPage("/Setup/SchoolTrack")
        Assert.Contains("<form data-call method=""get"" action=""/Setup/SchoolTrack/Copy""", index)
        Dim copy = PageCalls.CallForm(Site, index, "SchoolTrack/Copy")
        Assert.DoesNotContain("<html", copy)
        Assert.Contains("<form data-call method=""post"" action=""/Setup/SchoolTrack/Paste""", copy)
        Assert.Contains("""result"":false", PageCalls.CallForm(Site, copy, "SchoolTrack/Paste", "Type", "1", "TrackIDFrom", "0", "TrackIDTo", "0", "StartDate", "01/01/2027", "Stopdate", "12/31/2027"))
    End Sub

    <Fact>
    Public Sub AVacationAddedFromItsTemplateLandsUnderIt()
        Dim tag = TestData.UniqueText()
        Dim template = Regex.Match(Site.Post("/Setup/SchoolTrackTemplate/Create?parentId=0", "Name", "Track " & tag), "/Setup/SchoolTrackTemplate/Edit/(\d+)\?").Groups(1).Value
        ' The vacation templates' page adds a template's vacation (AddVacationTemplate) and lists them in place.
        Dim index = Site.GetPage("/Setup/SchoolTrackVacationTemplate")
        Dim add = SendForm(index, "SchoolTrackVacationTemplate/AddVacationTemplate", False, "TemplateID", template)
        Assert.Contains("name=""SchoolTrackTemplateID"" type=""text"" value=""" & template & """", add)
        Site.Post(FormAction(add), Filled(add, tag, "Break " & tag))
        Assert.Contains("Break " & tag, SendForm(index, "SchoolTrackVacationTemplate/ListContentBySchoolTemplateTrackID", True, "TemplateID", template))
        ' A track's form shows its template's name as typed; the templates' page finds them in place.
        Assert.Contains("""name"":""Track " & tag, Site.Fill(Site.GetPage("/Setup/SchoolTrack/Add"), "SchoolTrackTemplateID", template))
        Dim search = SendForm(Site.GetPage("/Setup/SchoolTrackTemplate"), "SchoolTrackTemplate/SearchCriteria", True)
        Assert.Contains("""name"":""Track " & tag, SendForm(search, "SchoolTrackTemplate/Search", True, "Name", "Track " & tag))
        ' The template's tracks page lists a linked track under its own controller: its Delete deletes the track, not the template of its number.
        Dim district = Regex.Match(Site.Post("/Setup/SchoolDistrict/SaveSchoolDistrict", "Mode", "Add", "DistrictID", "0", "DistrictName", "District " & tag), """DistrictID"":(\d+)").Groups(1).Value
        Dim school = Regex.Match(Site.Post("/Setup/School/Create?parentId=" & district, "Name", "School " & tag, "SchoolDistrictID", district, "Inactive", "false"), "/Setup/School/Edit/(\d+)").Groups(1).Value
        Site.Post("/Setup/SchoolTrack/Create?parentId=" & school, "Name", "Track " & tag, "Inactive", "false", "SchoolID", school)
        Dim track = AttendanceFeeData.Scalar("SELECT min(""SchoolTrackID"") FROM ""tlkpSchoolTrack"" WHERE ""SchoolID"" = @p0", CInt(school)).ToString()
        SendForm(SendForm(Site.GetPage("/Setup/SchoolTrackTemplate"), "SchoolTrackTemplate/VacationAndSchoolAssignment", False, "parentId", template), "SchoolTrackTemplate/Link", True, "boolLink", "true", "IDs", track)
        Dim tracks = Site.GetPage("/Setup/SchoolTrackTemplate/VacationAndSchoolAssignment?parentId=" & template)
        Dim delete = Regex.Match(tracks, "<form data-call method=""post"" action=""(/Setup/\w+/Delete/" & track & ")""").Groups(1).Value
        Assert.Equal("/Setup/SchoolTrack/Delete/" & track, delete)
        Assert.Contains("successfully deleted", Site.Post(delete))
        Assert.Equal(0L, CLng(AttendanceFeeData.Scalar("SELECT count(*) FROM ""tlkpSchoolTrack"" WHERE ""SchoolTrackID"" = @p0", CInt(track))))
        ' The template goes with its vacations.
        Site.Post("/Setup/SchoolTrackTemplate/Delete/" & template)
        Assert.Equal(0L, CLng(AttendanceFeeData.Scalar("SELECT (SELECT count(*) FROM ""tlkpTemplateSchoolTrack"" WHERE ""TemplateSchoolTrackID"" = @p0) + " &
            "(SELECT count(*) FROM ""tlkpTemplateSchoolTrackVacation"" WHERE ""TemplateSchoolTrackID"" = @p0)", CInt(template))))
    End Sub

    ''' <summary>A school goes with its tracks and their vacations; one that a child attends is refused.</summary>
    <Fact>
    Public Sub ASchoolGoesWithItsTracksAndTheirVacationsUnlessAChildAttendsIt()
        Dim tag = TestData.UniqueText()
        Dim district = Regex.Match(Site.Post("/Setup/SchoolDistrict/SaveSchoolDistrict", "Mode", "Add", "DistrictID", "0", "DistrictName", "District " & tag), """DistrictID"":(\d+)").Groups(1).Value
        Dim AddSchool = Function() Regex.Match(Site.Post("/Setup/School/Create?parentId=" & district, "Name", "School " & tag, "SchoolDistrictID", district, "Inactive", "false"), "/Setup/School/Edit/(\d+)").Groups(1).Value
        Dim school = AddSchool(), attended = AddSchool()
        ' The schools' search shows a typed ID's school (Find).
        Assert.Contains("""name"":""School " & tag & """", Site.Fill(Site.GetPage("/Setup/School"), "id", school))
        Site.Post("/Setup/SchoolTrack/Create?parentId=" & school, "Name", "Track " & tag, "Inactive", "false", "SchoolID", school)
        Dim track = CInt(AttendanceFeeData.Scalar("SELECT ""SchoolTrackID"" FROM ""tlkpSchoolTrack"" WHERE ""SchoolID"" = @p0", CInt(school)))
        Site.Post("/Setup/SchoolTrackVacation/Create?parentId=" & track, "SchoolTrackID", track.ToString(), "Name", "Break " & tag, "StartDate", "03/01/2026", "StopDate", "03/05/2026")
        Assert.Contains("successfully deleted", Site.Post("/Setup/School/Delete/" & school & "?parentId=" & district))
        Assert.Equal(0L, CLng(AttendanceFeeData.Scalar("SELECT (SELECT count(*) FROM ""tblSchool"" WHERE ""SchoolID"" = @p0) + " &
            "(SELECT count(*) FROM ""tlkpSchoolTrack"" WHERE ""SchoolID"" = @p0) + (SELECT count(*) FROM ""tlkpSchoolTrackVacation"" WHERE ""SchoolTrackID"" = @p1)", CInt(school), track)))
        AttendanceFeeData.Execute("INSERT INTO ""tlnkChildSchool"" (""ChildID"", ""SchoolID"") VALUES (@p0, @p1)", New AttendanceFeeData().ChildID, CInt(attended))
        Site.Post("/Setup/School/Delete/" & attended & "?parentId=" & district)
        Assert.Equal(1L, CLng(AttendanceFeeData.Scalar("SELECT count(*) FROM ""tblSchool"" WHERE ""SchoolID"" = @p0", CInt(attended))))
    End Sub

    ''' <summary>A school's hours and tracks pages open one of them in place (Information), a track with its vacations.</summary>
    <Fact>
    Public Sub ASchoolsHoursAndTrackOpenInPlace()
        Dim tag = TestData.UniqueText()
        Dim district = Regex.Match(Site.Post("/Setup/SchoolDistrict/SaveSchoolDistrict", "Mode", "Add", "DistrictID", "0", "DistrictName", "District " & tag), """DistrictID"":(\d+)").Groups(1).Value
        Dim school = Regex.Match(Site.Post("/Setup/School/Create?parentId=" & district, "Name", "School " & tag, "SchoolDistrictID", district, "Inactive", "false"), "/Setup/School/Edit/(\d+)").Groups(1).Value
        Site.Post("/Setup/SchoolHours/Create?parentId=" & school, "SchoolID", school, "Name", "Hours " & tag, "MondayHours", "false")
        Site.Post("/Setup/SchoolTrack/Create?parentId=" & school, "Name", "Track " & tag, "Inactive", "false", "SchoolID", school)
        Dim hours = AttendanceFeeData.Scalar("SELECT ""SchoolHoursID"" FROM ""tlkpSchoolHours"" WHERE ""SchoolID"" = @p0", CInt(school)).ToString()
        Dim track = AttendanceFeeData.Scalar("SELECT ""SchoolTrackID"" FROM ""tlkpSchoolTrack"" WHERE ""SchoolID"" = @p0", CInt(school)).ToString()
        Site.Post("/Setup/SchoolTrackVacation/Create?parentId=" & track, "SchoolTrackID", track, "Name", "Break " & tag, "StartDate", "03/01/2026", "StopDate", "03/05/2026")
        Assert.Contains("Hours " & tag, SendForm(Site.GetPage("/Setup/SchoolHours?parentId=" & school), "SchoolHours/Information", True, "id", hours))
        Dim information = SendForm(Site.GetPage("/Setup/SchoolTrack?parentId=" & school), "SchoolTrack/Information", True, "id", track)
        Assert.Contains("Track " & tag, information)
        Assert.Contains("<td>Break " & tag & "</td>", information)
    End Sub

    ''' <summary>A vacation's Delete in its track's Information deletes that vacation, not the track of its number.</summary>
    <Fact>
    Public Sub AVacationDeletedFromItsTrackInformationLeavesTheTracks()
        Dim tag = TestData.UniqueText()
        Dim district = Regex.Match(Site.Post("/Setup/SchoolDistrict/SaveSchoolDistrict", "Mode", "Add", "DistrictID", "0", "DistrictName", "District " & tag), """DistrictID"":(\d+)").Groups(1).Value
        Dim school = Regex.Match(Site.Post("/Setup/School/Create?parentId=" & district, "Name", "School " & tag, "SchoolDistrictID", district, "Inactive", "false"), "/Setup/School/Edit/(\d+)").Groups(1).Value
        Site.Post("/Setup/SchoolTrack/Create?parentId=" & school, "Name", "Track " & tag, "Inactive", "false", "SchoolID", school)
        Dim track = AttendanceFeeData.Scalar("SELECT min(""SchoolTrackID"") FROM ""tlkpSchoolTrack"" WHERE ""SchoolID"" = @p0", CInt(school)).ToString()
        Site.Post("/Setup/SchoolTrackVacation/Create?parentId=" & track, "SchoolTrackID", track, "Name", "Break " & tag, "StartDate", "03/01/2026", "StopDate", "03/05/2026")
        Dim vacation = AttendanceFeeData.Scalar("SELECT ""SchoolTrackVacationID"" FROM ""tlkpSchoolTrackVacation"" WHERE ""SchoolTrackID"" = @p0", CInt(track)).ToString()
        Dim information = SendForm(Site.GetPage("/Setup/SchoolTrack?parentId=" & school), "SchoolTrack/Information", True, "id", track)
        Dim delete = Regex.Match(information, "<form data-call method=""post"" action=""(/Setup/\w+/Delete/" & vacation & "[^""]*)""").Groups(1).Value
        Assert.Equal("/Setup/SchoolTrackVacation/Delete/" & vacation & "?parentId=" & track, delete)
        Assert.Contains("successfully deleted", Site.Post(delete))
        Assert.Equal(0L, CLng(AttendanceFeeData.Scalar("SELECT count(*) FROM ""tlkpSchoolTrackVacation"" WHERE ""SchoolTrackVacationID"" = @p0", CInt(vacation))))
        Assert.Equal(1L, CLng(AttendanceFeeData.Scalar("SELECT count(*) FROM ""tlkpSchoolTrack"" WHERE ""SchoolTrackID"" = @p0", CInt(track))))
    End Sub

    ''' <summary>A document category that a family document files under is refused (the database's key).</summary>
    <Fact>
    Public Sub ADocumentCategoryInUseIsRefused()
        Dim tag = TestData.UniqueText()
        Dim category = Regex.Match(Site.Post("/Setup/DocumentCategory/Create?parentId=0", "Name", "Category " & tag, "Code", "C"), "/Setup/DocumentCategory/Edit/(\d+)").Groups(1).Value
        AttendanceFeeData.Execute("INSERT INTO ""tblFamilyDocument"" (""FamilyID"", ""DocumentCategoryID"", ""DocumentDate"", ""DocumentDescription"") VALUES (@p0, @p1, '2026-03-01', @p2)",
                                  New AttendanceFeeData().FamilyID, CInt(category), "Stub " & tag)
        Site.Post("/Setup/DocumentCategory/Delete/" & category)
        Assert.Equal(1L, CLng(AttendanceFeeData.Scalar("SELECT count(*) FROM ""tlkpDocumentCategory"" WHERE ""DocumentCategoryID"" = @p0", CInt(category))))
    End Sub

    <Fact>
    Public Sub AgencyIsAddedGivenALogoEditedAndDeleted()
        Dim name = "Agency " & DateTime.Now.ToString("HHmmssfff")
        PostWithFiles(Site.GetPage("/Setup/Agency/Add"), "/Setup/Agency/Create", Nothing, "AgencyID", "0", "Name", name, "Inactive", "false")
        Dim id = Regex.Match(Site.GetPage("/Setup/Agency"), "<td>" & name & "</td>.*?/Setup/Agency/Edit/(\d+)\?", RegexOptions.Singleline).Groups(1).Value
        Dim page = Site.GetPage("/Setup/Agency/Edit/" & id)
        Assert.Contains("No logo is stored.", page)

        ' Update saves the logo chosen in the form's uploads (AgencyLogo renders them; SaveLogo reads them), and DeleteLogo clears it.
        PostWithFiles(page, "/Setup/Agency/Update/" & id, "logo", "AgencyID", id, "Name", name & "E", "Inactive", "false")
        Dim edit = Site.GetPage("/Setup/Agency/Edit/" & id)
        Assert.Contains("value=""" & name & "E""", edit)
        Assert.Contains("A logo is stored.", edit)
        Site.Post("/Setup/Agency/DeleteLogo", "FileName", "Filepath", "AgencyID", id)
        Assert.Contains("No logo is stored.", Site.GetPage("/Setup/Agency/Edit/" & id))

        Assert.Contains("successfully deleted", Site.Post("/Setup/Agency/Delete/" & id))
    End Sub

    ''' <summary>Saving an agency with its signature inputs left empty keeps its stored signature.</summary>
    <Fact>
    Public Sub AgencySavedWithoutNewSignaturesKeepsThem()
        Dim name = "Agency " & DateTime.Now.ToString("HHmmssfff")
        PostWithFiles(Site.GetPage("/Setup/Agency/Add"), "/Setup/Agency/Create", Nothing, "AgencyID", "0", "Name", name, "Inactive", "false")
        Dim id = CInt(Regex.Match(Site.GetPage("/Setup/Agency"), "<td>" & name & "</td>.*?/Setup/Agency/Edit/(\d+)\?", RegexOptions.Singleline).Groups(1).Value)
        AttendanceFeeData.Execute("INSERT INTO ""tblAgencyImage"" (""AgencyID"", ""Signature1"") VALUES (@p0, 'sig'::bytea)", id)
        PostWithFiles(Site.GetPage("/Setup/Agency/Edit/" & id), "/Setup/Agency/Update/" & id, Nothing, "AgencyID", id.ToString(), "Name", name, "Inactive", "false")
        Assert.Equal("sig", AttendanceFeeData.Scalar("SELECT encode(""Signature1"", 'escape') FROM ""tblAgencyImage"" WHERE ""AgencyID"" = @p0", id))
    End Sub

    ''' <summary>An agency that the database refuses (no name; a county ID that is no county) is reported on Create and on Update, not shown as saved.</summary>
    <Fact>
    Public Sub AgencyTheDatabaseRefusesIsReportedNotShownAsSaved()
        Dim page = PostWithFiles(Site.GetPage("/Setup/Agency/Add"), "/Setup/Agency/Create", Nothing, "AgencyID", "0", "Name", "", "Inactive", "false")
        Assert.Contains("Error detail:", page)
        Assert.DoesNotContain("successfully created", page)
        Dim name = "Agency " & DateTime.Now.ToString("HHmmssfff")
        PostWithFiles(Site.GetPage("/Setup/Agency/Add"), "/Setup/Agency/Create", Nothing, "AgencyID", "0", "Name", name, "Inactive", "false")
        Dim id = Regex.Match(Site.GetPage("/Setup/Agency"), "<td>" & name & "</td>.*?/Setup/Agency/Edit/(\d+)\?", RegexOptions.Singleline).Groups(1).Value
        page = PostWithFiles(Site.GetPage("/Setup/Agency/Edit/" & id), "/Setup/Agency/Update/" & id, Nothing, "AgencyID", id, "Name", name, "FIPSCountyID", "999999", "Inactive", "false")
        Assert.Contains("Error detail:", page)
        Assert.DoesNotContain("successfully updated", page)
        Assert.Contains("successfully deleted", Site.Post("/Setup/Agency/Delete/" & id))
    End Sub

    ''' <summary>Posts the agency form as its page sends it (multipart): the fields, the logo's text (or no file) in its first upload and no other files.</summary>
    Private Function PostWithFiles(page As String, path As String, logo As String, ParamArray fields As String()) As String
        Dim boundary = "care" & Guid.NewGuid().ToString("N")
        Dim body As New System.Text.StringBuilder
        For i = 0 To fields.Length - 2 Step 2
            body.Append("--" & boundary & vbCrLf & "Content-Disposition: form-data; name=""" & fields(i) & """" & vbCrLf & vbCrLf & fields(i + 1) & vbCrLf)
        Next
        Dim slots = Regex.Matches(page, "<input type=""file"" id=""\w+"" name=""(\w+)""").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToList()
        Assert.Equal(3, slots.Count)
        For Each slot In slots
            Dim content = If(slot = slots(0), logo, Nothing)
            body.Append("--" & boundary & vbCrLf & "Content-Disposition: form-data; name=""" & slot & """; filename=""" & If(content Is Nothing, "", "logo.png") & """" & vbCrLf & "Content-Type: image/png" & vbCrLf & vbCrLf & content & vbCrLf)
        Next
        body.Append("--" & boundary & "--" & vbCrLf)
        Dim request = CType(WebRequest.Create("http://127.0.0.1:" & SiteFixture.Port & path), HttpWebRequest)
        request.CookieContainer = Site.Cookies
        request.Method = "POST"
        request.ContentType = "multipart/form-data; boundary=" & boundary
        Dim bytes = System.Text.Encoding.UTF8.GetBytes(body.ToString())
        Using stream = request.GetRequestStream()
            stream.Write(bytes, 0, bytes.Length)
        End Using
        Using response = request.GetResponse(), reader As New IO.StreamReader(response.GetResponseStream())
            Return reader.ReadToEnd()
        End Using
    End Function

    ''' <summary>A form of a setup page (or of a fragment that it opened in place, data-call), sent as the browser or
    ''' care.js sends it: its fields, the given ones typed in.</summary>
    Private Function SendForm(page As String, action As String, inPlace As Boolean, ParamArray typed As String()) As String
        Dim form = Regex.Match(page, "<form" & If(inPlace, " data-call", "") & "(?: novalidate=""novalidate"")? method=""(\w+)"" action=""/Setup/" & action & """[^>]*>(.*?)</form>", RegexOptions.Singleline)
        Assert.True(form.Success, action & " is not on the page: " & page)
        Dim fields As New List(Of String)
        For Each input As Match In Regex.Matches(form.Groups(2).Value, "name=""(\w+)"" value=""([^""]*)""")
            Dim i = Array.IndexOf(typed, input.Groups(1).Value)
            fields.AddRange({input.Groups(1).Value, If(i >= 0, typed(i + 1), WebUtility.HtmlDecode(input.Groups(2).Value))})
        Next
        Dim path = "/Setup/" & action
        Return If(form.Groups(1).Value = "get", Site.GetPage(path & "?" & SiteFixture.Form(fields.ToArray())), Site.Post(path, fields.ToArray()))
    End Function

    ''' <summary>The form's action, where its fields are posted.</summary>
    Private Shared Function FormAction(page As String) As String
        Return WebUtility.HtmlDecode(Regex.Match(page, "<form method=""post"" action=""([^""]*)"">").Groups(1).Value)
    End Function

    ''' <summary>
    ''' The form's fields as a user sends them: hidden values as they are, a checkbox left unticked (its
    ''' hidden "false"), the first choice of a list; an empty number or date gets one, and a text field that
    ''' is empty or holds <paramref name="typed"/> gets <paramref name="text"/> (digits for a zip code or phone).
    ''' </summary>
    Private Shared Function Filled(page As String, typed As String, text As String) As String()
        Dim fields As New List(Of String)
        Dim form = Regex.Match(page, "<form method=""post"" action=""[^""]*"">(.*?)</form>", RegexOptions.Singleline).Groups(1).Value
        For Each input As Match In Regex.Matches(form, "<input ([^>]*)/>")
            Dim attrs = Regex.Matches(input.Groups(1).Value, "(\w+)=""([^""]*)""").Cast(Of Match)().ToDictionary(Function(m) m.Groups(1).Value, Function(m) WebUtility.HtmlDecode(m.Groups(2).Value))
            If Not attrs.ContainsKey("name") OrElse attrs("type") = "checkbox" Then Continue For
            Dim value = attrs("value")
            Select Case If(attrs.ContainsKey("class"), attrs("class"), "")
                Case "number" : If value = "" OrElse value = "0" Then value = "1"
                Case "date" : If value = "" Then value = "01/01/2026"
                Case "text" : If value = "" OrElse value = typed Then value = text
            End Select
            ' The validators take only a zip code or phone number of the right digits.
            If attrs("name").EndsWith("ZipCode") AndAlso value = text Then value = "95814"
            If attrs("name").EndsWith("Phone") AndAlso value = text Then value = "9165551234"
            fields.AddRange({attrs("name"), value})
        Next
        For Each list As Match In Regex.Matches(form, "<select[^>]*name=""([^""]*)""[^>]*>(.*?)</select>", RegexOptions.Singleline)
            fields.AddRange({list.Groups(1).Value, Regex.Match(list.Groups(2).Value, "<option[^>]*value=""([^""]+)""").Groups(1).Value})
        Next
        Return fields.ToArray()
    End Function
End Class

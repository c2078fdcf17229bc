Imports System.Text.RegularExpressions
Imports CAREData

''' <summary>
''' The child record, the provider file and the child-care schedule (CaseManagement), driven over HTTP on the shared
''' started site as a case worker would: each screen, its form posted, and the page or row that comes back.
''' </summary>
<Collection("Site")>
Public Class ChildProviderScreenTests
    Private ReadOnly Site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.Site = site
        ' A user is signed in in one session at a time (SecureController sends the others to the login): sign the
        ' shared session in again, as another test class may have signed the administrator in elsewhere.
        Dim login = site.Fetch(New Net.CookieContainer, "/Authentication/Login", Nothing)
        site.Fetch(site.Cookies, "/Authentication/Login", SiteFixture.SignInForm(login, SiteFixture.AdminPassword))
    End Sub

    ''' <summary>A child is added to a family (a missing birth date refused), found by the search and updated (a first
    ''' enrolment date that is no date refused).</summary>
    <Fact>
    Public Sub ChildIsAddedToAFamilyFoundAndUpdated()
        Dim familyID = ChildProviderData.NewFamily()
        Dim name = "Kid" & TestData.UniqueText()
        Dim form = Site.GetPage("/CaseManagement/Child/New?familyId=" & familyID)
        Assert.Contains("name=""FirstName""", form)

        Dim refused = Site.Post("/CaseManagement/Child/Create", ChildProviderData.ChildFields(familyID, name, ""))
        Assert.Contains("The child record requires a Birth Date.", refused)

        Dim childID = ChildProviderData.NewChild(Site, familyID, name)
        Dim found = Site.GetPage("/CaseManagement/Child/Search?showTerminated=2&childName=" & name)
        Assert.Contains("/CaseManagement/Child/Show/" & childID & """", found)

        Assert.DoesNotContain("successfully updated", Site.Post("/CaseManagement/Child/Update/" & childID, ChildProviderData.ChildFields(familyID, name & "x", "03/04/2021").Concat({"FirstEnrolled", "02/30/2021"}).ToArray()))
        Dim updated = Site.Post("/CaseManagement/Child/Update/" & childID, ChildProviderData.ChildFields(familyID, name & "x", "03/04/2021"))
        Assert.Contains("The child was successfully updated!", updated)
        Using db As New CAREEntities
            Dim child = db.Children.Single(Function(c) c.ID = childID)
            Assert.Equal(name & "x", child.FirstName)
            Assert.Equal(#3/4/2021#, child.BirthDate.Value)
        End Using
    End Sub

    ''' <summary>The administrator saves a child's SSN on update (bound with the rights on the object SSN).</summary>
    <Fact>
    Public Sub ChildSSNIsSavedOnUpdate()
        Dim familyID = ChildProviderData.NewFamily()
        Dim name = "Kid" & TestData.UniqueText()
        Dim childID = ChildProviderData.NewChild(Site, familyID, name)
        Site.Post("/CaseManagement/Child/Update/" & childID, ChildProviderData.ChildFields(familyID, name, "03/04/2021").Concat({"SSN", "123-45-6789"}).ToArray())
        Assert.Equal("123-45-6789", AttendanceFeeData.Scalar("SELECT ""SSN"" FROM ""tblChild"" WHERE ""ChildID"" = @p0", childID))
    End Sub

    ''' <summary>The log notes' search terms (a text, then the log date's range) list the note they match and not another.</summary>
    <Fact>
    Public Sub LogNotesAreFoundByTextAndByDateRange()
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        For Each note In {"01/10/2027|called about fees", "03/10/2027|visited the site"}
            Site.Post("/CaseManagement/ProviderLogNotes/Create?parentId=" & providerID, "ProviderID", providerID.ToString(), "LogDate", note.Split("|"c)(0), "LogNotes", note.Split("|"c)(1), "Viewed", "false")
        Next
        ' The log notes tab's search form: notes, log date from and to, each a "query" field.
        Dim form = Regex.Match(Site.GetPage("/CaseManagement/Provider/LogNotes/" & providerID), "<form method=""get"" action=""([^""]*ListBySearchQuery[^""]*)"">").Groups(1).Value
        Dim search = Function(terms As String()) Site.GetPage(Net.WebUtility.HtmlDecode(form) & "?" & String.Join("&", terms.Select(Function(t) "query=" & Uri.EscapeDataString(t))))
        For Each found In {search({"fees", "", ""}), search({"", "01/01/2027", "01/31/2027"})}
            Assert.Contains("called about fees", found)
            Assert.DoesNotContain("visited the site", found)
        Next
    End Sub

    ''' <summary>The log notes a search finds are paged with the search: its second page holds the rest of what it found, not
    ''' the provider's other notes.</summary>
    <Fact>
    Public Sub LogNotesSearchKeepsItsTermsOnItsNextPage()
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        For Each note In {"01/01/2027|visited the site"}.Concat(Enumerable.Range(1, 21).Select(Function(i) "02/" & i.ToString("00") & "/2027|called about fees " & i))
            Site.Post("/CaseManagement/ProviderLogNotes/Create?parentId=" & providerID, "ProviderID", providerID.ToString(), "LogDate", note.Split("|"c)(0), "LogNotes", note.Split("|"c)(1), "Viewed", "false")
        Next
        Dim found = Site.GetPage("/CaseManagement/ProviderLogNotes/ListContentBySearchQuery?parentId=" & providerID & "&query=" & Uri.EscapeDataString("fees,,"))
        Dim nextPage = PageCalls.CallForm(Site, found, "ListContentPage", "Page", "2")
        Assert.Contains("called about fees 1<", nextPage)
        Assert.DoesNotContain("visited the site", nextPage)
    End Sub

    ''' <summary>A child is deleted with its race, absence and leave of absence.</summary>
    <Fact>
    Public Sub ChildIsDeletedWithItsRaceAbsenceAndLOA()
        Dim childID = ChildProviderData.NewChild(Site, ChildProviderData.NewFamily(), "Kid" & TestData.UniqueText())
        AttendanceFeeData.Execute("WITH r AS (INSERT INTO ""tlkpRace"" (""Race"") VALUES ('Race') RETURNING ""RaceID"") INSERT INTO ""tlnkChildRace"" (""ChildID"", ""RaceID"") SELECT @p0, ""RaceID"" FROM r;
            INSERT INTO ""tblChildAbsence"" (""ChildID"", ""AbsenceStartDate"", ""AbsenceStopDate"") VALUES (@p0, '2027-01-04', '2027-01-05');
            INSERT INTO ""tlnkChildLOA"" (""ChildID"", ""StartDate"") VALUES (@p0, '2027-02-01')", childID)
        Assert.Contains("The child was successfully deleted.", Site.Post("/CaseManagement/Child/Delete/" & childID))
        Assert.Equal(0L, CLng(AttendanceFeeData.Scalar("SELECT (SELECT count(*) FROM ""tblChild"" WHERE ""ChildID"" = @p0) + (SELECT count(*) FROM ""tlnkChildRace"" WHERE ""ChildID"" = @p0) + " &
            "(SELECT count(*) FROM ""tblChildAbsence"" WHERE ""ChildID"" = @p0) + (SELECT count(*) FROM ""tlnkChildLOA"" WHERE ""ChildID"" = @p0)", childID)))
    End Sub

    ''' <summary>The child's form checks its SSN against the other children's before it saves, and its tabs look a child's
    ''' name up by the ID typed to go to it.</summary>
    <Fact>
    Public Sub ChildFormChecksTheSSNAndTabsLookTheChildUp()
        Dim familyID = ChildProviderData.NewFamily(), name = "Kid" & TestData.UniqueText(), ssn = (100000000 + (Guid.NewGuid().GetHashCode() And &H7FFFFFFF) Mod 500000000).ToString("000-00-0000")
        Dim page = Site.Post("/CaseManagement/Child/Create", ChildProviderData.ChildFields(familyID, name, "01/02/2020").Concat({"SSN", ssn}).ToArray())
        Dim childID = Regex.Match(page, "<h2>Child (\d+):").Groups(1).Value
        Dim check = ChildProviderData.ActionAddress(Site.GetPage("/CaseManagement/Child/New?familyId=" & familyID), "CheckForDuplicateSSN")
        Assert.Contains("""isDuplicate"":true", Site.GetPage(check & "?ChildSSN=" & ssn & "&ChildIDToExclude=0"))
        Assert.Contains("""isDuplicate"":false", Site.GetPage(check & "?ChildSSN=" & ssn & "&ChildIDToExclude=" & childID))
        Assert.Contains("""Name"":""" & name & " Tester""", Site.GetPage(ChildProviderData.ActionAddress(page, "LookupName") & "?id=" & childID))
    End Sub

    ''' <summary>An immunization is saved by its code from the child's immunization tab.</summary>
    <Fact>
    Public Sub ImmunizationIsSavedFromTheChildsTab()
        Dim childID = ChildProviderData.NewChild(Site, ChildProviderData.NewFamily(), "Kid" & TestData.UniqueText()), code = TestData.UniqueText()
        AttendanceFeeData.Execute("INSERT INTO ""tlkpImmunization"" (""ImmunizationCode"", ""Immunization"") VALUES (@p0, 'Test')", code)
        Dim save = ChildProviderData.ActionAddress(Site.GetPage("/CaseManagement/Child/Immunization/" & childID), "UpdateImmunization")
        Assert.Contains("""success"":""true""", Site.Post(save, "ID", "0", "ChildID", childID.ToString(), "ImmunizationCode", code, "ImmunizationDate", "01/02/2026", "ExemptStopDate", "", "ExemptReasonID", "0", "ExemptReasonText", ""))
        Assert.Equal(1L, CLng(AttendanceFeeData.Scalar("SELECT count(*) FROM ""tlnkChildImmunization"" WHERE ""ChildID"" = @p0", childID)))
    End Sub

    ''' <summary>A child's page opens its fragments in place: the brothers and sisters to copy its emergency
    ''' contacts to, the employers to take a company name from.</summary>
    <Theory>
    <InlineData("Child/EmergencyContactInfo/{0}", "CopyCriteria", "ChildId={0}", "CopyToOtherChildren")>
    <InlineData("ChildSchedule/List?childID={0}", "CompanyLookUp", "", "<ul>")>
    Public Sub ChildPageOpensItsFragmentsInPlace(page As String, action As String, query As String, answer As String)
        Dim childID = ChildProviderData.NewChild(Site, ChildProviderData.NewFamily(), "Kid" & TestData.UniqueText())
        Dim url = ChildProviderData.ActionAddress(Site.GetPage("/CaseManagement/" & String.Format(page, childID)), action)
        Assert.Contains(answer, Site.GetPage(url & "?" & String.Format(query, childID)))
    End Sub

    ''' <summary>A child's school Add fills its track and hours lists with the chosen school's (data-fill on the school),
    ''' and the row is saved with the ones chosen.</summary>
    <Fact>
    Public Sub ChildSchoolIsSavedWithTheChosenSchoolsTrackAndHours()
        Dim childID = ChildProviderData.NewChild(Site, ChildProviderData.NewFamily(), "Kid" & TestData.UniqueText()), name = TestData.UniqueText()
        Dim school = AttendanceFeeData.Scalar("INSERT INTO ""tblSchool"" (""SchoolID"", ""SchoolName"", ""Inactive"") SELECT coalesce(max(""SchoolID""), 0) + 1, @p0, false FROM ""tblSchool"" RETURNING ""SchoolID""", name).ToString()
        Dim track = AttendanceFeeData.Scalar("INSERT INTO ""tlkpSchoolTrack"" (""SchoolTrackID"", ""SchoolTrack"", ""SchoolID"", ""Inactive"") SELECT coalesce(max(""SchoolTrackID""), 0) + 1, @p0, @p1, false FROM ""tlkpSchoolTrack"" RETURNING ""SchoolTrackID""", "Track " & name, CInt(school)).ToString()
        Dim hours = AttendanceFeeData.Scalar("INSERT INTO ""tlkpSchoolHours"" (""SchoolHoursID"", ""SchoolID"", ""SchoolHoursDescription"", ""MondayHours"", ""TuesdayHours"", ""WednesdayHours"", ""ThursdayHours"", ""FridayHours"") " &
            "SELECT coalesce(max(""SchoolHoursID""), 0) + 1, @p1, @p0, true, true, true, true, true FROM ""tlkpSchoolHours"" RETURNING ""SchoolHoursID""", "Hours " & name, CInt(school)).ToString()
        Dim add = Site.GetPage("/CaseManagement/Child/" & childID & "/School/Add")
        Assert.Contains("value=""" & track & """>Track " & name & "<", Site.Post(ChildProviderData.ActionAddress(add, "SchoolTracksPerSchool"), "SchoolID", school))
        Assert.Contains("value=""" & hours & """>Hours " & name & "<", Site.Post(ChildProviderData.ActionAddress(add, "SchoolHoursPerSchool"), "SchoolID", school))
        Site.Post("/CaseManagement/Child/" & childID & "/School/Create", "ChildID", childID.ToString(), "SchoolID", school, "SchoolTrackID", track, "SchoolHoursID", hours, "StartDate", "01/05/2026", "StopDate", "")
        Assert.Equal(track & ":" & hours, CStr(AttendanceFeeData.Scalar("SELECT concat(""SchoolTrackID"", ':', ""SchoolHoursID"") FROM ""tlnkChildSchool"" WHERE ""ChildID"" = @p0", childID)))
    End Sub

    ''' <summary>A program is added on the child's program tab; a notice of action is generated for the child's family from
    ''' the one template of its category.</summary>
    <Fact>
    Public Sub NOAIsGeneratedForTheChildFromTheOnlyTemplateOfItsCategory()
        Dim familyID = ChildProviderData.NewFamily()
        Dim childID = ChildProviderData.NewChild(Site, familyID, "Kid" & TestData.UniqueText())
        Dim code = "C" & TestData.UniqueText()
        Dim text = "Notice " & TestData.UniqueText()
        Using db As New CAREEntities
            Dim type As New FamilyNOAType With {.Name = "Type " & code}
            Dim category As New FamilyNOACategory With {.Name = "Category " & code, .Code = code}
            db.FamilyNOATypes.AddObject(type)
            db.FamilyNOACategories.AddObject(category)
            db.SaveChanges()
            db.FamilyNOATemplates.AddObject(New FamilyNOATemplate With {.FamilyNOATypeID = type.ID, .FamilyNOACategoryID = category.ID, .NOAText = text})
            db.SaveChanges()
        End Using
        Dim typed = {"EffectiveDate", "01/01/2027", "NOACategoryCode", code}
        ' A program is added to the child from the tab, which then lists it.
        Dim programID = ChildProviderData.NewProgram()
        Site.Post("/CaseManagement/Child/" & childID & "/Program/Create", "ChildID", childID.ToString(), "ProgramID", programID.ToString(), "StartDate", "01/01/2027")
        Dim tab = Site.GetPage("/CaseManagement/Child/Program/" & childID)
        Assert.Contains("<td>" & childID & "</td><td>" & programID & "</td><td>1/1/2027</td>", tab)
        Assert.Contains("""count"":1", PageCalls.CallButton(Site, tab, "ChildProgram/NOATemplateSelection", "ChildProgram/NOATemplateCount", typed))
        Assert.Contains("""option"":", Site.GetPage(ChildProviderData.ActionAddress(tab, "ChildProgram/GenerateNOAOption_NewProgram") & "?ProgramNew=true"))
        Dim templates = PageCalls.CallForm(Site, tab, "ChildProgram/NOATemplateSelection", typed)
        Assert.Contains(text, templates)
        Dim generated = PageCalls.CallForm(Site, templates, "ChildProgram/GenerateNOA", "TemplateID", "0")
        Dim noaID = CInt(Regex.Match(generated, """NOAID"":(\d+)").Groups(1).Value)
        Using db As New CAREEntities
            Dim noa = db.FamilyNOAs.Single(Function(n) n.ID = noaID)
            Assert.Equal(familyID, noa.FamilyID)
            Assert.Equal(text, noa.NOAText)
        End Using
    End Sub

    ''' <summary>A provider is added (a missing provider type refused), its general and program tabs save, it is found by the search and renamed, and its tabs open.</summary>
    <Fact>
    Public Sub ProviderIsAddedAndItsTabsSave()
        Dim name = "Provider " & TestData.UniqueText()
        Assert.Contains("name=""ProviderTypeID""", Site.GetPage("/CaseManagement/Provider/Add"))
        Dim refused = Site.Post("/CaseManagement/Provider/Create", "Name", name, "ZipCode", "95000", "MailZipCode", "")
        Assert.Contains("You must select a provider type.", refused)

        Dim providerID = ChildProviderData.NewProvider(Site, name)
        Dim general = Site.Post("/CaseManagement/Provider/General/" & providerID, "MaximumEnrollment", "12", "Denied", "False")
        Assert.Contains("Provider " & providerID & ":", general)
        Dim programID = ChildProviderData.NewProgram()
        Site.Post("/CaseManagement/Provider/UpdatePrograms/" & providerID, "assigned_programs", programID.ToString())
        Assert.Contains("value=""" & programID & """ checked=""checked""", Site.GetPage("/CaseManagement/Provider/Programs/" & providerID))
        Dim typeID As Integer
        Using db As New CAREEntities
            Dim provider = db.Providers.Single(Function(p) p.ID = providerID)
            Assert.Equal(12, provider.MaximumEnrollment.Value)
            typeID = provider.ProviderTypeID.Value
        End Using
        ' Found by the search, renamed on its screen, and each of its tabs opens on it.
        Assert.Contains("/CaseManagement/Provider/Show/" & providerID & """", Site.GetPage("/CaseManagement/Provider/Search?denied=0&providerName=" & Uri.EscapeDataString(name)))
        Dim updated = Site.Post("/CaseManagement/Provider/Update/" & providerID, "Name", name & "x", "ProviderTypeID", typeID.ToString(), "Category", "1", "ZipCode", "95000", "MailZipCode", "")
        Assert.Contains("<h2>Provider " & providerID & ": " & name & "x", updated)
        For Each tabName In {"Classroom", "Characteristics", "Contact", "Reminder", "Documents", "GAIN", "Garnishments", "LaserficheDocuments", "LogNotes", "NonOperationalDays",
                         "PaymentAlert", "DirectDeposit", "RateBook", "RequestForDocumentation", "Status", "Trustline", "ATSLogins", "Children"}
            Assert.Contains("<h2>Provider " & providerID & ":", Site.GetPage("/CaseManagement/Provider/" & tabName & "/" & providerID))
        Next
    End Sub

    ''' <summary>A teacher is added to the provider's classroom and edited (a stop date before its start refused), its Monday copied to the week's other weekdays (twice: the second copy fills the rows of the first), and the teacher deleted.</summary>
    <Fact>
    Public Sub TeacherIsAddedToAClassroomAndItsDayCopiedToTheWeek()
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Dim teacher = "Teacher" & TestData.UniqueText()
        Site.Post("/CaseManagement/Provider/" & providerID & "/Classroom/Create", "ProviderID", providerID.ToString(), "Name", "Room", "MaximumEnrollment", "10")
        Dim classroomID, teacherID As Integer
        Using db As New CAREEntities
            classroomID = db.Classrooms.Single(Function(c) c.ProviderID = providerID).ID
        End Using
        Site.Post("/CaseManagement/Classroom/" & classroomID & "/Teachers/Create", "ClassroomID", classroomID.ToString(), "LastName", teacher,
                  "FirstName", "Tina", "StartDate", "01/01/2027", "PrimaryTeacher", "true")
        Assert.Contains(teacher, Site.GetPage("/CaseManagement/Classroom/" & classroomID & "/Teachers/List"))
        Using db As New CAREEntities
            teacherID = db.ClassroomTeachers.Single(Function(t) t.ClassroomID = classroomID).ID
        End Using
        Dim teachers = "/CaseManagement/Classroom/" & classroomID & "/Teachers/"
        Dim edit = Function(stopDate As String) Site.Post(teachers & "Update/" & teacherID, "ClassroomID", classroomID.ToString(), "LastName", teacher,
                                                         "FirstName", "Tina", "StartDate", "01/01/2027", "StopDate", stopDate, "PrimaryTeacher", "true")
        Assert.Contains("Stop date must be on or after start date.", edit("12/31/2026"))
        Assert.Contains("6/30/2027", edit("06/30/2027"))
        Dim schedule = "/CaseManagement/ProviderClassroomTeacherSchedule/"
        Site.Post(schedule & "Create?parentId=" & teacherID, "TeacherID", teacherID.ToString(), "Day", "2", "StartTime", "01/01/1900 08:00",
                  "StopTime", "01/01/1900 14:00", "Hours", "6")
        For Each copy In {1, 2}
            ' Copied again, each weekday keeps its one row, so the week stays at five days of 6 hours.
            Site.GetPage(schedule & "CopyDay?TeacherID=" & teacherID & "&StartTime=01/01/1900%2008:00&StopTime=01/01/1900%2014:00&Day=2&Hours=6")
            Assert.Contains("""weeklyHours"":30.", Site.GetPage(schedule & "updateHours?parentId=" & teacherID))
        Next
        Assert.Contains("The teacher record was successfully deleted.", Site.Post(teachers & "Delete/" & teacherID))
        Assert.DoesNotContain(teacher, Site.GetPage(teachers & "List"))
    End Sub

    ''' <summary>A second provider's Tax ID that the first has is flagged by the check its General form names before it saves.</summary>
    <Fact>
    Public Sub ProviderTaxIDOfAnotherProviderIsFlaggedBeforeTheSave()
        Dim first = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText()), second = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Dim taxID = "9" & TestData.UniqueText().Substring(0, 8)
        Site.Post("/CaseManagement/Provider/General/" & first, "TaxID", taxID, "Denied", "False")
        Dim page = Site.GetPage("/CaseManagement/Provider/General/" & second)
        Assert.Contains("Provider ID " & first & " has the same provider Tax ID.", PageCalls.CallCheck(Site, page, "/Provider/General/", "CheckForDuplicateTaxID", "TaxID", taxID))
        Assert.Contains("""isDuplicate"":false", PageCalls.CallCheck(Site, page, "/Provider/General/", "CheckForDuplicateTaxID", "TaxID", taxID & "1"))
    End Sub

    ''' <summary>The provider page opens the provider search in place, which finds the provider; the rate book tab saves the
    ''' provider's rate book in place (SaveRateBook); a new schedule's form checks its provider (ValidateProvider) before it saves.</summary>
    <Fact>
    Public Sub ProviderSearchOpensInPlaceAndTheRateBookSavesInPlace()
        Dim name = "Provider " & TestData.UniqueText()
        Dim providerID = ChildProviderData.NewProvider(Site, name)
        Dim search = PageCalls.CallForm(Site, Site.GetPage("/CaseManagement/Provider/Show/" & providerID), "Provider/ShowSearch")
        Assert.Contains("/CaseManagement/Provider/Show/" & providerID & """", PageCalls.CallForm(Site, search, "/Provider/Search", "providerName", name))
        Dim rateBook As New RateBook With {.Name = "Book " & TestData.UniqueText()}
        Using db As New CAREEntities
            db.RateBooks.AddObject(rateBook)
            db.SaveChanges()
        End Using
        Dim tab = Site.GetPage("/CaseManagement/Provider/RateBook/" & providerID)
        Assert.Contains("""RateBookID"":" & rateBook.ID, PageCalls.CallButton(Site, tab, "/Provider/RateBook/", "SaveRateBook", "RateBookID", rateBook.ID.ToString()))
        Using db As New CAREEntities
            Assert.Equal(rateBook.ID, db.Providers.Single(Function(p) p.ID = providerID).RateBookID.Value)
        End Using
        Dim add = Site.GetPage("/CaseManagement/Schedule/Add")
        Assert.Contains("""pvHasType"":true", PageCalls.CallCheck(Site, add, "/Schedule/Create", "ValidateProvider", "ProviderID", providerID.ToString(), "StartDate", "01/01/2027", "StopDate", "06/30/2027"))
        Assert.Contains("""pvHasType"":false", PageCalls.CallCheck(Site, add, "/Schedule/Create", "ValidateProvider", "ProviderID", "0"))
    End Sub

    ''' <summary>The provider's tabs call their actions in place, each form as its tab gives it; its page, the record's history.</summary>
    <Theory>
    <InlineData("Contact", "CellPhoneContacts", "{""result"":false}")>
    <InlineData("Children", "Children_Detail", "<th>Child</th>")>
    <InlineData("Trustline", "ShowProviderTrustline", "/Provider/Search_Trustline")>
    <InlineData("DirectDeposit", "ListSummaryContent", "<th style=""width:"">EFTNotification No</th>")>
    <InlineData("NonOperationalDays", "CopyHolidaysPreview", "name=""Startdate""")>
    <InlineData("PaymentAlert", "ProviderPaymentAlert/ListContentBySearchDates", "<th style=""width:"">Start Date</th>")>
    <InlineData("Show", "ViewUpdateActivity", "<th>Entered by</th><td>System Administrator</td>")>
    Public Sub ProviderTabsCallTheirActionsInPlace(tab As String, part As String, expected As String)
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Assert.Contains(expected, PageCalls.CallForm(Site, Site.GetPage("/CaseManagement/Provider/" & tab & "/" & providerID), part))
    End Sub

    ''' <summary>The classroom opens a teacher's schedule in place; its copy of a day is refused while the
    ''' teacher has no day (ValidateCopy), and its weekly hours are those of its days.</summary>
    <Fact>
    Public Sub TeacherScheduleOpensFromTheClassroomWithItsCopyCheck()
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Site.Post("/CaseManagement/Provider/" & providerID & "/Classroom/Create", "ProviderID", providerID.ToString(), "Name", "Room", "MaximumEnrollment", "10")
        Dim classroomID As Integer
        Using db As New CAREEntities
            classroomID = db.Classrooms.Single(Function(c) c.ProviderID = providerID).ID
        End Using
        Site.Post("/CaseManagement/Classroom/" & classroomID & "/Teachers/Create", "ClassroomID", classroomID.ToString(), "LastName", "Tee", "FirstName", "Tina", "StartDate", "01/01/2027")
        Dim schedule = PageCalls.CallForm(Site, Site.GetPage("/CaseManagement/Provider/" & providerID & "/Classroom/Show/" & classroomID), "TeacherSchedule")
        Assert.Contains("""recordExist"":0", PageCalls.CallCheck(Site, schedule, "CopyDay", "ValidateCopy"))
        Dim teacherID = Regex.Match(schedule, "name=""TeacherID"" value=""(\d+)""").Groups(1).Value
        Site.Post("/CaseManagement/ProviderClassroomTeacherSchedule/Create?parentId=" & teacherID, "TeacherID", teacherID, "Day", "2", "StartTime", "01/01/1900 08:00", "StopTime", "01/01/1900 14:00", "Hours", "6")
        Assert.Contains("""recordExist"":1", PageCalls.CallCheck(Site, schedule, "CopyDay", "ValidateCopy"))
        Assert.Contains("""weeklyHours"":6", PageCalls.CallForm(Site, schedule, "updateHours"))
    End Sub

    ''' <summary>A schedule is made for the child with the provider and shows on the child's schedules tab and the provider's children tab.</summary>
    <Fact>
    Public Sub ScheduleIsMadeForTheChildWithTheProvider()
        Dim familyID = ChildProviderData.NewFamily()
        Dim childID = ChildProviderData.NewChild(Site, familyID, "Kid" & TestData.UniqueText())
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Assert.Contains("name=""ChildID"" type=""text"" value=""" & childID & """", Site.GetPage("/CaseManagement/Schedule/Add/" & childID))

        Dim scheduleID = ChildProviderData.NewSchedule(Site, childID, providerID)
        Assert.Contains("/CaseManagement/Schedule/Show/" & scheduleID & """", Site.GetPage("/CaseManagement/Child/Schedules/" & childID))
        Assert.Contains("/CaseManagement/Child/Show/" & childID & """", Site.GetPage("/CaseManagement/Provider/Children/" & providerID))
        ' The child's old schedule list links Show with the family that the action takes.
        Dim show = "/CaseManagement/ChildSchedule/Show/" & scheduleID & "?familyID=" & familyID
        Assert.Contains(show & """", Site.GetPage("/CaseManagement/ChildSchedule/List?childID=" & childID))
        Assert.Contains("<h2>ChildSchedule", Site.GetPage(show))
        Using db As New CAREEntities
            Dim schedule = db.Schedules.Single(Function(s) s.ID = scheduleID)
            Assert.Equal(providerID, schedule.ProviderID)
            Assert.Equal(#1/1/2027#, schedule.StartDate.Value)
        End Using
        ' Its copy opens in place and copies on the form's post (with the page's anti-forgery token); a plain GET copies nothing.
        Dim copy = PageCalls.CallForm(Site, Site.GetPage("/CaseManagement/Schedule/Show/" & scheduleID), "CopyScheduleCriteria")
        Dim dates = {"OldSchedStopDate", "03/31/2027", "NewStartDate", "04/01/2027", "Newstopdate", "06/30/2027"}
        Site.GetPage($"/CaseManagement/Schedule/CopySchedule?ScheduleID={scheduleID}&NewProviderID={providerID}&NewChildID={childID}&" & SiteFixture.Form(dates))
        Assert.Equal(1L, CLng(AttendanceFeeData.Scalar("SELECT count(*) FROM ""tblSchedule"" WHERE ""ChildID"" = @p0", childID)))
        Assert.Contains("New schedule: ", PageCalls.CallForm(Site, copy, "Schedule/CopySchedule", dates))
        Assert.Equal(2L, CLng(AttendanceFeeData.Scalar("SELECT count(*) FROM ""tblSchedule"" WHERE ""ChildID"" = @p0", childID)))
    End Sub

    ''' <summary>Where DefaultSpecialNeedsRMRCheckBox is on, a schedule made for a child with a special need in effect takes
    ''' the special-needs RMR multiplier, also when the schedule form names the child (the form leaves the box unticked).</summary>
    <Fact>
    Public Sub ScheduleOfAChildWithASpecialNeedTakesTheRMRMultiplierWhereTheOptionSaysSo()
        Dim childID = ChildProviderData.NewChild(Site, ChildProviderData.NewFamily(), "Kid" & TestData.UniqueText())
        Dim needID = AttendanceFeeData.Scalar("INSERT INTO ""tlkpSpecialNeed"" (""SpecialNeed"", ""LimitByMaxAge"") VALUES ('Need', false) RETURNING ""SpecialNeedID""")
        Assert.Contains("successfully added", Site.Post("/CaseManagement/Child/" & childID & "/SpecialNeeds/Create", "SpecialNeedID", needID.ToString(), "StartDate", "01/01/2020", "StopDate", ""))
        ChildProviderData.WithOption("DefaultSpecialNeedsRMRCheckBox", "1",
            Sub()
                Dim scheduleID = ChildProviderData.NewSchedule(Site, childID, ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText()))
                Assert.True(CBool(AttendanceFeeData.Scalar("SELECT ""SpecialNeedsRMRMultiplier"" FROM ""tblSchedule"" WHERE ""ScheduleID"" = @p0", scheduleID)))
            End Sub)
    End Sub

    ''' <summary>The schedule page opens the schedule search in place, which finds the schedule; it lists its provider's
    ''' classrooms and generates the child's notice from a template of the category; a new row names its program's fee schedule.</summary>
    <Fact>
    Public Sub ScheduleSearchOpensInPlaceAndThePageListsClassroomsAndGeneratesANotice()
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Dim childID = ChildProviderData.NewChild(Site, ChildProviderData.NewFamily(), "Kid" & TestData.UniqueText())
        Dim scheduleID = ChildProviderData.NewSchedule(Site, childID, providerID)
        Dim room = "Room " & TestData.UniqueText(), code = "C" & TestData.UniqueText(), text = "Notice " & TestData.UniqueText()
        Site.Post("/CaseManagement/Provider/" & providerID & "/Classroom/Create", "ProviderID", providerID.ToString(), "Name", room, "MaximumEnrollment", "10")
        Dim program As New Program With {.Name = "Program " & TestData.UniqueText(), .FamilyFeeSchedule = 2}
        Using db As New CAREEntities
            Dim type As New FamilyNOAType With {.Name = "Type " & code}
            Dim category As New FamilyNOACategory With {.Name = "Category " & code, .Code = code}
            db.FamilyNOATypes.AddObject(type)
            db.FamilyNOACategories.AddObject(category)
            db.Programs.AddObject(program)
            db.SaveChanges()
            db.FamilyNOATemplates.AddObject(New FamilyNOATemplate With {.FamilyNOATypeID = type.ID, .FamilyNOACategoryID = category.ID, .NOAText = text})
            db.SaveChanges()
        End Using
        Dim page = Site.GetPage("/CaseManagement/Schedule/Show/" & scheduleID)
        Dim search = PageCalls.CallForm(Site, page, "Schedule/ShowSearch")
        Assert.Contains("/CaseManagement/Schedule/Show/" & scheduleID & """", PageCalls.CallForm(Site, search, "/Schedule/Search", "scheduleID", scheduleID.ToString()))
        Assert.Contains("""name"":""" & room & """", PageCalls.CallFill(Site, page, "Classrooms"))
        Dim noaID = Regex.Match(PageCalls.CallButton(Site, page, "NOATemplateSelection", "GenerateNOA", "EffectiveDate", "01/01/2027", "NOACategoryCode", code), """NOAID"":(\d+)").Groups(1).Value
        Using db As New CAREEntities
            Dim id = CInt(noaID)
            Assert.Equal(text, db.FamilyNOAs.Single(Function(n) n.ID = id).NOAText)
        End Using
        Dim row = Site.GetPage(Net.WebUtility.HtmlDecode(Regex.Match(Site.GetPage("/CaseManagement/Schedule/Enrollment/" & scheduleID & "/0"), "href=""([^""]+/Add/[^""]*)"">Add row<").Groups(1).Value))
        Assert.Contains("""familyFeeSchedule"":2", PageCalls.CallFill(Site, row, "ProgramFamilyFeeSchedule", "ProgramID", program.ID.ToString()))
    End Sub

    ''' <summary>The dashboard of a schedule that is not there says so.</summary>
    <Fact>
    Public Sub ScheduleDashboardOfAMissingScheduleSaysSo()
        Assert.Contains("The schedule does not exist in the system.", Site.GetPage("/CaseManagement/Schedule/Dashboard/" & Integer.MaxValue & "?ScheduleDetailView=0"))
    End Sub

    ''' <summary>A new schedule with a provider at its maximum enrollment is flagged by the check its Add form names;
    ''' the enrollment page saves its working copy (SaveAllDetail) and comes back to it.</summary>
    <Fact>
    Public Sub ScheduleAtAFullProviderIsFlaggedAndItsRowsSaved()
        Dim familyID = ChildProviderData.NewFamily()
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Site.Post("/CaseManagement/Provider/General/" & providerID, "MaximumEnrollment", "1", "Denied", "False")
        Dim scheduleID = ChildProviderData.NewSchedule(Site, ChildProviderData.NewChild(Site, familyID, "Kid" & TestData.UniqueText()), providerID, Date.Today.AddDays(-1).ToString("MM/dd/yyyy"))
        Dim second = ChildProviderData.NewChild(Site, familyID, "Kid" & TestData.UniqueText())
        Dim add = Site.GetPage("/CaseManagement/Schedule/Add/" & second)
        Assert.Contains("""MaxProvider"":1", PageCalls.CallCheck(Site, add, "/Schedule/Create", "MaximumEnrollmentCheck", "ProviderID", providerID.ToString()))
        Dim enrollment = Site.GetPage("/CaseManagement/Schedule/Enrollment/" & scheduleID & "/0")
        Assert.Contains("""isValid"":1", PageCalls.CallCheck(Site, enrollment, "SaveAllDetail", "ValidateUniquePrograms"))
        Assert.Contains("<h2>Schedule " & scheduleID & ":", PageCalls.CallForm(Site, enrollment, "SaveAllDetail"))
    End Sub

    ''' <summary>A provider given an inactive provider status is flagged in those dates by the check the schedule's
    ''' Add form names, with its message (the form shows it); a provider without one is not.</summary>
    <Fact>
    Public Sub ScheduleWithAProviderInAnInactiveStatusIsFlagged()
        Dim statusID = AttendanceFeeData.Scalar("INSERT INTO ""tlkpProviderStatus"" (""ProviderStatus"", ""ProviderStatusRedFlag"", ""ProviderStatusInactive"") VALUES ('Closed', false, true) RETURNING ""ProviderStatusID""")
        Dim inactive = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Dim active = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        PageCalls.CallForm(Site, Site.GetPage("/CaseManagement/Provider/" & inactive & "/Status/Add"), "/Status/Create", "StatusID", statusID.ToString(), "StatusStartDate", "01/01/2027")
        Dim add = Site.GetPage("/CaseManagement/Schedule/Add/" & ChildProviderData.NewChild(Site, ChildProviderData.NewFamily(), "Kid" & TestData.UniqueText()))
        Assert.Contains("""says"":""invalidPvMsg""", add)
        Dim check = Function(providerID As Integer) PageCalls.CallCheck(Site, add, "/Schedule/Create", "ValidateInactiveProvider", "ProviderID", providerID.ToString(), "StartDate", "02/01/2027", "StopDate", "06/30/2027")
        Assert.Contains("""invalidPvMsg"":""The provider has an inactive status as of 1/1/2027", check(inactive))
        Assert.Contains("""invalidPvMsg"":""""", check(active))
    End Sub

    ''' <summary>
    ''' The schedule's rows and the rules they rest on: a weekly row added to the schedule's working copy is saved; its rate is
    ''' checked against the regional market rate (RMR) and its days against the provider's hours.
    ''' </summary>
    <Fact>
    Public Sub WeeklyRowIsSavedAndCheckedAgainstTheRMRAndTheProviderHours()
        Dim childID = ChildProviderData.NewChild(Site, ChildProviderData.NewFamily(), "Kid" & TestData.UniqueText())
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Dim scheduleID = ChildProviderData.NewSchedule(Site, childID, providerID)
        Dim rateTypeID, regularID, providerTypeID, descriptionID, careTimeID As Integer
        Dim bracketID As Byte
        Using db As New CAREEntities
            ' The first rate type where there is one: its ID fits the byte that QuickPickScheduleRateBook takes (the report tests' data worlds add one each).
            Dim rateType = If(db.RateTypes.OrderBy(Function(r) r.ID).FirstOrDefault(), New RateType With {.Name = "Weekly " & TestData.UniqueText()})
            If rateType.ID = 0 Then db.RateTypes.AddObject(rateType)
            Dim description As New RMRDescription With {.Name = "County " & TestData.UniqueText()}
            Dim bracket As New AgeBracket With {.Name = "0-13", .MinAge = 0, .MaxAge = 13}
            Dim careTime As New CareTime With {.Name = "Full time", .Code = "F", .HoursStart = 30, .HoursStop = 60}
            db.RMRDescriptions.AddObject(description)
            db.AgeBrackets.AddObject(bracket)
            db.CareTimes.AddObject(careTime)
            db.SaveChanges()
            Dim provider = db.Providers.Single(Function(p) p.ID = providerID)
            provider.RMRDescriptionID = description.ID
            providerTypeID = provider.ProviderTypeID.Value
            db.RegionalMarketRates.AddObject(New RegionalMarketRate With {.RMRDescriptionID = description.ID, .EffectiveDate = #1/1/2026#,
                .ProviderTypeID = providerTypeID, .AgeBracketID = bracket.ID, .CareTimeID = careTime.ID, .RateTypeID = rateType.ID, .Rate = 250})
            db.SaveChanges()
            rateTypeID = rateType.ID
            descriptionID = description.ID
            bracketID = bracket.ID
            careTimeID = careTime.ID
            ' The schedule code names the regular payment type by its code, 01: made here where the database lacks it.
            Dim regular = db.PaymentTypes.FirstOrDefault(Function(t) t.Code = "01")
            If regular Is Nothing Then
                regular = New PaymentType With {.Name = "Regular", .Code = "01", .ShowOnProviderPaymentEntry = True}
                db.PaymentTypes.AddObject(regular)
                db.SaveChanges()
            End If
            regularID = regular.ID
        End Using

        Try
            Dim route = "/CaseManagement/Schedule/" & scheduleID & "/Enrollment/"
            Dim rows = Site.GetPage("/CaseManagement/Schedule/Enrollment/" & scheduleID & "/0")
            Assert.Contains("Schedule rows (01)", rows)
            ' The child has no program: the row's form still opens (the schedule's program is then 0).
            Dim rowForm = Site.GetPage(route & "0/Add/01")
            Assert.Contains("<h2>New schedule row (schedule " & scheduleID & ", payment type 01)</h2>", rowForm)
            ' The row starts with the payment type of the route's code (else a saved row is listed under none).
            Assert.Contains("name=""PaymentTypeID"" type=""text"" value=""" & regularID & """", rowForm)
            Dim rowPage = Site.Post(route & "0/Create/01", "ScheduleID", scheduleID.ToString(), "PaymentTypeID", regularID.ToString(), "RateTypeID", rateTypeID.ToString(),
                      "StartTime", "08:00", "StopTime", "17:00", "Hours", "9", "WeeklyHours", "45", "FullTimeRate", "300", "Monday", "true", "Tuesday", "true")
            ' The row's page leads back to the schedule's rows with the working copy kept: the row, not yet saved, is listed.
            Dim back = Net.WebUtility.HtmlDecode(Regex.Match(rowPage, "href=""([^""]*)"">Back to the list<").Groups(1).Value)
            Assert.StartsWith("/CaseManagement/Schedule/Enrollment/" & scheduleID & "/0", back)
            Assert.Matches("/Enrollment/0/Show/01/\d+", Site.GetPage(back))
            ' A deleted row is gone from the working copy with its days (their delete cascades).
            Site.Post(route & "0/Create/01", "ScheduleID", scheduleID.ToString(), "PaymentTypeID", regularID.ToString(), "RateTypeID", rateTypeID.ToString(),
                      "StartTime", "08:00", "StopTime", "12:00", "Hours", "4", "WeeklyHours", "4", "FullTimeRate", "100", "Wednesday", "true")
            Dim extra = CInt(AttendanceFeeData.Scalar("SELECT max(""ScheduleDetailID"") FROM ""tmpScheduleDetail"" WHERE ""ScheduleID"" = @p0", scheduleID))
            Assert.Equal("The schedule detail was successfully deleted.", Site.Post(route & "0/Delete/01/" & extra))
            Assert.Equal(0L, CLng(AttendanceFeeData.Scalar("SELECT count(*) FROM ""tmpScheduleDetail"" WHERE ""ScheduleDetailID"" = @p0", extra)))
            ' The working copy's totals carry its rows' RMR exceptions (the market rate each row is above).
            Assert.Contains("""MarketRate"":250", PageCalls.CallButton(Site, rows, "AutoScheduleCriteria", "CalculateTotals"))
            ' The page's other generation aids open in place: criteria, variable rows' criteria, school hours, the rate book's rates.
            Assert.Contains("ScheduleEnrollment/GenerateAutoSchedule", PageCalls.CallForm(Site, rows, "AutoScheduleCriteria"))
            Assert.Contains("ScheduleEnrollment/GenerateVarSchedule", PageCalls.CallButton(Site, rows, "AutoScheduleCriteria", "AutoVarScheduleCriteria"))
            Assert.Contains("""schoolHoursID"":0", PageCalls.CallButton(Site, rows, "AutoScheduleCriteria", "GetChildSchoolHours"))
            Assert.Contains("<th>Rate book row</th>", PageCalls.CallForm(Site, rows, "QuickPickScheduleRateBook", "RateTypeID", rateTypeID.ToString()))
            ' The changes are saved in place (the answer is JSON), with the certification notes as the page gives them.
            Assert.Contains("<form data-call method=""post"" action=""" & route & "SaveScheduleChanges/0""", rows)
            Assert.Contains("The schedule was successfully updated!", PageCalls.CallForm(Site, rows, "SaveScheduleChanges", "RegularCertificateNotes", "Note " & scheduleID))
            Assert.Equal("Note " & scheduleID, AttendanceFeeData.Scalar("SELECT ""CertificationNoteRegular"" FROM ""tblSchedule"" WHERE ""ScheduleID"" = @p0", scheduleID))
            Using db As New CAREEntities
                Dim row = db.ScheduleDetails.Single(Function(d) d.Schedule.ID = scheduleID)
                Assert.Equal(45D, row.WeeklyHours.Value)
                ' A row of a program without a family fee schedule opens from the list (its fee schedule is then 0).
                Dim program As New Program With {.Name = "Program " & TestData.UniqueText()}
                row.Program = program
                db.SaveChanges()
            End Using
            Dim rowLink = Regex.Match(Site.GetPage("/CaseManagement/Schedule/Enrollment/" & scheduleID & "/0"), "/CaseManagement/Schedule/\d+/Enrollment/0/Show/01/\d+").Value
            Assert.Contains("<h2>ScheduleEnrollment", Site.GetPage(rowLink))

            Dim rmr = Site.GetPage("/CaseManagement/Schedule/ValidateRMRBySchedule?ScheduleId=" & scheduleID & "&ChildID=" & childID & "&ProviderID=" & providerID &
                                   "&ProviderTypeID=" & providerTypeID & "&StartDate=01/01/2027&StopDate=06/30/2027&UseCurrentDate=false")
            Assert.Contains("rate of $300.00 is above the RMR of $250.00.", rmr)

            Dim hours = "/CaseManagement/Schedule/ValidateProviderHours?scheduleID=" & scheduleID
            Assert.Contains("Regular Monday 8:00 AM - 5:00 PM: Provider does not offer care", Site.GetPage(hours))
            Site.Post("/CaseManagement/Provider/UpdateCharacteristics/" & providerID, "HoursMonday", "True", "HoursTuesday", "True",
                      "HoursFrom", "01/01/1900 07:00", "HoursTo", "01/01/1900 18:00")
            Assert.Contains("""isValid"":true", Site.GetPage(hours))
            Site.Post("/CaseManagement/Provider/UpdateCharacteristics/" & providerID, "HoursFrom", "01/01/1900 09:00")
            Assert.Contains("""isValid"":false", Site.GetPage(hours))
            ' The schedule is deleted with its saved row, its working copy and their days.
            Assert.Contains("The schedule record was successfully deleted.", Site.Post("/CaseManagement/Schedule/Delete/" & scheduleID))
            Assert.Equal(0L, CLng(AttendanceFeeData.Scalar("SELECT (SELECT count(*) FROM ""tblSchedule"" WHERE ""ScheduleID"" = @p0) + " &
                "(SELECT count(*) FROM ""tblScheduleDetail"" WHERE ""ScheduleID"" = @p0) + (SELECT count(*) FROM ""tmpScheduleDetail"" WHERE ""ScheduleID"" = @p0)", scheduleID)))
        Finally
            ' The age bracket and care time are the whole agency's (others may not overlap them): removed with their rate.
            Using db As New CAREEntities
                For Each market In db.RegionalMarketRates.Where(Function(r) r.RMRDescriptionID = descriptionID).ToList()
                    db.RegionalMarketRates.DeleteObject(market)
                Next
                db.SaveChanges()
                db.AgeBrackets.DeleteObject(db.AgeBrackets.Single(Function(b) b.ID = bracketID))
                db.CareTimes.DeleteObject(db.CareTimes.Single(Function(c) c.ID = careTimeID))
                db.SaveChanges()
            End Using
        End Try
    End Sub

    ''' <summary>
    ''' The sub-screens of the child, the provider and the
    ''' schedule: the Add form posted (on the shared templates) adds a row that the parent's tab then lists.
    ''' </summary>
    <Theory>
    <InlineData("/CaseManagement/ChildLOA/Add?parentId={c}", "Child/LOA/{c}", "ChildID={c}|StartDate=01/01/2027|StopDate=01/10/2027|Memo={u}")>
    <InlineData("/CaseManagement/Child/{c}/NoCareReason/Add", "Child/NoCareReason/{c}", "ChildID={c}|StartDate=01/01/2027|Memo={u}|NoCareReasonID={nr}")>
    <InlineData("/CaseManagement/Child/{c}/Status/Add", "Child/Status/{c}", "ChildID={c}|StatusStartDate=01/01/2027|StatusMemo={u}|StatusID={cs}")>
    <InlineData("/CaseManagement/ChildEmergencyContact/Add?parentId={c}", "Child/EmergencyContactInfo/{c}", "ChildID={c}|Name={u}|PhoneNumber=5551112222")>
    <InlineData("/CaseManagement/Provider/{p}/Classroom/Add", "Provider/Classroom/{p}", "ProviderID={p}|Name={u}|MaximumEnrollment=10")>
    <InlineData("/CaseManagement/Provider/{p}/ATSLogin/Add", "Provider/ATSLogins/{p}", "ProviderID={p}|Login={u}|Password=pw|FirstName=Pat|LastName=Login")>
    <InlineData("/CaseManagement/Provider/{p}/GAIN/Add", "Provider/GAIN/{p}", "ProviderID={p}|GAINNumber={u}")>
    <InlineData("/CaseManagement/Provider/{p}/Status/Add", "Provider/Status/{p}", "ProviderID={p}|StatusStartDate=01/01/2027|StatusMemo={u}|StatusID={ps}")>
    <InlineData("/CaseManagement/Provider/{p}/LogNotes/Add", "Provider/LogNotes/{p}", "ProviderID={p}|LogDate=01/01/2027|LogNotes={u}")>
    <InlineData("/CaseManagement/ProviderPaymentAlert/Add?parentId={p}", "Provider/PaymentAlert/{p}", "ProviderID={p}|StartDate=01/01/2027|Description={u}")>
    <InlineData("/CaseManagement/Schedule/{s}/OtherRates/Add", "Schedule/OtherRates/{s}", "ScheduleID={s}|Rate=10|Description={u}|CareTimeID={care}|PaymentTypeID={pay}|RateTypeID={rate}")>
    <InlineData("/CaseManagement/Child/{c}/FixedPayment/Add", "Child/FixedPayment/{c}", "ChildID={c}|StartDate=01/01/2027|ProgramID={g}|Amount=10|Description={u}|ProviderID={p}")>
    <InlineData("/CaseManagement/ProviderContact/Add?parentId={p}", "Provider/Contact/{p}", "ProviderID={p}|Detail={d}|ContactTypeID={ct}")>
    <InlineData("/CaseManagement/ProviderDirectDepositNotification/Add?parentId={p}", "Provider/DirectDeposit/{p}", "ProviderID={p}|PaymentStartDate=01/01/2027|PaymentStopDate=01/31/2027|DetailDescription1={u}")>
    Public Sub SubScreenAddsARowThatItsTabLists(addPath As String, tab As String, fields As String)
        Dim childID = ChildProviderData.NewChild(Site, ChildProviderData.NewFamily(), "Kid" & TestData.UniqueText())
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Dim scheduleID = ChildProviderData.NewSchedule(Site, childID, providerID)
        Dim unique = "Row" & TestData.UniqueText()
        Dim digits = (Math.Abs(unique.GetHashCode()) Mod 9000000 + 1000000).ToString()
        Dim programID = ChildProviderData.NewProgram()
        Dim fill = Function(text As String) text.Replace("{c}", childID.ToString()).Replace("{p}", providerID.ToString()).Replace("{s}", scheduleID.ToString()) _
                                                .Replace("{g}", programID.ToString()).Replace("{d}", digits).Replace("{u}", unique)
        ' The lookup rows the rows name (a user picks them from the form's lists).
        For Each lookup In {({"{nr}", "INSERT INTO ""tlkpNoCareReason"" (""NoCareReason"") VALUES ('Reason') RETURNING ""NoCareReasonID"""}),
                            ({"{cs}", "INSERT INTO ""tlkpChildStatus"" (""ChildStatus"", ""ChildStatusRedFlag"", ""ChildStatusInactive"") VALUES ('Status', false, false) RETURNING ""ChildStatusID"""}),
                            ({"{ps}", "INSERT INTO ""tlkpProviderStatus"" (""ProviderStatus"", ""ProviderStatusRedFlag"", ""ProviderStatusInactive"") VALUES ('Status', false, false) RETURNING ""ProviderStatusID"""}),
                            ({"{ct}", "SELECT min(""CommTypeID"") FROM ""tlkpCommunicationType"""}),
                            ({"{care}", "SELECT min(""CareTimeID"") FROM ""tlkpCareTime"""}), ({"{pay}", "SELECT min(""PaymentTypeID"") FROM ""tlkpPaymentType"""}),
                            ({"{rate}", "SELECT min(""RateTypeID"") FROM ""tlkpRateType"""})}
            If fields.Contains(lookup(0)) Then fields = fields.Replace(lookup(0), AttendanceFeeData.Scalar(lookup(1)).ToString())
        Next
        Dim form = Site.GetPage(fill(addPath))
        Dim action = Net.WebUtility.HtmlDecode(Regex.Match(form, "<form method=""post"" action=""([^""]+)"">").Groups(1).Value)
        Assert.NotEqual("", action)
        Site.Post(action, fill(fields).Split("|"c).SelectMany(Function(f) f.Split({"="c}, 2)).ToArray())
        Assert.Contains(If(fields.Contains("{d}"), digits, unique), Site.GetPage("/CaseManagement/" & fill(tab)))
    End Sub

    ''' <summary>Best-interest absence days are counted in the fiscal year against the maximum option, and not limited while the option is not set.</summary>
    <Fact>
    Public Sub AbsenceValidationCountsBestInterestDaysAgainstTheMaximum()
        Dim childID = ChildProviderData.NewChild(Site, ChildProviderData.NewFamily(), "Kid" & TestData.UniqueText())
        Dim typeID As Integer
        Using db As New CAREEntities
            Dim type As New AbsenceType With {.Name = "Best interest " & TestData.UniqueText(), .Code = "BI", .Excused = True}
            db.AbsenceTypes.AddObject(type)
            db.SaveChanges()
            typeID = type.ID
        End Using
        Dim created = Site.Post("/CaseManagement/Child/" & childID & "/Absences/Create", "AbsenceTypeID", typeID.ToString(), "StartDate", "01/04/2027", "StopDate", "01/05/2027")
        Assert.Matches("href=""/CaseManagement/Child/" & childID & "/Absences/Edit/\d+""", created)
        Using db As New CAREEntities
            Assert.Equal(1, db.ChildAbsences.Count(Function(a) a.ChildID = childID))
        End Using
        ' The tab's Edit link opens the row, and its form saves by the key name the absence route takes (form crawl).
        Dim edit = Regex.Match(Site.GetPage("/CaseManagement/Child/Absences/" & childID), "href=""([^""]*/Absences/Edit/\d+)""").Groups(1).Value
        Dim update = Regex.Match(Site.GetPage(edit), "<form method=""post"" action=""([^""]*)""").Groups(1).Value
        Assert.Contains("1/9/2027", Site.Post(update, "AbsenceTypeID", typeID.ToString(), "StartDate", "01/04/2027", "StopDate", "01/09/2027"))
        Site.Post(update, "AbsenceTypeID", typeID.ToString(), "StartDate", "01/04/2027", "StopDate", "01/05/2027")
        Assert.Contains("""Excused"":", Site.Post(ChildProviderData.ActionAddress(Site.GetPage("/CaseManagement/Child/Absences/" & childID), "UpdateAbsCounts")))
        Dim validate = ChildProviderData.ActionAddress(Site.GetPage("/CaseManagement/Child/" & childID & "/Absences/Add"), "ValidateAbsence")
        Dim check = Function(stopDate As String) Site.Post(validate, "ID", "0", "ChildID", childID.ToString(),
                                                          "AbsenceTypeID", typeID.ToString(), "StartDate", "01/06/2027", "StopDate", stopDate)
        ChildProviderData.WithOption("MaximumBestInterestDays", "3",
            Sub()
                Assert.Contains("""IsValidBestInterest"":""True""", check("01/06/2027"))
                Assert.Contains("""IsValidBestInterest"":""False""", check("01/07/2027"))
            End Sub)
        ' With no maximum set, the best interest days are not limited.
        ChildProviderData.WithOption("MaximumBestInterestDays", "", Sub() Assert.Contains("""IsValidBestInterest"":""True""", check("01/07/2027")))
    End Sub

    ''' <summary>Paid non-operational days in the projection year beyond the maximum are refused by date, and a
    ''' paid day on the Add form (ValidateNonOpDays, before it saves), an unpaid one not; the Add form saves a range of days.</summary>
    <Fact>
    Public Sub NonOperationalDaysBeyondTheLimitAreRefused()
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Dim check = "/CaseManagement/Provider/" & providerID & "/NonOperationalDays/ValidateHolidaysExceedNonOpDaysLimit?ProviderID=" & providerID & "&nonOpDates="
        Dim add = Site.GetPage(Net.WebUtility.HtmlDecode(Regex.Match(Site.GetPage("/CaseManagement/Provider/NonOperationalDays/" & providerID), "href=""([^""]+/Add[^""]*)""").Groups(1).Value))
        ChildProviderData.WithOption("MaximumProviderNonOPDays", "1",
            Sub() ChildProviderData.WithOption("LimitationOnOnOpDaysWhenExceedMax", "1",
                Sub()
                    Assert.Contains("""result"":1", Site.GetPage(check & "08/03/2026"))
                    Dim refused = Site.GetPage(check & "08/03/2026,08/04/2026")
                    Assert.Contains("""result"":0", refused)
                    Assert.Contains("Day(s) 08/04/2026 will not be saved.", refused)
                    ChildProviderData.WithOption("MaximumProviderNonOPDays", "0",
                        Sub()
                            Assert.Equal("0", PageCalls.CallCheck(Site, add, "Create", "ValidateNonOpDays", "NonOperationalDate", "03/02/2027", "NonOperationalPay", "true").Trim())
                            Assert.Equal("1", PageCalls.CallCheck(Site, add, "Create", "ValidateNonOpDays", "NonOperationalDate", "03/02/2027").Trim())
                        End Sub)
                End Sub))
        ' The Add form saves each day of its range (StopDate), with no classroom (ClassroomID left empty), and shows the last.
        Assert.Contains("11/3/2027", PageCalls.CallForm(Site, add, "Create", "NonOperationalDate", "11/01/2027", "StopDate", "11/03/2027", "Description", "Closed"))
        Assert.Contains("11/2/2027</td><td></td><td></td><td>Closed", Site.GetPage("/CaseManagement/ProviderNonOperationalDay/NonOpDaysListContent?parentId=" & providerID))
    End Sub

    ''' <summary>The federal holidays copied to the provider are found by their dates as its full list shows them; the
    ''' holiday selector that the tab opens in place shows another year's holidays.</summary>
    <Fact>
    Public Sub CopiedFederalHolidaysAreFoundByTheirDates()
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Dim screen = "/CaseManagement/ProviderNonOperationalDay/"
        Site.GetPage(screen & "CopyFedsHolidays?Dates=&Year=2028&ProviderID=" & providerID)
        Assert.Contains("Christmas Day", Site.GetPage(screen & "NonOpDaysListContent?parentId=" & providerID))
        Assert.Contains("Christmas Day", Site.GetPage(screen & "NonOpDaysListContentBySearchQuery?parentId=" & providerID & "&query=12/01/2028,12/31/2028"))
        ' The tab's Search (its own page) lists the days of its range.
        Dim tab = Site.GetPage("/CaseManagement/Provider/NonOperationalDays/" & providerID)
        Dim search = Site.GetPage(Regex.Match(tab, "action=""([^""]+/ListBySearchQuery)""").Groups(1).Value & "?query=" & Uri.EscapeDataString("12/01/2028,12/31/2028"))
        Assert.Contains("Christmas Day", search)
        Assert.DoesNotContain("Independence Day", search)
        Dim selector = PageCalls.CallForm(Site, Site.GetPage("/CaseManagement/Provider/NonOperationalDays/" & providerID), "HolidaySelector?")
        ' Another year's holidays open in place with their own Copy, which copies the ticked ones.
        Dim year = PageCalls.CallForm(Site, selector, "HolidaySelectorDetail", "Year", "2029")
        Assert.Contains("value=""12/25/2029""", year)
        PageCalls.CallForm(Site, year, "CopyFedsHolidays", "Dates", "12/25/2029")
        Assert.Contains("12/25/2029", Site.GetPage(screen & "NonOpDaysListContentBySearchQuery?parentId=" & providerID & "&query=12/01/2029,12/31/2029"))
    End Sub

    ''' <summary>The provider's direct-deposit notifications, one line a notice with the total of its lines.</summary>
    <Fact>
    Public Sub DirectDepositNotificationsAreSummedByNotice()
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Dim notice = "EFT" & TestData.UniqueText()
        AttendanceFeeData.Scalar("INSERT INTO ""tblProviderDirectDepositNotification"" (""ProviderID"", ""EFTNotificationNo"", ""CheckDate"", ""InvoiceAmount"")
                                 VALUES (@p0, @p1, '2027-02-05', 100.50), (@p0, @p1, '2027-02-05', 20.25)", providerID, notice)
        Dim summary = Site.GetPage("/CaseManagement/ProviderDirectDepositNotification/ListSummaryContent?parentId=" & providerID)
        Assert.Contains("<td>" & notice & "</td><td>2/5/2027</td><td>120.7500</td>", summary)
    End Sub

    ''' <summary>The maximum-enrollment check: a provider full with other children's current schedules is reported.</summary>
    <Fact>
    Public Sub MaximumEnrollmentCheckReportsAFullProvider()
        Dim familyID = ChildProviderData.NewFamily()
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Dim first = ChildProviderData.NewChild(Site, familyID, "Kid" & TestData.UniqueText())
        Dim second = ChildProviderData.NewChild(Site, familyID, "Kid" & TestData.UniqueText())
        Site.Post("/CaseManagement/Provider/General/" & providerID, "MaximumEnrollment", "1", "Denied", "False")
        Dim check = "/CaseManagement/Schedule/MaximumEnrollmentCheck?ChildID={0}&ProviderID=" & providerID
        Assert.Contains("""MaxProvider"":0", Site.GetPage(String.Format(check, second)))

        ChildProviderData.NewSchedule(Site, first, providerID, Date.Today.AddDays(-1).ToString("MM/dd/yyyy"))
        Assert.Contains("""MaxProvider"":1", Site.GetPage(String.Format(check, second)))
        ' The child already there does not count against itself.
        Assert.Contains("""MaxProvider"":0", Site.GetPage(String.Format(check, first)))
    End Sub

    ''' <summary>The program of the schedule's regular rows is changed on the child's program tab (none refused), and made the child's default.</summary>
    <Fact>
    Public Sub ScheduleRowsProgramIsChangedAndMadeTheChildsDefault()
        Dim childID = ChildProviderData.NewChild(Site, ChildProviderData.NewFamily(), "Kid" & TestData.UniqueText())
        Dim scheduleID = ChildProviderData.NewSchedule(Site, childID, ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText()))
        Dim programID = ChildProviderData.NewProgram()
        Using db As New CAREEntities
            db.ScheduleDetails.AddObject(New ScheduleDetail With {.Schedule = db.Schedules.Single(Function(s) s.ID = scheduleID),
                                         .PaymentType = db.PaymentTypes.First(Function(t) t.Code = "01"), .WeeklyHours = 20})
            db.SaveChanges()
        End Using
        Dim route = "/CaseManagement/Child/" & childID & "/ProgramSchedule/"
        Assert.Contains("name=""ProgramIDCurrent""", Site.GetPage(route & "EditProgram/" & scheduleID & "?ScheduleId=" & scheduleID & "&PaymentType=R"))
        Dim fields = {"ScheduleID", scheduleID.ToString(), "PaymentType", "R", "StartDate", "01/01/2027", "StopDate", "06/30/2027", "ProgramIDCurrent", ""}
        Assert.Contains("An program name is required.", Site.Post(route & "Update/" & scheduleID, fields.Concat({"ProgramID", ""}).ToArray()))
        Site.Post(route & "Update/" & scheduleID, fields.Concat({"ProgramID", programID.ToString()}).ToArray())
        Assert.Contains("EditProgram/" & scheduleID & "?ScheduleId=" & scheduleID & "&ProgramID=" & programID & "&", Site.GetPage(route & "List"))
        Assert.Contains("""success"":1", Site.GetPage(route & "UpdateDefaultProgram?ChildID=" & childID & "&ProgramID=" & programID))
        Dim tab = Site.GetPage("/CaseManagement/Child/Program/" & childID)
        Assert.Contains("""option"":", Site.GetPage(ChildProviderData.ActionAddress(tab, "ChildProgramSchedule/GenerateNOAOption_NewProgram") & "?ProgramNew=false"))
        Assert.Contains("NOA templates: 0", Site.GetPage(ChildProviderData.ActionAddress(tab, "ChildProgramSchedule/NOATemplateSelection") & "?ChildID=" & childID & "&EffectiveDate=01/01/2027&NOACategoryCode=CHILD&GenerateNOAOption=1"))
        Assert.Contains("""count"":0", PageCalls.CallButton(Site, tab, "ChildProgramSchedule/NOATemplateSelection", "ChildProgramSchedule/NOATemplateCount", "EffectiveDate", "01/01/2027"))
        Using db As New CAREEntities
            Assert.Equal(programID, db.Children.Single(Function(c) c.ID = childID).DefaultProgramID.Value)
        End Using
    End Sub

    ''' <summary>The child is transferred to another family; its transfer tab lists the move.</summary>
    <Fact>
    Public Sub ChildIsTransferredToAnotherFamily()
        Dim familyID = ChildProviderData.NewFamily()
        Dim childID = ChildProviderData.NewChild(Site, familyID, "Kid" & TestData.UniqueText())
        Dim toFamilyID = ChildProviderData.NewFamily()
        Assert.Contains("name=""FamilyIDFrom"" type=""text"" value=""" & familyID & """", Site.GetPage("/CaseManagement/ChildTransfer/Add?parentId=" & childID))
        Site.Post("/CaseManagement/ChildTransfer/Create?parentId=" & childID, "ChildID", childID.ToString(), "FamilyIDFrom", familyID.ToString(), "FamilyIDTo", toFamilyID.ToString())
        Assert.Contains("<td>" & familyID & "</td><td>" & toFamilyID & "</td>", Site.GetPage("/CaseManagement/Child/Transfer/" & childID))
        Using db As New CAREEntities
            Assert.Equal(toFamilyID, db.Children.Single(Function(c) c.ID = childID).FamilyID)
        End Using
    End Sub

    ''' <summary>A classroom's log note is added (a missing date refused), listed, edited and deleted.</summary>
    <Fact>
    Public Sub ClassroomLogNoteIsAddedEditedAndDeleted()
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Site.Post("/CaseManagement/Provider/" & providerID & "/Classroom/Create", "ProviderID", providerID.ToString(), "Name", "Room", "MaximumEnrollment", "10")
        Dim classroomID, noteID As Integer
        Using db As New CAREEntities
            classroomID = db.Classrooms.Single(Function(c) c.ProviderID = providerID).ID
        End Using
        Dim notes = "/CaseManagement/Classroom/" & classroomID & "/LogNotes/"
        ' The classroom page offers its log notes; their Add form starts at the classroom (form crawl).
        Assert.Contains(notes & "Add", Site.GetPage("/CaseManagement/Provider/" & providerID & "/Classroom/Show/" & classroomID))
        Assert.Contains("name=""ClassroomID"" type=""text"" value=""" & classroomID & """", Site.GetPage(notes & "Add"))
        Dim note = "Note " & TestData.UniqueText()
        Assert.Contains("You must enter a log date.", Site.Post(notes & "Create", "ClassroomID", classroomID.ToString(), "LogEntry", note, "LogDate", ""))
        Site.Post(notes & "Create", "ClassroomID", classroomID.ToString(), "LogEntry", note, "LogDate", "01/03/2027")
        Assert.Contains(note, Site.GetPage(notes & "List"))
        Using db As New CAREEntities
            noteID = db.ClassroomLogNotes.Single(Function(n) n.ClassroomID = classroomID).ID
        End Using
        Assert.Contains(note & " edited", Site.Post(notes & "Update/" & noteID, "ClassroomID", classroomID.ToString(), "LogEntry", note & " edited", "LogDate", "01/04/2027"))
        Assert.Contains("The log note record was successfully deleted.", Site.Post(notes & "Delete/" & noteID))
        Assert.DoesNotContain(note, Site.GetPage(notes & "List"))
    End Sub

    ''' <summary>A GAIN number added on the provider's GAIN screen is changed and deleted there.</summary>
    <Fact>
    Public Sub GAINNumberIsChangedAndDeleted()
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Dim path = "/CaseManagement/Provider/" & providerID & "/GAIN/", tab = "/CaseManagement/Provider/GAIN/" & providerID, number = "G" & TestData.UniqueText()
        Site.Post(path & "Create", "ProviderID", providerID.ToString(), "GAINNumber", number)
        Dim id = Regex.Match(Site.GetPage(tab), "GAIN/Edit/(\d+)").Groups(1).Value
        Site.Post(path & "Update/" & id, "ProviderID", providerID.ToString(), "GAINNumber", number & "x")
        Assert.Contains("<td>" & number & "x</td>", Site.GetPage(tab))
        Assert.Contains("successfully deleted", Site.Post(path & "Delete/" & id))
        Assert.DoesNotContain(number, Site.GetPage(tab))
    End Sub

    ''' <summary>A garnishment is added (shown as a percentage), changed to an amount, and its list counts what its
    ''' ledger lines have paid the payee.</summary>
    <Fact>
    Public Sub GarnishmentIsAddedChangedAndCountsWhatItDeducted()
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Dim path = "/CaseManagement/Provider/" & providerID & "/Garnishments/"
        Dim fields = {"ProviderID", providerID.ToString(), "GarnishmentType", "1", "GarnishmentRate", "10", "GarnishmentTotal", "500",
                      "StartDate", "01/01/2027", "StopDate", "12/31/2027", "PayTo", providerID.ToString()}
        Dim shown = Site.Post(path & "Create", fields)
        Assert.Contains("10.00%", shown)
        Dim id = CInt(Regex.Match(shown, "Garnishments/Edit/(\d+)").Groups(1).Value)
        fields(3) = "2" : fields(5) = "40"
        Assert.Contains("$40.00", Site.Post(path & "Update/" & id, fields))
        Dim paid = New AttendanceFeeData()
        AttendanceFeeData.Execute("INSERT INTO ""tblAPLedger"" (""LedgerDate"", ""BatchID"", ""VoucherID"", ""ProgramID"", ""ProviderID"", ""ProviderGarnishmentID"", ""StartDate"", ""StopDate"",
            ""PaymentTypeID"", ""RateTypeID"", ""CareTimeID"", ""Rate"", ""Units"", ""Total"", ""InExcessOfMonthlyRMR"", ""UserID"", ""Void"", ""Exported"", ""DirectDepositExport"", ""PayFamily"",
            ""Breakfast"", ""Lunch"", ""Snack"", ""Dinner"") SELECT '1990-01-01', 0, 0, ""ProgramID"", @p0, @p1, '1990-01-01', '1990-01-01', ""PaymentTypeID"", ""RateTypeID"",
            (SELECT min(""CareTimeID"") FROM ""tlkpCareTime""), 25, 1, 25, false, 1, false, false, false, 0, false, false, false, false FROM ""tblScheduleDetail"" WHERE ""ScheduleID"" = @p2",
            providerID, id, paid.ScheduleID)
        Assert.Contains("<td>500.0000</td><td>25.0000</td>", Site.GetPage("/CaseManagement/Provider/Garnishments/" & providerID))
    End Sub

    ''' <summary>A provider that a garnishment pays to is deleted, and the garnishment that paid it goes with it.</summary>
    <Fact>
    Public Sub DeletedProviderTakesTheGarnishmentsPayingItAlong()
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Dim payee = ChildProviderData.NewProvider(Site, "Payee " & TestData.UniqueText())
        Site.Post("/CaseManagement/Provider/" & providerID & "/Garnishments/Create", "ProviderID", providerID.ToString(), "GarnishmentType", "1", "GarnishmentRate", "10",
                  "GarnishmentTotal", "500", "StartDate", "01/01/2027", "StopDate", "12/31/2027", "PayTo", payee.ToString())
        Site.Post("/CaseManagement/Provider/Delete/" & payee)
        Assert.Equal(0L, CLng(PaymentCase.Scalar($"SELECT count(*) FROM ""tblProvider"" WHERE ""ProviderID"" = {payee}")))
        Assert.Equal(0L, CLng(PaymentCase.Scalar($"SELECT count(*) FROM ""tblProviderGarnishment"" WHERE ""ProviderID"" = {providerID}")))
    End Sub

    ''' <summary>A provider is deleted with its GAIN number, contact and log note; a provider with a schedule is refused.</summary>
    <Fact>
    Public Sub ProviderIsDeletedWithItsOwnRowsAndRefusedWithASchedule()
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        AttendanceFeeData.Execute("INSERT INTO ""tblProviderGAIN"" (""ProviderID"", ""GAINNumber"") VALUES (@p0, '123');
            WITH t AS (INSERT INTO ""tlkpCommunicationType"" (""CommType"") VALUES ('Phone') RETURNING ""CommTypeID"")
            INSERT INTO ""tlnkproviderCommunication"" (""providerID"", ""CommTypeID"", ""ParentTypeID"", ""AddSMS"") SELECT @p0, ""CommTypeID"", 1, false FROM t;
            INSERT INTO ""tlnkProviderLog"" (""ProviderLogID"", ""ProviderID"", ""LogDate"", ""LogNotes"", ""Viewed"")
            SELECT coalesce(max(""ProviderLogID""), 0) + 1, @p0, '2027-01-01', 'called', false FROM ""tlnkProviderLog""", providerID)
        Assert.Contains("The provider record was successfully deleted.", Site.Post("/CaseManagement/Provider/Delete/" & providerID))
        Assert.Equal(0L, CLng(AttendanceFeeData.Scalar("SELECT (SELECT count(*) FROM ""tblProvider"" WHERE ""ProviderID"" = @p0) + (SELECT count(*) FROM ""tblProviderGAIN"" WHERE ""ProviderID"" = @p0) + " &
            "(SELECT count(*) FROM ""tlnkproviderCommunication"" WHERE ""providerID"" = @p0) + (SELECT count(*) FROM ""tlnkProviderLog"" WHERE ""ProviderID"" = @p0)", providerID)))

        Dim scheduleID = NewScheduleOfANewChild()
        Dim busy = CInt(AttendanceFeeData.Scalar("SELECT ""ProviderID"" FROM ""tblSchedule"" WHERE ""ScheduleID"" = @p0", scheduleID))
        Assert.Contains("One or more schedules are assigned to this provider. The provider cannot be deleted.", Site.Post("/CaseManagement/Provider/Delete/" & busy))
        Assert.Equal(1L, CLng(AttendanceFeeData.Scalar("SELECT count(*) FROM ""tblProvider"" WHERE ""ProviderID"" = @p0", busy)))
    End Sub

    ''' <summary>A provider document is uploaded (multipart, as its Add form sends it), its file served, changed (the file
    ''' kept), found by the search and deleted.</summary>
    <Fact>
    Public Sub ProviderDocumentIsUploadedServedFoundAndDeleted()
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Dim category As New DocumentCategory With {.Name = "Licenses", .Code = "LI"}
        Using db As New CAREEntities
            db.DocumentCategories.AddObject(category)
            db.SaveChanges()
        End Using
        Dim path = "/CaseManagement/ProviderLaserficheDocument/", parent = "?parentId=" & providerID, text = "scan " & TestData.UniqueText()
        Assert.Contains("name=""Filepath""", Site.GetPage(path & "Add" & parent))
        Dim files As New FamilyScreenTests(Site)
        Dim fields = {"ProviderID", providerID.ToString(), "Date", "03/01/2026", "Description", "March license", "DocumentCategoryID", category.ID.ToString()}
        Dim id = Regex.Match(files.PostFile(path & "Create" & parent, "Filepath", text, fields), "providerDocumentID=(\d+)").Groups(1).Value
        Assert.Equal(text, Site.GetPage(path & "ShowDocument?providerDocumentID=" & id))
        fields(5) = "April license"
        files.PostFile(path & "Update/" & id & parent, "Filepath", Nothing, fields)
        Assert.Equal(text, Site.GetPage(path & "ShowDocument?providerDocumentID=" & id))
        Assert.Contains("<td>April license</td>", PageCalls.CallForm(Site, Site.GetPage("/CaseManagement/Provider/LaserficheDocuments/" & providerID), "ProviderLaserficheDocument/ListBySearchQuery", "query", ",licenses,april"))
        Site.Post(path & "Delete/" & id & parent)
        Assert.DoesNotContain("April license", Site.GetPage("/CaseManagement/Provider/Documents/" & providerID))
    End Sub

    ''' <summary>An RMR payment alert added for a child at the provider lists for them, and by the dates it spans.</summary>
    <Fact>
    Public Sub RMRPaymentAlertIsAddedAndListedByItsDates()
        Dim childID = ChildProviderData.NewChild(Site, ChildProviderData.NewFamily(), "Kid" & TestData.UniqueText())
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Dim path = "/CaseManagement/ProviderPaymentRMRAlert/", who = "childID=" & childID & "&providerID=" & providerID, text = "Above RMR " & TestData.UniqueText()
        Dim tab = Site.GetPage("/CaseManagement/Provider/PaymentAlert/" & providerID), child = {"childID", childID.ToString(), "startDate", "01/15/2027", "stopDate", "02/28/2027"}
        Assert.Contains("name=""ProviderID"" type=""text"" value=""" & providerID & """", PageCalls.CallForm(Site, tab, "AddAlert", child))
        Site.Post(path & "Create", "ProviderID", providerID.ToString(), "ChildID", childID.ToString(), "StartDate", "01/01/2027", "StopDate", "01/31/2027", "Description", text)
        Assert.Contains(text, PageCalls.CallButton(Site, tab, "AddAlert", "ListAlert", child))
        Assert.Contains(text, PageCalls.CallButton(Site, tab, "AddAlert", "ListContentAlert", child))
        Assert.Contains(text, PageCalls.CallButton(Site, tab, "AddAlert", "ProviderPaymentRMRAlert/ListContentBySearchDates", child))
        Assert.DoesNotContain(text, Site.GetPage(path & "ListContentBySearchDates?" & who & "&startDate=02/01/2027&stopDate=02/28/2027"))
    End Sub

    ''' <summary>A provider reminder is added from its Add form (a missing specialist refused) and changed; a task given to
    ''' it on the selector its Edit page links answers the reminder's completion date, and is marked complete from that page.</summary>
    <Fact>
    Public Sub ProviderReminderIsAddedChangedAndGivenATask()
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Dim specialist As New Specialist With {.FirstName = "Sam", .Active = True}
        Dim task As New ComplianceTask With {.Name = "Inspection " & TestData.UniqueText(), .Provider = True}
        Using db As New CAREEntities
            db.Specialists.AddObject(specialist)
            db.ComplianceTasks.AddObject(task)
            db.SaveChanges()
        End Using
        Dim path = "/CaseManagement/ProviderReminder/", parent = "?parentId=" & providerID, text = "Reminder " & TestData.UniqueText()
        Dim add = Site.GetPage(path & "Add" & parent)
        Assert.Contains("name=""ProviderID"" type=""text"" value=""" & providerID & """", add)
        Assert.Contains("name=""SubmitFromAdd"" type=""hidden"" value=""True""", add)
        ' A ticked Compliance Entry is sent alone (its hidden false held back), as Create reads it.
        Assert.Contains("querySelector(""input[type=hidden][name=ComplianceEntry]"").disabled = box.checked", add)
        Dim fields = {"ProviderID", providerID.ToString(), "SpecialistID", "", "DueDate", "05/01/2027", "CompletionDate", "", "Description", text,
                      "ComplianceEntry", "false", "SubmitFromAdd", "True", "SelectTasks", ""}
        Assert.Contains("You must select a specialist.", Site.Post(path & "Create" & parent, fields))
        fields(3) = specialist.ID.ToString()
        Dim id = CInt(Regex.Match(Site.Post(path & "Create" & parent, fields), "ProviderReminder/Update/(\d+)").Groups(1).Value)
        Dim compliance = CInt(Regex.Match(Site.Post(path & "Create" & parent, fields.Select(Function(v, i) If(i = 11, "true", v)).ToArray()), "ProviderReminder/Update/(\d+)").Groups(1).Value)
        Using db As New CAREEntities
            Assert.True(db.ProviderReminders.Single(Function(r) r.ID = compliance).ComplianceEntry)
        End Using
        fields(7) = "06/01/2027" : fields(13) = "False"
        Assert.Contains("successfully updated", Site.Post(path & "Update/" & id & parent, fields))
        Assert.Contains("<td>6/1/2027</td><td>" & text & "</td>", Site.GetPage("/CaseManagement/Provider/Reminder/" & providerID))
        Dim selector = Site.GetPage(Net.WebUtility.HtmlDecode(Regex.Match(Site.GetPage(path & "Edit/" & id & parent), "href=""([^""]+TaskSelector[^""]+)""").Groups(1).Value))
        Assert.Contains("value=""" & task.ID & """", selector)
        PageCalls.CallForm(Site, selector, "UpdateTasks", "assigned_tasks", task.ID.ToString())
        Assert.Contains("value=""" & task.ID & """ checked=""checked""", Site.GetPage(Net.WebUtility.HtmlDecode(Regex.Match(Site.GetPage(path & "Edit/" & id & parent), "href=""([^""]+TaskSelector[^""]+)""").Groups(1).Value)))
        Using db As New CAREEntities
            Dim given = db.ProviderComplianceTasks.Single(Function(t) t.ProviderComplianceID = id)
            Assert.Equal(task.ID, given.ComplianceTaskID)
            Assert.Contains("""completionDate"":""6/1/2027""", Site.GetPage(path & "RequeryCompletionDate?providerComplianceTaskID=" & given.ID))
            Assert.Contains("""completionDate"":""" & Date.Today.ToString("d", New Globalization.CultureInfo("en-US")) & """", PageCalls.CallForm(Site, Site.GetPage(path & "Edit/" & id & parent), "MarkComplete"))
        End Using
    End Sub

    ''' <summary>Opening Add makes the provider's request for documentation; its template and notes are saved, a required
    ''' document assigned, and FindTemplate tells its template a letter.</summary>
    <Fact>
    Public Sub RequestForDocumentationIsMadeWithItsTemplateAndDocument()
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Dim template As New ProviderNOATemplate With {.TemplateType = "Letter", .NOAText = "Dear provider", .Letter = True, .RequestForDocumentation = True}
        Dim document As New ProviderRequiredDocument With {.Name = "License " & TestData.UniqueText()}
        Using db As New CAREEntities
            db.ProviderNOATemplates.AddObject(template)
            db.ProviderRequiredDocuments.AddObject(document)
            db.SaveChanges()
        End Using
        Dim path = "/CaseManagement/Provider/" & providerID & "/RequestForDocumentation/", notes = "Send " & TestData.UniqueText()
        Dim id = Regex.Match(Site.GetPage(path & "Add"), "RequestForDocumentation/Edit/(\d+)").Groups(1).Value
        Site.Post(path & "Update/" & id, "CreationDate", "01/02/2027", "EffectiveDate", "01/02/2027", "Notes", notes, "PrintAddress", "2", "Spanish", "false",
                  "TemplateTypeID", "2", "TemplateID", template.ID.ToString())
        Assert.Contains("<td>" & notes & "</td><td>2</td><td></td><td></td><td>" & template.ID & "</td>", Site.GetPage("/CaseManagement/Provider/RequestForDocumentation/" & providerID))
        ' The request's page fills the letter templates (type 2), tells its template a letter, and lists its required documents.
        Dim edit = Site.GetPage(path & "Edit/" & id)
        Assert.Contains("""" & template.ID & """:""Letter|Dear provider""", PageCalls.CallFill(Site, edit, "RequeryRequestForDocTemplate", "TemplateTypeID", "2"))
        Assert.Contains("""letter"":1", PageCalls.CallFill(Site, edit, "FindTemplate", "TemplateID", template.ID.ToString()))
        Dim selector = Site.GetPage(Net.WebUtility.HtmlDecode(Regex.Match(edit, "href=""([^""]+RequiredDocumentSelector[^""]+)""").Groups(1).Value))
        PageCalls.CallForm(Site, selector, "UpdateDocuments", "assigned_documents", document.ID.ToString())
        Assert.Contains("{""" & document.ID & """:""" & document.Name & """}", PageCalls.CallButton(Site, edit, "Update", "RequiredDocuments"))
    End Sub

    ''' <summary>
    ''' The schedule's rows with their options on: a weekly row whose hours overlap another's on a shared day is refused; the schedule's
    ''' page tells of the age bracket the child enters before its stop date; its update takes its rows' rates from the rate book.
    ''' </summary>
    <Fact>
    Public Sub ScheduleRowsOverlapNextAgeBracketAndRateBookAreTakenOnWithTheirOptions()
        Dim childID = ChildProviderData.NewChild(Site, ChildProviderData.NewFamily(), "Kid" & TestData.UniqueText())
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Dim scheduleID = ChildProviderData.NewSchedule(Site, childID, providerID)
        Dim regularID, rateTypeID, detailID, bracketID As Integer
        Using db As New CAREEntities
            regularID = db.PaymentTypes.First(Function(t) t.Code = "01").ID
            Dim rateType As New RateType With {.Name = "Weekly " & TestData.UniqueText()}
            Dim book As New RateBook With {.Name = "Book " & TestData.UniqueText()}
            Dim detail As New RateBookDetail With {.RateBook = book, .RateBookDetailDescription = New RateBookDetailDescription With {.Name = "Full week"}}
            detail.RateBookDetailRates.Add(New RateBookDetailRate With {.EffectiveDate = #1/1/2026#, .StartAge = 0, .StopAge = 13, .RateType = rateType, .FullTimeRate = 275, .PartTimeRate = 150})
            db.RateBookDetails.AddObject(detail)
            Dim bracket As New AgeBracket With {.Name = "School age " & TestData.UniqueText(), .MinAge = 7, .MaxAge = 13}
            db.AgeBrackets.AddObject(bracket)
            db.SaveChanges()
            Dim provider = db.Providers.Single(Function(p) p.ID = providerID)
            provider.RateBookID = book.ID
            ' The sync's check wants a market rate above the book's (part-time care, the bracket the child is in on the start).
            provider.RMRDescription = New RMRDescription With {.Name = "RMR " & TestData.UniqueText()}
            db.RegionalMarketRates.AddObject(New RegionalMarketRate With {.RMRDescription = provider.RMRDescription, .EffectiveDate = #1/1/2026#,
                                             .ProviderTypeID = provider.ProviderTypeID.Value, .AgeBracket = bracket, .CareTimeID = 2, .RateType = rateType, .Rate = 300})
            db.SaveChanges()
            rateTypeID = rateType.ID
            detailID = detail.ID
            bracketID = bracket.ID
        End Using
        Dim route = "/CaseManagement/Schedule/" & scheduleID & "/Enrollment/0/Create/01"
        Dim row = Function(start As String, [stop] As String, day As String) Site.Post(route, "ScheduleID", scheduleID.ToString(), "PaymentTypeID", regularID.ToString(),
            "RateTypeID", rateTypeID.ToString(), "RateBookDetailID", detailID.ToString(), "StartTime", start, "StopTime", [stop], "Hours", "2", "WeeklyHours", "4",
            "FullTimeRate", "100", day, "true", "Variable", "false")
        Try
            ChildProviderData.WithOption("ValidateScheduleTimeOverlap", "1",
                Sub()
                    Assert.Contains("successfully updated", row("08:00", "12:00", "Tuesday"))
                    Assert.Contains("Overlapping Days and/ or times have been entered.", row("11:00", "13:00", "Tuesday"))
                    Assert.Contains("successfully updated", row("11:00", "13:00", "Wednesday"))
                End Sub)
            Site.Fetch(Site.Cookies, "/CaseManagement/Schedule/" & scheduleID & "/Enrollment/SaveScheduleChanges/0", "RegularCertificateNotes=&VacationCertificateNotes=&ScheduleAlerts=")
            ChildProviderData.WithOption("ScheduleAgeBracket", "1",
                Sub() Assert.Contains("The child will turn age 7 on 1/2/2027.", Site.GetPage("/CaseManagement/Schedule/Show/" & scheduleID)))
            ChildProviderData.WithOption("SyncScheduleRateBook", "1",
                Sub() Site.Post("/CaseManagement/Schedule/Update/" & scheduleID, "ChildID", childID.ToString(), "ProviderID", providerID.ToString(), "ProviderName", "", "ProviderPaymentNotes", "", "StartDate", "01/02/2027",
                                "StopDate", "06/30/2027", "PrimaryProvider", "true", "IncludeInProjection", "true", "IncludeInFamilyFee", "true", "UpdateChildEnrolledDate", "0"))
            Using db As New CAREEntities
                Assert.Equal({"275.0000/150.0000", "275.0000/150.0000"}, db.ScheduleDetails.Where(Function(d) d.Schedule.ID = scheduleID).ToList().
                             Select(Function(d) d.FullTimeRate.Value.ToString("0.0000") & "/" & d.PartTimeRate.Value.ToString("0.0000")).ToArray())
            End Using
        Finally
            ' The age bracket is the whole agency's: removed, with its market rate.
            Using db As New CAREEntities
                db.RegionalMarketRates.DeleteObject(db.RegionalMarketRates.Single(Function(m) m.AgeBracketID = bracketID))
                db.AgeBrackets.DeleteObject(db.AgeBrackets.Single(Function(b) b.ID = bracketID))
                db.SaveChanges()
            End Using
        End Try
    End Sub

    ''' <summary>A new schedule of a new child with a new provider; its ID.</summary>
    Private Function NewScheduleOfANewChild() As Integer
        Return ChildProviderData.NewSchedule(Site, ChildProviderData.NewChild(Site, ChildProviderData.NewFamily(), "Kid" & TestData.UniqueText()),
                                             ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText()))
    End Function

    ''' <summary>The schedule's Save all asks the family need and the provider hours checks only where their
    ''' options (ValidateScheduleWithFamilyNeed, ValidateScheduleWithProviderHours) are on.</summary>
    <Fact>
    Public Sub SaveAllAsksTheFamilyNeedAndProviderHoursChecksWhereTheirOptionsAreOn()
        Dim enrollment = "/CaseManagement/Schedule/Enrollment/" & NewScheduleOfANewChild() & "/0"
        Dim saveAll = Function() Regex.Match(Site.GetPage(enrollment), "SaveAllDetail[^>]*data-checks='([^']*)'").Groups(1).Value
        Assert.DoesNotContain("ValidateByFamilyNeed", saveAll())
        Assert.DoesNotContain("ValidateProviderHours", saveAll())
        ChildProviderData.WithOption("ValidateScheduleWithFamilyNeed", "1", Sub() Assert.Contains("ValidateByFamilyNeed", saveAll()))
        ChildProviderData.WithOption("ValidateScheduleWithProviderHours", "1", Sub() Assert.Contains("ValidateProviderHours", saveAll()))
    End Sub

    ''' <summary>A new child of a family with a case number starts with it where DefaultCaseNumber (with or
    ''' without ChildGetsFamilyCaseNumber) is on, and empty under the seeded options.</summary>
    <Fact>
    Public Sub NewChildStartsWithTheFamilysCaseNumberWhereTheOptionSaysSo()
        Dim familyID = ChildProviderData.NewFamily(), caseNumber = "C" & TestData.UniqueText()
        Using db As New CAREEntities
            db.Families.Single(Function(f) f.ID = familyID).CaseNumber = caseNumber
            db.SaveChanges()
        End Using
        Dim field = Function() Regex.Match(Site.GetPage("/CaseManagement/Child/New?familyId=" & familyID), "<input id=""CaseNumber""[^>]*>").Value
        Assert.DoesNotContain(caseNumber, field())
        ChildProviderData.WithOption("DefaultCaseNumber", "1", Sub()
                                                                   Assert.Contains("value=""" & caseNumber & """", field())
                                                                   ChildProviderData.WithOption("ChildGetsFamilyCaseNumber", "1", Sub() Assert.Contains("value=""" & caseNumber & """", field()))
                                                               End Sub)
    End Sub

    ''' <summary>The enrollment page opens the choice of a regular or a variable row in place; a new row's rate fields fill
    ''' from its rate book row's rates for the rate type and ages (RateBookDetailRate).</summary>
    <Fact>
    Public Sub EnrollmentOpensTheRowChoiceAndANewRowFillsItsRateBookRates()
        Dim scheduleID = NewScheduleOfANewChild()
        Dim enrollment = Site.GetPage("/CaseManagement/Schedule/Enrollment/" & scheduleID & "/0")
        Assert.Contains("Regular schedule | Variable schedule", PageCalls.CallButton(Site, enrollment, "AutoScheduleCriteria", "VariableScheduleSelection"))
        Dim rateBook As New RateBook With {.Name = "Book " & TestData.UniqueText()}
        Dim rateType As New RateType With {.Name = "Daily " & TestData.UniqueText()}
        Dim detail As New RateBookDetail
        Using db As New CAREEntities
            db.RateBooks.AddObject(rateBook)
            db.RateTypes.AddObject(rateType)
            db.SaveChanges()
            detail.RateBookID = rateBook.ID
            db.RateBookDetails.AddObject(detail)
            db.SaveChanges()
            db.RateBookDetailRates.AddObject(New RateBookDetailRate With {.RateBookDetailID = detail.ID, .EffectiveDate = #1/1/2026#, .StartAge = 0, .StopAge = 5,
                                             .RateTypeID = rateType.ID, .FullTimeRate = 40, .PartTimeRate = 25, .FullFeeRate = 45})
            db.SaveChanges()
        End Using
        Dim row = Site.GetPage(Net.WebUtility.HtmlDecode(Regex.Match(enrollment, "href=""([^""]+/Add/[^""]*)"">Add row<").Groups(1).Value))
        ' Not asked while no rate book row is chosen: the action cannot answer without one.
        Assert.Null(PageCalls.CallFill(Site, row, "RateBookDetailRate", "RateTypeID", rateType.ID.ToString(), "StartAge", "0", "StopAge", "5"))
        Dim rates = PageCalls.CallFill(Site, row, "RateBookDetailRate", "RateBookDetailID", detail.ID.ToString(), "RateTypeID", rateType.ID.ToString(), "StartAge", "0", "StopAge", "5")
        Assert.Contains("""FullTimeRate"":40", rates)
        Assert.Contains("""PartTimeRate"":25", rates)
        ' The answer fills the row's own rate fields, each from its key.
        Assert.Matches("<input [^>]*data-key=""PartTimeRate""[^>]*name=""PartTimeRate""", row)
    End Sub

    ''' <summary>A schedule compliance record is refused without a specialist, added, given a task on its task
    ''' selector, changed (a record with a task), its task marked complete, and deleted.</summary>
    <Fact>
    Public Sub ScheduleComplianceIsAddedGivenATaskCompletedAndDeleted()
        Dim scheduleID = NewScheduleOfANewChild(), screen = "/CaseManagement/ScheduleCompliance/"
        Dim specialist = AttendanceFeeData.Scalar("INSERT INTO ""tlkpSpecialist"" (""FirstName"", ""Active"") VALUES ('Sam', true) RETURNING ""SpecialistID""").ToString()
        Dim taskName = "Task " & TestData.UniqueText()
        Dim task = AttendanceFeeData.Scalar("INSERT INTO ""tlkpComplianceTask"" (""ComplianceTask"", ""Family"", ""Provider"", ""Schedule"") VALUES (@p0, false, false, true) RETURNING ""ComplianceTaskID""", taskName).ToString()
        Dim fields = {"ScheduleID", scheduleID.ToString(), "DueDate", "05/01/2027", "SubmitFromAdd", "True", "SpecialistID", ""}
        Assert.Contains("You must select a specialist.", Site.Post(screen & "Create?parentId=" & scheduleID, fields))
        fields(7) = specialist
        Dim edit = Site.Post(screen & "Create?parentId=" & scheduleID, fields)
        Dim id = Regex.Match(edit, "ScheduleCompliance/Update/(\d+)").Groups(1).Value
        Dim selector = Net.WebUtility.HtmlDecode(Regex.Match(edit, "href=""([^""]+TaskSelector[^""]+)""").Groups(1).Value)
        Assert.Contains(taskName, Site.GetPage(selector))
        Site.Post(selector.Replace("TaskSelector", "UpdateTasks"), "assigned_tasks", task)
        ' The selector opened again offers the record's task ticked, so saving it again keeps the task.
        Assert.Contains("value=""" & task & """ checked=""checked""", Site.GetPage(selector))
        ' The change answers its Edit page (the task list that the page renders on GET is left out of the POST's answer).
        Assert.Contains("<h2>Edit ScheduleCompliance</h2>", Site.Post(screen & "Update/" & id & "?parentId=" & scheduleID, "ScheduleID", scheduleID.ToString(), "DueDate", "05/15/2027", "SpecialistID", specialist, "SubmitFromAdd", "False"))
        Dim taskID = AttendanceFeeData.Scalar("SELECT t.""ScheduleComplianceTaskID"" FROM ""tblScheduleComplianceTask"" t JOIN ""tblScheduleCompliance"" c USING (""ScheduleComplianceID"")
                                              WHERE c.""ScheduleComplianceID"" = @p0 AND c.""DueDate"" = '2027-05-15'", CInt(id)).ToString()
        Dim edited = Site.GetPage(screen & "Edit/" & id & "?parentId=" & scheduleID)
        Assert.Contains("<option value=""" & taskID & """>" & taskName, edited)
        Assert.Contains("""completionDate"":""" & Date.Today.ToString("d", New Globalization.CultureInfo("en-US")) & """", PageCalls.CallForm(Site, edited, "MarkComplete"))
        Assert.Contains("""completionDate"":""""", Site.GetPage(screen & "RequeryCompletionDate?scheduleComplianceTaskID=" & taskID))
        Dim tab = "/CaseManagement/Schedule/Compliance/" & scheduleID
        Assert.Contains(screen & "Edit/" & id & "?", Site.GetPage(tab))
        Assert.Equal("The Schedule compliance was successfully deleted.", Site.Post(screen & "Delete/" & id & "?parentId=" & scheduleID))
        Assert.DoesNotContain(screen & "Edit/" & id & "?", Site.GetPage(tab))
    End Sub

    ''' <summary>A schedule's fixed fee is refused without a description, added, listed, changed and deleted.</summary>
    <Fact>
    Public Sub ScheduleFixedFeeIsAddedChangedAndDeleted()
        Dim scheduleID = NewScheduleOfANewChild(), name = "Fee " & TestData.UniqueText()
        Dim screen = "/CaseManagement/Schedule/" & scheduleID & "/FixedFees/", tab = "/CaseManagement/Schedule/FixedFees/" & scheduleID
        Dim fields = {"ScheduleID", scheduleID.ToString(), "FeeDate", "02/01/2027", "Description", "", "Amount", "25", "AppliesTo", "1", "Recurrence", "0", "PaidByParent", "false"}
        Assert.Contains("You must enter a description.", Site.Post(screen & "Create", fields))
        fields(5) = name
        Site.Post(screen & "Create", fields)
        Dim id = Regex.Match(Site.GetPage(tab), "FixedFees/Edit/(\d+)").Groups(1).Value
        fields(7) = "30"
        Site.Post(screen & "Update/" & id, fields)
        Assert.Equal(30D, CDec(AttendanceFeeData.Scalar("SELECT ""FeeAmount"" FROM ""tblScheduleFee"" WHERE ""ScheduleFeeID"" = @p0 AND ""FeeDescription"" = @p1", CInt(id), name)))
        Assert.Equal("The fee was successfully deleted.", Site.Post(screen & "Delete/" & id))
        Assert.DoesNotContain(name, Site.GetPage(tab))
    End Sub

    ''' <summary>A schedule's certificate is refused while the schedule is not effective on its date, added, shown,
    ''' given a required document, changed and deleted; the template and effective-date lookups answer.</summary>
    <Fact>
    Public Sub ScheduleCertificateIsAddedGivenADocumentChangedAndDeleted()
        Dim scheduleID = NewScheduleOfANewChild(), note = "Cert " & TestData.UniqueText()
        Dim screen = "/CaseManagement/Schedule/" & scheduleID & "/NOACertificate/", tab = "/CaseManagement/Schedule/NOACertificate/" & scheduleID
        Dim fields = {"CreationDate", "01/05/2027", "EffectiveDate", "01/01/2020", "RequireActiveSchedule", "true", "Notes", note, "CertificateReportTypeID", "2",
                      "PrintAddress", "0", "Spanish", "false", "Amendment", "false", "IncludeAllChildren", "false"}
        Assert.Contains("The schedule must be effective in order to generate an NOA/Certificate", Site.Post(screen & "Create", fields))
        fields(3) = "01/02/2027"
        Dim shown = Site.Post(screen & "Create", fields)
        Assert.Contains(note, shown)
        Dim id = Regex.Match(shown, "NOACertificate/Edit/(\d+)").Groups(1).Value
        Assert.Contains("""effectiveDate"":""1/1/2027""", PageCalls.CallForm(Site, Site.GetPage(tab), "GetEffectiveDate"))
        Dim text = "Ends care " & TestData.UniqueText(), document = "Form " & TestData.UniqueText()
        AttendanceFeeData.Scalar("INSERT INTO ""tlkpProviderNOATemplate"" (""NOA"", ""NOATermination"", ""Certificate"", ""RequestForDocumentation"", ""TemplateType"", ""Spanish"", ""NOAText"", ""Letter"")
                                  VALUES (false, true, false, false, 'Term', false, @p0, false)", text)
        Assert.Contains("Term | " & text, PageCalls.CallFill(Site, Site.GetPage(screen & "Edit/" & id), "GetNOATemplateListing", "CertificateReportTypeID", "1"))
        Dim documentID = AttendanceFeeData.Scalar("INSERT INTO ""tlkpProviderRequiredDocument"" (""ProviderRequiredDocument"") VALUES (@p0) RETURNING ""ProviderRequiredDocumentID""", document).ToString()
        Dim selector = Regex.Match(Site.GetPage(screen & "Edit/" & id), "href=""([^""]+RequiredDocumentSelector[^""]+)""").Groups(1).Value
        Assert.Contains(document, Site.GetPage(selector))
        Site.Post(screen & "UpdateDocuments/" & id, "assigned_documents", documentID)
        Assert.Contains(document, PageCalls.CallButton(Site, Site.GetPage(screen & "Edit/" & id), "Update", "RequiredDocuments"))
        fields(7) = note & " changed"
        Assert.Contains(note & " changed", Site.Post(screen & "Update/" & id, fields))
        Assert.Equal("The certificate was successfully deleted.", Site.Post(screen & "Delete/" & id))
        Assert.DoesNotContain(note, Site.GetPage(tab))
    End Sub

    ''' <summary>With no certificate format set, a new certificate offers the default certificate (type 2), as the reports print one.</summary>
    <Fact>
    Public Sub NewCertificateWithoutAFormatOffersTheDefaultCertificate()
        Dim scheduleID = NewScheduleOfANewChild()
        ChildProviderData.WithOption("CertificateFormat", "",
            Sub() Assert.Contains("name=""CertificateReportTypeID"" type=""text"" value=""2""", Site.GetPage("/CaseManagement/Schedule/" & scheduleID & "/NOACertificate/Add")))
    End Sub

    ''' <summary>The other rates tab lists the agency's other rate descriptions in place (DescriptionList).</summary>
    <Fact>
    Public Sub OtherRatesTabListsTheDescriptionsInPlace()
        Dim description As New OtherRateDescription With {.Name = "Rate " & TestData.UniqueText()}
        Using db As New CAREEntities
            db.OtherRateDescriptions.AddObject(description)
            db.SaveChanges()
        End Using
        Assert.Contains(description.ID & ": " & description.Name, PageCalls.CallForm(Site, Site.GetPage("/CaseManagement/Schedule/OtherRates/" & NewScheduleOfANewChild()), "DescriptionList"))
    End Sub

    ''' <summary>A user whose group may not add family compliance records or notices is given the blank New form by
    ''' FamilyCompliance/Create and FamilyNOA/Create, and nothing is added.</summary>
    <Fact>
    Public Sub FamilyComplianceAndNoticeCreateGiveTheNewFormToAUserWhoMayNotAdd()
        Dim group = "group" & TestData.UniqueText(), logon = "user" & TestData.UniqueText(), familyID = ChildProviderData.NewFamily()
        Site.Post("/Utilities/Group/NewGroup", "groupName", group, "DisplayLicenseExpirationNotice", "false")
        Site.Post("/Utilities/Security/GrantAll", "groupName", group)
        Dim groupID = AttendanceFeeData.Scalar("SELECT ""GroupID"" FROM ""tlkpGroup"" WHERE ""GroupName"" = @p0", group).ToString()
        For Each form In {"FamilyReviewForm", "FamilyNOAEditForm"}
            Dim objectID = AttendanceFeeData.Scalar("SELECT ""ObjectID"" FROM ""tlkpObject"" WHERE ""CARENETObjectName"" = @p0", form).ToString()
            Assert.Contains("Add False", Site.Post("/Utilities/Security/ToggleProperty", "ObjectID", objectID, "propertyType", "Add", "GroupID", groupID))
        Next
        Site.Post("/Utilities/User/Create", "Logon", logon, "FirstName", "Test", "LastName", logon, "GroupID", groupID, "DivisionID", "1", "DivisionAdmin", "false",
                  "PasswordExpirationDays", "0", "ForcePasswordChange", "false", "Inactive", "false", "SMSCaseloadOnly", "false", "Password", "Passw0rd1")
        Dim session As New Net.CookieContainer
        Dim login = SiteFixture.SignInForm(Site.Fetch(session, "/Authentication/Login", Nothing), "Passw0rd1").Replace("username=" & SiteFixture.AdminLogon, "username=" & logon)
        Assert.Contains("<h2>Dashboard</h2>", Site.Fetch(session, "/Authentication/Login", login))
        Assert.Contains("<h2>New FamilyCompliance</h2>", Site.Fetch(session, "/CaseManagement/Family/" & familyID & "/Compliance/Create", SiteFixture.Form("DueDate", "05/01/2026")))
        Assert.Contains("<h2>New FamilyNOA</h2>", Site.Fetch(session, "/CaseManagement/FamilyNOA/Create?familyID=" & familyID, SiteFixture.Form("NOADate", "01/01/2026")))
        Assert.Equal(0L, CLng(AttendanceFeeData.Scalar("SELECT (SELECT count(*) FROM ""tblFamilyCompliance"" WHERE ""FamilyID"" = @p0) + (SELECT count(*) FROM ""tlnkFamilyNOA"" WHERE ""FamilyID"" = @p0)", familyID)))
    End Sub
End Class

''' <summary>Rows the child and provider screen tests make for themselves.</summary>
Friend Module ChildProviderData

    ''' <summary>A family in the seeded division (the family screens belong to another part).</summary>
    Function NewFamily() As Integer
        Using db As New CAREEntities
            Dim family As New Family With {.ID = TestData.NextID("FamilyID"), .PrimaryFirstName = "Ann", .PrimaryLastName = "Family" & TestData.UniqueText(), .DivisionID = db.Divisions.OrderBy(Function(d) d.ID).First().ID}
            db.Families.AddObject(family)
            db.SaveChanges()
            Return family.ID
        End Using
    End Function

    Function NewProgram() As Integer
        Using db As New CAREEntities
            Dim program As New Program With {.Name = "Program " & TestData.UniqueText()}
            db.Programs.AddObject(program)
            db.SaveChanges()
            Return program.ID
        End Using
    End Function

    Function ChildFields(familyID As Integer, firstName As String, birthDate As String) As String()
        Return {"familyID", familyID.ToString(), "FamilyID", familyID.ToString(), "FirstName", firstName, "LastName", "Tester", "BirthDate", birthDate,
                "ConcurrentCare", "false", "GuardianChild", "false", "Exclude9600", "false", "ExcludeFromFoodProgram", "false", "FosterChild", "false"}
    End Function

    ''' <summary>Adds a child on the child screen; its ID from the page the save leads to.</summary>
    Function NewChild(site As SiteFixture, familyID As Integer, firstName As String) As Integer
        Dim page = site.Post("/CaseManagement/Child/Create", ChildFields(familyID, firstName, "01/02/2020"))
        Return CInt(Regex.Match(page, "<h2>Child (\d+): " & firstName).Groups(1).Value)
    End Function

    ''' <summary>Adds a provider (of a new provider type) on the provider screen; its ID from the page the save leads to.</summary>
    Function NewProvider(site As SiteFixture, name As String) As Integer
        Dim typeID As Integer
        Using db As New CAREEntities
            Dim type As New ProviderType With {.Name = "Type " & TestData.UniqueText()}
            db.ProviderTypes.AddObject(type)
            db.SaveChanges()
            typeID = type.ID
        End Using
        Dim page = site.Post("/CaseManagement/Provider/Create", "Name", name, "ProviderTypeID", typeID.ToString(), "Category", "1", "City", "Town", "ZipCode", "95000", "MailZipCode", "")
        Return CInt(Regex.Match(page, "<h2>Provider (\d+): " & name).Groups(1).Value)
    End Function

    ''' <summary>Adds a schedule on the schedule screen; its ID from the page the save leads to.</summary>
    Function NewSchedule(site As SiteFixture, childID As Integer, providerID As Integer, Optional startDate As String = "01/01/2027") As Integer
        Dim page = site.Post("/CaseManagement/Schedule/Create", "ChildID", childID.ToString(), "ProviderID", providerID.ToString(), "ProviderName", "",
                             "StartDate", startDate, "StopDate", "06/30/2027", "ProviderPaymentNotes", "", "PrimaryProvider", "true",
                             "IncludeInProjection", "true", "IncludeInFamilyFee", "true", "UpdateChildEnrolledDate", "0")
        Return CInt(Regex.Match(page, "<h2>Schedule (\d+): child " & childID).Groups(1).Value)
    End Function
    ''' <summary>The address a page gives a control of the action (a form's action, a data-fill, a check's url), as the page calls it.</summary>
    Function ActionAddress(page As String, action As String) As String
        Dim found = Regex.Match(page, "(?:action=""|data-fill=""|""url"":"")([^""]*/" & action & "\b[^""]*)""")
        Assert.True(found.Success, action & " is not on the page")
        Return Net.WebUtility.HtmlDecode(found.Groups(1).Value)
    End Function

    ''' <summary>Runs the check with the system option set to the value, then puts the option back as it was.</summary>
    Sub WithOption(name As String, value As String, check As Action)
        Dim before As String = Nothing
        Using db As New CAREEntities
            Dim opt = db.SystemOptions.FirstOrDefault(Function(o) o.Name = name)
            If opt Is Nothing Then
                db.SystemOptions.AddObject(New SystemOption With {.Name = name, .Value = value})
            Else
                before = opt.Value
                opt.Value = value
            End If
            db.SaveChanges()
        End Using
        Try
            check()
        Finally
            Using db As New CAREEntities
                Dim opt = db.SystemOptions.First(Function(o) o.Name = name)
                If before Is Nothing Then db.SystemOptions.DeleteObject(opt) Else opt.Value = before
                db.SaveChanges()
            End Using
        End Try
    End Sub
End Module

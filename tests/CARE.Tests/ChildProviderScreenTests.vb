Imports System.Text.RegularExpressions
Imports CAREData

''' <summary>
''' The child record, the provider file and the child-care schedule (CaseManagement), driven over HTTP on the shared
''' started site as a case worker would: each job's screen, its form posted, and the page or row that comes back.
''' </summary>
<Collection("Site")>
Public Class ChildProviderScreenTests
    Private ReadOnly Site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.Site = site
    End Sub

    ''' <summary>J003: a child is added to a family (a missing birth date refused), found by the search and updated.</summary>
    <Fact>
    Public Sub ChildIsAddedToAFamilyFoundAndUpdated()
        Dim familyID = ChildProviderData.NewFamily()
        Dim name = "Kid" & TestData.UniqueText()
        Dim form = Site.GetPage("/CaseManagement/Child/New?familyId=" & familyID)
        Assert.Contains("name=""FirstName""", form)

        Dim refused = Site.Post("/CaseManagement/Child/Create", ChildProviderData.ChildFields(familyID, name, "")...)
        Assert.Contains("The child record requires a Birth Date.", refused)

        Dim childID = ChildProviderData.NewChild(Site, familyID, name)
        Dim found = Site.GetPage("/CaseManagement/Child/Search?showTerminated=2&childName=" & name)
        Assert.Contains("/CaseManagement/Child/Show/" & childID & """", found)

        Dim updated = Site.Post("/CaseManagement/Child/Update/" & childID, ChildProviderData.ChildFields(familyID, name & "x", "03/04/2021")...)
        Assert.Contains("The child was successfully updated!", updated)
        Using db As New CAREEntities
            Dim child = db.Children.Single(Function(c) c.ID = childID)
            Assert.Equal(name & "x", child.FirstName)
            Assert.Equal(#3/4/2021#, child.BirthDate)
        End Using
    End Sub

    ''' <summary>J057: a provider is added (a missing provider type refused) and its general and program tabs save.</summary>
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
        Using db As New CAREEntities
            Assert.Equal(12, db.Providers.Single(Function(p) p.ID = providerID).MaximumEnrollment)
        End Using
    End Sub

    ''' <summary>J071: a schedule is made for the child with the provider and shows on the child's schedules tab.</summary>
    <Fact>
    Public Sub ScheduleIsMadeForTheChildWithTheProvider()
        Dim childID = ChildProviderData.NewChild(Site, ChildProviderData.NewFamily(), "Kid" & TestData.UniqueText())
        Dim providerID = ChildProviderData.NewProvider(Site, "Provider " & TestData.UniqueText())
        Assert.Contains("name=""ChildID"" type=""text"" value=""" & childID & """", Site.GetPage("/CaseManagement/Schedule/Add/" & childID))

        Dim scheduleID = ChildProviderData.NewSchedule(Site, childID, providerID)
        Assert.Contains("/CaseManagement/Schedule/Show/" & scheduleID & """", Site.GetPage("/CaseManagement/Child/Schedules/" & childID))
        Using db As New CAREEntities
            Dim schedule = db.Schedules.Single(Function(s) s.ID = scheduleID)
            Assert.Equal(providerID, schedule.ProviderID)
            Assert.Equal(#1/1/2027#, schedule.StartDate)
        End Using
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
End Module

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

        Dim results = Site.GetPage("/CaseManagement/Family/Search?PrimarySecondary=0&showTerminated=2&familyName=" & lastName & "&CellPhoneNumber=9876543")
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
End Class

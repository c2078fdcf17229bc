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

    ''' <summary>A parent's SSN may stand on one family only: a second family with it is refused, naming the first.</summary>
    <Fact>
    Public Sub DuplicateParentSSNIsRefused()
        Dim ssn = (100000000 + (Guid.NewGuid().GetHashCode() And &H7FFFFFFF) Mod 500000000).ToString("000-00-0000")
        Dim first = AddFamily("Ssn" & TestData.UniqueText(), "PrimarySSN", ssn)
        Dim refused = Site.Post("/CaseManagement/Family/Create", "PrimaryFirstName", "Sue", "PrimaryLastName", "Ssn" & TestData.UniqueText(), "PrimarySSN", ssn)
        Assert.Contains("Another primary or secondary parent with the same SSN: <a href=""/CaseManagement/family/Show/" & first & """>", refused)
        Assert.DoesNotContain("<h2>Family ", refused)
    End Sub

    ''' <summary>The family fee of an income record: its income total picks the highest bracket it reaches in the
    ''' family's fee schedule, for its family size (FamilyIncomeFeeHistory/CalculateFamilyFees).</summary>
    <Fact>
    Public Sub FamilyFeeIsCalculatedFromTheIncomeBracket()
        Dim id = AddFamily("Fee" & TestData.UniqueText())
        Dim incomeFeeID = CInt(Sql("WITH d AS (INSERT INTO ""tblFamilyFeeDescription"" (""FamilyFeeDescription"") VALUES ('Test schedule') RETURNING ""FamilyFeeDescriptionID""),
                f AS (INSERT INTO ""tsysFamilyFee"" (""EffectiveDate"", ""FamilySize"", ""FamilyIncome"", ""FTFee"", ""PTFee"", ""Percentile"", ""Rank"", ""FamilyFeeDescriptionID"")
                      SELECT '2020-01-01', 3, v.i, v.ft, v.pt, 0, v.r, d.""FamilyFeeDescriptionID"" FROM d, (VALUES (2000, 5, 3, 1), (3000, 10, 6, 2)) v(i, ft, pt, r)),
                u AS (UPDATE ""tblFamily"" SET ""FamilyFeeSchedule"" = (SELECT ""FamilyFeeDescriptionID"" FROM d) WHERE ""FamilyID"" = " & id & ")
            INSERT INTO ""tblFamilyIncomeFeeHistory"" (""FamilyID"", ""IncomeAssessment"", ""EffectiveDate"", ""FamilyFeeEffectiveDate"", ""Size"", ""FamilyFeeType"", ""WaiveFee"", ""WaiveFoodProgramEligibility"", ""InitialStateMedian"")
            VALUES (" & id & ", 0, '2024-01-01', '2024-02-01', 3, 0, false, false, true) RETURNING ""IncomeFeeID"""))
        Sql("WITH s AS (INSERT INTO ""tlkpIncomeSource"" (""IncomeSource"", ""ApplyToSubsidy"", ""ApplyToFoodProgram"") VALUES ('Test wages', true, true) RETURNING ""IncomeSourceID"")
            INSERT INTO ""tlnkFamilyIncome"" (""IncomeFeeID"", ""IncomeSourceID"", ""IncomeAmount"") SELECT " & incomeFeeID & ", s.""IncomeSourceID"", a FROM s, unnest(ARRAY[1500, 1000]) a")

        Dim path = "/CaseManagement/Family/" & id & "/IncomeFee/CalculateFamilyFees"
        Dim fee = Site.Post(path, "FamilyID", id.ToString(), "familyIncomeFeeHistoryID", incomeFeeID.ToString())
        Assert.Contains("""IncomeTotal"":2500", fee)
        Assert.Contains("""FTFee"":5.0000,""PTFee"":3.0000,""Rank"":1", fee)

        Sql("UPDATE ""tlnkFamilyIncome"" SET ""IncomeAmount"" = 2000 WHERE ""IncomeFeeID"" = " & incomeFeeID & " AND ""IncomeAmount"" = 1500")
        Assert.Contains("""FTFee"":10.0000,""PTFee"":6.0000,""Rank"":2", Site.Post(path, "FamilyID", id.ToString(), "familyIncomeFeeHistoryID", incomeFeeID.ToString()))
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
End Class

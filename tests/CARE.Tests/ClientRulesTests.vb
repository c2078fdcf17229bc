Imports System.IO
Imports Jint

''' <summary>
''' The controllers' client-side rules as the browser gets them (Views/Shared/_ClientRules.ascx and Scripts/care.js):
''' the pages carry each rule with its message, and the script fails a value as the rule states.
''' </summary>
<Collection("Site")>
Public Class ClientRulesTests
    Private ReadOnly Site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub ACriteriaPageAndAnEditFormCarryTheirControllersRulesForTheScriptThatChecksThem()
        Dim criteria = Site.GetPage("/Reports/AccrualSummaryReport")
        Assert.Contains("{""Kind"":""ValidateNotEmptyListItem"",""Field"":""Year"",""ComparisonField"":null,""Message"":""You must select a year.""}", criteria)
        Assert.Contains("<script type=""text/javascript"" src=""/Scripts/care.js"">", criteria)
        Assert.Contains("id=""Year"" name=""Year""", criteria)

        ' A date the record cannot leave empty is marked so, and its rule then fails on an empty field.
        Dim edit = Site.GetPage("/Setup/FullTimeCutoff/Add")
        Assert.Contains("{""Kind"":""ValidateDate"",""Field"":""EffectiveDate"",""ComparisonField"":null,""Message"":""The Effective date entered is invalid.""}", edit)
        Assert.Matches("<input class=""date"" data-required=""data-required"" id=""EffectiveDate""", edit)

        ' An action that answers no page is called from the page.
        Assert.Contains("<form data-call method=""post"" action=""/Utilities/UpdateUtilities/UpdateFamilyFee"">", Site.GetPage("/Utilities/UpdateUtilities"))
        Assert.Contains("function fails(rule, value, other, required)", Site.GetPage("/Scripts/care.js"))
    End Sub

    <Fact>
    Public Sub TheBrowserScriptFailsAValueAsItsRuleStatesAndReadsAnActionsAnswer()
        Dim engine = New Engine()
        engine.Execute(File.ReadAllText(Path.Combine(Site.Root, "002_CAREWeb/site/Scripts/care.js")))
        Dim Check = Function(values As String, required As String) engine.Execute(
            "JSON.stringify(care.check(rules, function (f) { var v = " & values & "; return f in v ? [v[f]] : null; }, function (f) { return " & required & ".indexOf(f) >= 0; }))").GetCompletionValue().ToString()
        engine.Execute("var rules = [" &
            "{Kind:'ValidateNotEmptyListItem', Field:'Year', Message:'You must select a year.'}," &
            "{Kind:'ValidateNumeric', Field:'Days', Message:'Days must be a numeric value.'}," &
            "{Kind:'ValidateDate', Field:'Start', Message:'A valid start date is required.'}," &
            "{Kind:'ValidateDate', Field:'Stop', Message:'A valid stop date is required.'}," &
            "{Kind:'ValidateDateRange', Field:'Start', ComparisonField:'Stop', Message:'Stop date must be on or after start date.'}," &
            "{Kind:'SetMaxLengthProperty', Field:'Name', Message:'You cannot enter more than 3 characters into Name field.'}];")

        Assert.Equal("[""You must select a year.""]", Check("{Year: ''}", "[]"))
        Assert.Equal("[""Days must be a numeric value."",""A valid start date is required.""]", Check("{Year: '2024', Days: 'abc', Start: 'notadate'}", "[]"))
        Assert.Equal("[""A valid start date is required.""]", Check("{Start: '2/30/2024', Stop: '3/1/2024'}", "[]"))
        Assert.Equal("[""Stop date must be on or after start date.""]", Check("{Start: '03/02/2024', Stop: '3/1/2024'}", "[]"))
        Assert.Equal("[""You cannot enter more than 3 characters into Name field.""]", Check("{Name: 'abcd'}", "[]"))
        ' A field the form does not have, or an empty date it may leave empty, fails nothing; one it must fill does.
        Assert.Equal("[]", Check("{Year: '2024', Days: '-3.5', Start: '2024-02-29', Stop: '', Name: 'abc'}", "[]"))
        Assert.Equal("[""A valid stop date is required.""]", Check("{Stop: ''}", "['Stop']"))
        ' A form's field is its rule's whatever the case of its name, as the model binder reads it (Child Add's familyID).
        engine.Execute("var form = {elements: [{name: 'familyID', value: ' 0 ', type: 'text'}]};")
        Assert.Equal("[""You must select a family.""]", engine.Execute("JSON.stringify(care.check([{Kind:'ValidateGreaterThanZero', Field:'FamilyID', Message:'You must select a family.'}], " &
            "function (f) { return care.fieldValues(form, f); }, function () { return false; }))").GetCompletionValue().ToString())

        Dim Outcome = Function(status As Integer, type As String, text As String) engine.Execute(
            "care.outcome(" & status & ", '" & type & "', " & Newtonsoft.Json.JsonConvert.SerializeObject(text) & ")").GetCompletionValue().ToString()
        Assert.Equal("Done.", Outcome(200, "text/html", ""))
        Assert.Equal("The entry was successfully deleted.", Outcome(200, "text/html", "The entry was successfully deleted."))
        Assert.Equal("Copied 2 notes.", Outcome(200, "application/json", "{""result"":true,""message"":""Copied 2 notes.""}"))
        Assert.Equal("Not done.", Outcome(200, "application/json", "{""success"":false}"))
        Assert.Equal("detailID: 7", Outcome(200, "application/json", "{""detailID"":7}"))
        ' The template search's answer lists the templates found.
        Assert.Equal("id: 3, name: North" & vbLf & "id: 1, name: North East", Outcome(200, "application/json", "{""data"":[{""id"":3,""name"":""North""},{""id"":1,""name"":""North East""}]}"))
        ' The inactive date's update answers its book's description choices, which are no message.
        Assert.Equal("Done.", Outcome(200, "text/html", "<option value=""""></option><option isInactive=True InactiveDate= 6/30/2036 value=4>Infant care</option>"))
        Assert.Equal("The action failed: Input string was not in a correct format.", Outcome(500, "text/html", "<html><title>Input string was not in a correct format.</title></html>"))
    End Sub

End Class

Imports System.Net
Imports System.Text.RegularExpressions

''' <summary>
''' A page's own forms called as its script (care.js) calls them: a form found by its action, sent with the fields the
''' page gives it (some changed, as a user types them), by its method; and a check that a form names in data-checks, sent
''' with the form's fields and the check's "with" map, as care.js sends it before the form posts.
''' </summary>
Friend Module PageCalls
    ''' <summary>The form of a page whose action holds the given text, with its action.</summary>
    Private Function FindForm(page As String, part As String) As Match
        Return Regex.Match(page, "<form [^>]*action=""(?<action>[^""]*" & Regex.Escape(WebUtility.HtmlEncode(part)) & "[^""]*)""[^>]*>(?<body>.*?)</form>", RegexOptions.Singleline)
    End Function

    ''' <summary>The form's fields as the page gives them, with the given name/value pairs set.</summary>
    Private Function Fields(form As Match, changes As String()) As List(Of String)
        Dim list = AttendanceFeeScreenTests.FormFields(form.Value).ToList()
        For i = 0 To changes.Length - 1 Step 2
            Dim at = Enumerable.Range(0, list.Count \ 2).Select(Function(k) k * 2).Where(Function(k) list(k) = changes(i)).DefaultIfEmpty(-1).First()
            If at < 0 Then list.Add(changes(i)) : list.Add(changes(i + 1)) Else list(at + 1) = changes(i + 1)
        Next
        Return list
    End Function

    Private Function Query(url As String, list As List(Of String)) As String
        Return url & If(url.Contains("?"), "&", "?") & String.Join("&", Enumerable.Range(0, list.Count \ 2).Select(Function(k) list(2 * k) & "=" & WebUtility.UrlEncode(list(2 * k + 1))))
    End Function

    ''' <summary>The answer to the form of the page whose action holds the given text.</summary>
    Function CallForm(site As SiteFixture, page As String, part As String, ParamArray changes As String()) As String
        Dim form = FindForm(page, part)
        Assert.True(form.Success, "no form for " & part)
        Dim action = WebUtility.HtmlDecode(form.Groups("action").Value)
        If Regex.IsMatch(form.Value, "^<form [^>]*method=""get""") Then Return site.GetPage(Query(action, Fields(form, changes)))
        Return site.Post(action, Fields(form, changes).ToArray())
    End Function

    ''' <summary>The answer of the check (its address holding checkPart) that the form (its action holding formPart) runs before it posts.</summary>
    Function CallCheck(site As SiteFixture, page As String, formPart As String, checkPart As String, ParamArray changes As String()) As String
        Dim form = FindForm(page, formPart)
        Dim checks = Newtonsoft.Json.Linq.JArray.Parse(WebUtility.HtmlDecode(Regex.Match(form.Value, "data-checks='([^']*)'").Groups(1).Value))
        Dim check As Newtonsoft.Json.Linq.JToken = Enumerable.First(checks, Function(c As Newtonsoft.Json.Linq.JToken) c("url").ToString().Contains(checkPart))
        Dim list = Fields(form, changes)
        If check("with") IsNot Nothing Then
            For Each p As Newtonsoft.Json.Linq.JProperty In check("with").Children()
                Dim f = p.Value.ToString(), at = list.IndexOf(f), value = If(f.StartsWith("="), f.Substring(1), If(at >= 0 AndAlso at Mod 2 = 0, list(at + 1), ""))
                Dim own = list.FindIndex(Function(x) String.Equals(x, p.Name, StringComparison.OrdinalIgnoreCase))
                If own >= 0 AndAlso own Mod 2 = 0 Then list.RemoveRange(own, 2)
                list.Add(p.Name) : list.Add(value)
            Next
        End If
        Return site.GetPage(Query(check("url").ToString(), list))
    End Function
End Module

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
        ' A browser sends a plain GET form's fields in place of its action's query; care.js adds them to it (data-call).
        If Regex.IsMatch(form.Value, "^<form [^>]*method=""get""") Then Return site.GetPage(Query(If(Regex.IsMatch(form.Value, "^<form [^>]*data-call"), action, action.Split("?"c)(0)), Fields(form, changes)))
        Return site.Post(action, Fields(form, changes).ToArray())
    End Function

    ''' <summary>The answer of the check (its address holding checkPart) that the form (its action holding formPart) runs before it posts.</summary>
    Function CallCheck(site As SiteFixture, page As String, formPart As String, checkPart As String, ParamArray changes As String()) As String
        Dim form = FindForm(page, formPart)
        Dim checks = Newtonsoft.Json.Linq.JArray.Parse(WebUtility.HtmlDecode(Regex.Match(form.Value, "data-checks='([^']*)'").Groups(1).Value))
        Dim check As Newtonsoft.Json.Linq.JToken = Enumerable.First(checks, Function(c As Newtonsoft.Json.Linq.JToken) c("url").ToString().Contains(checkPart))
        Return site.GetPage(Query(check("url").ToString(), Mapped(Fields(form, changes), check("with"))))
    End Function

    ''' <summary>The fields with a check's or fill's "with" map applied (a parameter given a field's value or "=value").</summary>
    Private Function Mapped(list As List(Of String), map As Newtonsoft.Json.Linq.JToken) As List(Of String)
        If map Is Nothing Then Return list
        For Each p As Newtonsoft.Json.Linq.JProperty In map.Children()
            Dim f = p.Value.ToString(), at = list.IndexOf(f), value = If(f.StartsWith("="), f.Substring(1), If(at >= 0 AndAlso at Mod 2 = 0, list(at + 1), ""))
            Dim own = list.FindIndex(Function(x) String.Equals(x, p.Name, StringComparison.OrdinalIgnoreCase))
            If own >= 0 AndAlso own Mod 2 = 0 Then list.RemoveRange(own, 2)
            list.Add(p.Name) : list.Add(value)
        Next
        Return list
    End Function

    ''' <summary>The answer to a submit button (its formaction holding buttonPart) of the form whose action holds formPart.</summary>
    Function CallButton(site As SiteFixture, page As String, formPart As String, buttonPart As String, ParamArray changes As String()) As String
        Dim form = FindForm(page, formPart)
        Dim button = Regex.Match(form.Value, "<button [^>]*formaction=""(?<action>[^""]*" & Regex.Escape(WebUtility.HtmlEncode(buttonPart)) & "[^""]*)""[^>]*>")
        Assert.True(button.Success, "no button for " & buttonPart)
        Dim action = WebUtility.HtmlDecode(button.Groups("action").Value)
        If Regex.IsMatch(Regex.Match(button.Value, "formmethod=""\w+""").Value & form.Value, "^(formmethod=""get""|<form [^>]*method=""get"")") Then Return site.GetPage(Query(action, Fields(form, changes)))
        Return site.Post(action, Fields(form, changes).ToArray())
    End Function

    ''' <summary>The answer that fills the page's element whose data-fill holds part, asked with its form's fields (and data-with) as care.js asks;
    ''' Nothing where a field its data-when names is empty (not asked).</summary>
    Function CallFill(site As SiteFixture, page As String, part As String, ParamArray changes As String()) As String
        Dim el = Regex.Match(page, "<(select|input|span) [^>]*data-fill=""(?<url>[^""]*" & Regex.Escape(WebUtility.HtmlEncode(part)) & "[^""]*)""[^>]*>")
        Assert.True(el.Success, "no data-fill for " & part)
        Dim form = Regex.Matches(page, "<form [^>]*>.*?</form>", RegexOptions.Singleline).Cast(Of Match)().First(Function(f) f.Index < el.Index AndAlso el.Index < f.Index + f.Length)
        Dim map = Regex.Match(el.Value, "data-with='([^']*)'").Groups(1).Value
        Dim given = Fields(form, changes)
        If Regex.Match(el.Value, "data-when=""([^""]*)""").Groups(1).Value.Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Any(Function(f) given.IndexOf(f) < 0 OrElse given(given.IndexOf(f) + 1) = "") Then Return Nothing
        Dim list = Mapped(given, If(map = "", Nothing, Newtonsoft.Json.Linq.JObject.Parse(WebUtility.HtmlDecode(map))))
        Dim url = WebUtility.HtmlDecode(el.Groups("url").Value)
        If el.Value.Contains(" data-get") Then Return site.GetPage(Query(url, list))
        Return site.Post(url, list.ToArray())
    End Function
End Module

Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions

' One test collection at a time: starting the site builds the web project and loads the database functions, which the
' other classes' tests read while it runs ("Method has zero rva", "cache lookup failed for function").
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The started site that the screen tests share: tools/start.sh runs once, the seeded
''' administrator signs in over HTTP behind the expired licence, and tools/stop.sh runs at the end.
''' The port is CARE_PORT (default 18080); PostgreSQL's is CARE_PGPORT, as tools/start.sh takes it.
''' </summary>
Public Class SiteFixture
    Implements IDisposable

    Public Const AdminLogon As String = "admin"
    Public Const AdminPassword As String = "CareAdmin1"
    Public Shared ReadOnly Port As Integer = CInt(If(Environment.GetEnvironmentVariable("CARE_PORT"), "18080"))
    ''' <summary>The administrator's signed-in session.</summary>
    Public ReadOnly Cookies As New CookieContainer
    Public ReadOnly Root As String = RepoRoot()

    Public Sub New()
        RunScript("tools/start.sh")
        SignIn()
    End Sub

    ''' <summary>
    ''' Signs the administrator's session in; again after a test signs the administrator in elsewhere, which ends
    ''' this session (SecureController.MultipleLogins).
    ''' </summary>
    Public Sub SignIn()
        Dim login = Fetch(New CookieContainer, "/Authentication/Login", Nothing)
        Dim dashboard = Fetch(Cookies, "/Authentication/Login", SignInForm(login, AdminPassword))
        If Not dashboard.Contains("<h2>Dashboard</h2>") Then Throw New InvalidOperationException("The administrator did not sign in: " & dashboard)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        RunScript("tools/stop.sh")
    End Sub

    ''' <summary>GET a page in the administrator's session.</summary>
    Public Function GetPage(path As String) As String
        Return Fetch(Cookies, path, Nothing)
    End Function

    ''' <summary>POST name/value pairs in the administrator's session.</summary>
    Public Function Post(path As String, ParamArray fields As String()) As String
        Return Fetch(Cookies, path, Form(fields))
    End Function

    ''' <summary>What a page's data helper (care.js data-fill) answers when its fields are typed: the element whose data-on
    ''' names the first field calls its address with the values, each under the name its data-with gives.</summary>
    Public Function Fill(page As String, ParamArray typed As String()) As String
        Dim helper = Regex.Matches(page, "data-fill=""([^""]+)""[^>]*? data-on=""([^""]*)""(?: data-with='([^']*)')?").Cast(Of Match)().First(Function(m) m.Groups(2).Value.Split(" "c).Contains(typed(0)))
        Dim query As New List(Of String)
        For i = 0 To typed.Length - 2 Step 2
            Dim named = Regex.Match(helper.Groups(3).Value, """(\w+)"":""" & typed(i) & """").Groups(1).Value
            query.AddRange({If(named = "", typed(i), named), typed(i + 1)})
        Next
        Return GetPage(WebUtility.HtmlDecode(helper.Groups(1).Value) & "?" & Form(query.ToArray()))
    End Function

    ''' <summary>A form body from name/value pairs.</summary>
    Public Shared Function Form(ParamArray fields As String()) As String
        Dim parts As New List(Of String)
        For i = 0 To fields.Length - 2 Step 2
            parts.Add(Uri.EscapeDataString(fields(i)) & "=" & Uri.EscapeDataString(If(fields(i + 1), "")))
        Next
        Return String.Join("&", parts)
    End Function

    ''' <summary>The login form as the page fills it: the typed name and password, and its hidden fields.</summary>
    Public Shared Function SignInForm(page As String, password As String) As String
        Dim body = Form("username", AdminLogon, "password", password)
        For Each field In {"ReturnUrl", "LicExpired", "DaysFromExpiration"}
            Dim value = Regex.Match(page, "name=""" & field & """ value=""([^""]*)""").Groups(1).Value
            body &= "&" & field & "=" & Uri.EscapeDataString(WebUtility.HtmlDecode(value))
        Next
        Return body
    End Function

    ''' <summary>GET (form Nothing) or POST a form, following redirects; the body of the last page.</summary>
    Public Function Fetch(session As CookieContainer, path As String, form As String) As String
        Return Encoding.UTF8.GetString(FetchBytes(session, path, form))
    End Function

    ''' <summary>
    ''' As Fetch, the bytes of the answer (a file the page returns). Where nginx answers 502 or no answer came in three
    ''' minutes, the site is started again and the request sent once more: after a connection that it drops (a thread
    ''' abort it cannot reset), fastcgi-mono-server4 leaves every later request unanswered.
    ''' </summary>
    Public Function FetchBytes(session As CookieContainer, path As String, form As String, Optional again As Boolean = True) As Byte()
        Dim request = CType(WebRequest.Create("http://127.0.0.1:" & Port & path), HttpWebRequest)
        request.CookieContainer = session
        request.Timeout = 180000
        If form IsNot Nothing Then
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"
            Dim body = Encoding.UTF8.GetBytes(form)
            Using stream = request.GetRequestStream()
                stream.Write(body, 0, body.Length)
            End Using
        End If
        Dim response As WebResponse
        Try
            response = request.GetResponse()
        Catch ex As WebException When again AndAlso (ex.Status = WebExceptionStatus.Timeout OrElse
                                                    (TypeOf ex.Response Is HttpWebResponse AndAlso CType(ex.Response, HttpWebResponse).StatusCode = HttpStatusCode.BadGateway))
            RunScript("tools/start.sh")
            SignIn()
            Return FetchBytes(session, path, form, False)
        Catch ex As WebException When ex.Response IsNot Nothing
            response = ex.Response
        End Try
        Using response
            Dim copy As New MemoryStream
            response.GetResponseStream().CopyTo(copy)
            Return copy.ToArray()
        End Using
    End Function

    Private Sub RunScript(script As String)
        Dim info As New ProcessStartInfo("bash", script) With {.WorkingDirectory = Root, .UseShellExecute = False}
        info.EnvironmentVariables("CARE_PORT") = Port.ToString()
        Using p = Process.Start(info)
            If Not p.WaitForExit(1200000) Then Throw New TimeoutException(script & " did not finish")
            If p.ExitCode <> 0 Then Throw New InvalidOperationException(script & " failed with exit code " & p.ExitCode)
        End Using
    End Sub

    Private Shared Function RepoRoot() As String
        Dim dir = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until File.Exists(Path.Combine(dir.FullName, "CARE.sln"))
            dir = dir.Parent
        Loop
        Return dir.FullName
    End Function
End Class

''' <summary>The screen tests: one started site for all of them.</summary>
<CollectionDefinition("Site")>
Public Class SiteCollection
    Implements ICollectionFixture(Of SiteFixture)
End Class

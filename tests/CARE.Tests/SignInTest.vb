Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' Starts the site as the README does (tools/start.sh: nginx, fastcgi-mono-server4, PostgreSQL) and
''' signs in over HTTP with the seeded administrator, behind the seed's expired licence.
''' </summary>
Public Class SignInTest
    Private Const Port As Integer = 18080
    Private Const AdminLogon As String = "admin"
    Private Const AdminPassword As String = "CareAdmin1"

    <Fact>
    Public Sub AdministratorSignsInAndReachesTheDashboard()
        Dim root = RepoRoot()
        RunScript(root, "tools/start.sh")
        Try
            Dim cookies As New CookieContainer
            Dim login = Fetch(cookies, "/Authentication/Login", Nothing)
            Assert.Contains("The software license expired", login)

            Dim refused = Fetch(cookies, "/Authentication/Login", SignInForm(login, AdminPassword & "-wrong"))
            Assert.Contains("You have entered an invalid or inactive user name or password", refused)
            Assert.DoesNotContain("<h2>Dashboard</h2>", refused)

            Dim dashboard = Fetch(cookies, "/Authentication/Login", SignInForm(login, AdminPassword))
            Assert.Contains("<h2>Dashboard</h2>", dashboard)
            ' The expired licence hides every menu but Utilities, and there leaves Security.
            Assert.Contains(">Security</a>", dashboard)
            Assert.DoesNotContain("Provider Payment", dashboard)
        Finally
            RunScript(root, "tools/stop.sh")
        End Try
    End Sub

    ''' <summary>The login form as the page fills it: the typed name and password, and its hidden fields.</summary>
    Private Shared Function SignInForm(page As String, password As String) As String
        Dim form = "username=" & Uri.EscapeDataString(AdminLogon) & "&password=" & Uri.EscapeDataString(password)
        For Each field In {"ReturnUrl", "LicExpired", "DaysFromExpiration"}
            Dim value = Regex.Match(page, "name=""" & field & """ value=""([^""]*)""").Groups(1).Value
            form &= "&" & field & "=" & Uri.EscapeDataString(WebUtility.HtmlDecode(value))
        Next
        Return form
    End Function

    ''' <summary>GET (form Nothing) or POST a form, following redirects; the body of the last page.</summary>
    Private Shared Function Fetch(cookies As CookieContainer, path As String, form As String) As String
        Dim request = CType(WebRequest.Create("http://127.0.0.1:" & Port & path), HttpWebRequest)
        request.CookieContainer = cookies
        request.Timeout = 300000
        If form IsNot Nothing Then
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"
            Dim body = Encoding.UTF8.GetBytes(form)
            Using stream = request.GetRequestStream()
                stream.Write(body, 0, body.Length)
            End Using
        End If
        Try
            Using response = request.GetResponse(), reader As New StreamReader(response.GetResponseStream())
                Return reader.ReadToEnd()
            End Using
        Catch ex As WebException When ex.Response IsNot Nothing
            Using reader As New StreamReader(ex.Response.GetResponseStream())
                Return reader.ReadToEnd()
            End Using
        End Try
    End Function

    Private Shared Sub RunScript(root As String, script As String)
        Dim info As New ProcessStartInfo("bash", script) With {.WorkingDirectory = root, .UseShellExecute = False}
        info.EnvironmentVariables("CARE_PORT") = Port.ToString()
        Using p = Process.Start(info)
            Assert.True(p.WaitForExit(1200000), script & " did not finish")
            Assert.True(p.ExitCode = 0, script & " failed with exit code " & p.ExitCode)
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

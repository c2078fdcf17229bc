Imports System.Net

''' <summary>
''' Signs in over HTTP with the seeded administrator on the started site (tools/start.sh: nginx,
''' fastcgi-mono-server4, PostgreSQL), behind the seed's expired licence.
''' </summary>
<Collection("Site")>
Public Class SignInTest
    Private ReadOnly Site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub AdministratorSignsInAndReachesTheDashboard()
        Dim cookies As New CookieContainer
        Dim login = Site.Fetch(cookies, "/Authentication/Login", Nothing)
        Assert.Contains("The software license expired", login)

        Dim refused = Site.Fetch(cookies, "/Authentication/Login", SiteFixture.SignInForm(login, SiteFixture.AdminPassword & "-wrong"))
        Assert.Contains("You have entered an invalid or inactive user name or password", refused)
        Assert.DoesNotContain("<h2>Dashboard</h2>", refused)

        ' A user has one session: signing in again ends the shared one, so this sign-in takes its place.
        Dim dashboard = Site.Fetch(Site.Cookies, "/Authentication/Login", SiteFixture.SignInForm(login, SiteFixture.AdminPassword))
        Assert.Contains("<h2>Dashboard</h2>", dashboard)
        ' The expired licence hides every menu but Utilities, and there leaves Security.
        Assert.Contains(">Security</a>", dashboard)
        Assert.DoesNotContain("Provider Payment", dashboard)
    End Sub

    ''' <summary>The login page's Forgot password mails the user named a temporary password (the SendGrid stand-in's
    ''' file), which signs in to the change page; that page checks the current password (ValidateCurrentPassword) before it posts.</summary>
    <Fact>
    Public Sub ForgotPasswordMailsATemporaryPasswordWhoseChangePageChecksIt()
        Dim logon = "user" & TestData.UniqueText(), email = logon & "@example.org"
        Site.Post("/Utilities/User/Create", "Logon", logon, "Email", email, "FirstName", "Test", "LastName", logon, "GroupID", "1", "DivisionID", "1", "DivisionAdmin", "false",
                  "PasswordExpirationDays", "0", "ForcePasswordChange", "false", "Inactive", "false", "SMSCaseloadOnly", "false", "Password", "Passw0rd1")
        Dim session As New CookieContainer
        Dim reset = Text.RegularExpressions.Regex.Match(Site.Fetch(session, "/Authentication/Login", Nothing), "id=""forgotpassword""[^>]*formaction=""([^""]+)""").Groups(1).Value
        Assert.Contains("""error"":""""", Site.Fetch(session, reset & "?username=" & logon & "&password=", Nothing))
        Dim mail = IO.Directory.GetFiles(IO.Path.Combine(Site.Root, ".run", "mail")).Select(Function(f) IO.File.ReadAllText(f)).Single(Function(t) t.Contains("To: " & email))
        Dim temporary = Text.RegularExpressions.Regex.Match(mail, "Your temporary password is: (.+)").Groups(1).Value.Trim()

        Dim change = Site.Fetch(session, "/Authentication/ForcePasswordChange?username=" & logon & "&password=" & Uri.EscapeDataString(temporary), Nothing)
        Dim check = Text.RegularExpressions.Regex.Match(change, """url"":""([^""]+)""").Groups(1).Value & "?UserID=" & Text.RegularExpressions.Regex.Match(change, "name=""UserID"" value=""(\d+)""").Groups(1).Value
        Assert.Contains("""result"":false", Site.Fetch(session, check & "&CurentPassword=wrong", Nothing))
        Assert.Contains("""result"":true", Site.Fetch(session, check & "&CurentPassword=" & Uri.EscapeDataString(temporary), Nothing))
    End Sub
End Class

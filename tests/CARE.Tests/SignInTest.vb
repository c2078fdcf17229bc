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
End Class

' Declares sign-in by user name, optionally with a persistent cookie, and sign-out.
Imports System.Web.Mvc
Imports CAREWeb.Helpers
Imports System.Net.Mail
Imports SendGrid
Imports SendGrid.Helpers.Mail

Public Interface IFormsAuthentication
    Sub SignIn(ByVal userName As String, ByVal createPersistentCookie As Boolean)
    Sub SignOut()

End Interface

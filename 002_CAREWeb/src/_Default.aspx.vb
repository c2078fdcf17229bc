' Passes a request for this page to MVC by briefly rewriting the path to the application root,
' then restores it.
Imports System.Web
Imports System.Web.Mvc

Public Class _Default
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim path As String = Request.Path
        ' The root URL matches the standard route, which fills in its default controller and
        ' action.
        HttpContext.Current.RewritePath(Request.ApplicationPath, False)
        Dim httpHandler As IHttpHandler = New MvcHttpHandler
        httpHandler.ProcessRequest(HttpContext.Current)
        HttpContext.Current.RewritePath(path, False)
    End Sub
End Class

' Gates MVC actions on authentication: AuthorizeCore refuses any request that is not authenticated
' before the base attribute's own checks run, and HandleUnauthorizedRequest redirects a signed-out
' user to the login page and then passes control to the base handler.
Imports System.Web.Mvc

Public Class Authorizer
    Inherits AuthorizeAttribute

    Protected Overrides Function AuthorizeCore(ByVal httpContext As System.Web.HttpContextBase) As Boolean

        ' Failing here skips the base user and role checks and makes MVC call
        ' HandleUnauthorizedRequest.
        If Not httpContext.Request.IsAuthenticated Then
            Return False
        End If


        Return MyBase.AuthorizeCore(httpContext)
    End Function
    Protected Overrides Sub HandleUnauthorizedRequest(ByVal filterContext As AuthorizationContext)
        Dim dataTosend As JsonResult = New JsonResult()

        If Not filterContext.HttpContext.User.Identity.IsAuthenticated Then
            filterContext.HttpContext.Response.Redirect("/Authentication/Login")
        Else
            If Not filterContext.HttpContext.User.Identity.IsAuthenticated Then
                Dim data As Dictionary(Of String, String) = New Dictionary(Of String, String)

                data.Add("msg", "Login Lost")
                data.Add("url", "/Authentication/Login")
                dataTosend.Data = data
                dataTosend.JsonRequestBehavior = JsonRequestBehavior.AllowGet
                filterContext.Result = dataTosend
            Else
                Dim myView As ViewResult = New ViewResult()
                myView.ViewName = "ReturnHome"
            End If

        End If

        ' Reached on every branch, so for a signed-out user it runs after the redirect has been
        ' issued.
        MyBase.HandleUnauthorizedRequest(filterContext)
    End Sub
End Class

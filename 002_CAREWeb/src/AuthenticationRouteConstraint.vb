' Supplies a route constraint whose Match accepts every request, and a helper that returns the
' application's root path with exactly one trailing slash.
Imports System.Web
Imports System.Web.Routing

Public Class AuthenticationRouteConstraint
    Implements IRouteConstraint

    Public Function Match(httpContext As HttpContextBase, route As Route, parameterName As String, values As RouteValueDictionary, routeDirection As RouteDirection) As Boolean Implements IRouteConstraint.Match
        Dim bIsAuth = True
        Return bIsAuth
    End Function

    Public Function ApplicationRoot() As String
        Dim currentHttpContext As HttpContext = HttpContext.Current
        Dim appRoot As String = currentHttpContext.Request.ApplicationPath
        ' At the site root ApplicationPath is already "/", so appending would give "//"; a virtual
        ' directory such as "/app" becomes "/app/".
        If appRoot = "/" Then
            Return appRoot
        Else
            Return appRoot + "/"
        End If
    End Function

End Class

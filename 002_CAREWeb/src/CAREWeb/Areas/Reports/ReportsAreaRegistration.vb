' Registers the Reports area's two routes. A URL with an action, such as Reports/X/Show/5, matches
' the first route, and id may be left off.
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Reports
Public Class ReportsAreaRegistration
    Inherits System.Web.Mvc.AreaRegistration

    Public Overrides ReadOnly Property AreaName() As String
        Get
            Return "Reports"
        End Get
    End Property

    Public Overrides Sub RegisterArea(ByVal context As System.Web.Mvc.AreaRegistrationContext)
        context.MapRoute(
            "Reports_custom_action",
            "Reports/{controller}/{action}/{id}",
            New With {.id = UrlParameter.Optional}
        )

        ' The first route needs an action segment, so a bare path such as Reports/X falls through
        ' to this route and runs Index.
        context.MapRoute(
            "Reports_default",
            "Reports/{controller}",
            New With {.action = "Index"}
        )
    End Sub
End Class
End Namespace

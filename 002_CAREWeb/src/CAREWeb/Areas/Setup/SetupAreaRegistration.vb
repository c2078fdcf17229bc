' Registers the Setup area and its URL routes so the Setup controllers are reachable under
' "Setup/".
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Setup
    Public Class SetupAreaRegistration
        Inherits System.Web.Mvc.AreaRegistration

        Public Overrides ReadOnly Property AreaName As String
            Get
                Return "Setup"
            End Get
        End Property

        ''' <summary>
        ''' Routes are tried in order and the first match wins.
        ''' </summary>
        Public Overrides Sub RegisterArea(context As System.Web.Mvc.AreaRegistrationContext)
            ' "Setup/{controller}" matches first, so "Setup/Home" already resolves here to
            ' Home/Index.
            context.MapRoute("SetupForm", "Setup/{controller}", New With {.action = "Index"})
            context.MapRoute("SetupFormAction", "Setup/{controller}/{action}/{id}", New With {.id = UrlParameter.Optional})
            context.MapRoute("Setup_Home", "Setup/Home", New With {.controller = "Home", .action = "Index"})
            context.MapRoute("Setup_default", "Setup/{controller}/{action}/{id}", New With {.action = "Index", .id = UrlParameter.Optional})
        End Sub
    End Class
End Namespace

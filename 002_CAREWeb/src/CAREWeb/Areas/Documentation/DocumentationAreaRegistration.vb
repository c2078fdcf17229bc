' Registers the Documentation area so that URLs beginning with Documentation/ reach its
' controllers.
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Documentation
    Public Class DocumentationAreaRegistration
        Inherits AreaRegistration

        Public Overrides ReadOnly Property AreaName() As String
            Get
                Return "Documentation"
            End Get
        End Property

        Public Overrides Sub RegisterArea(ByVal context As AreaRegistrationContext)
            ' The action defaults to Index and the id is optional, so Documentation/Home reaches
            ' HomeController.Index. The controller has no default and must appear in the URL.
            context.MapRoute(
                "Documentation_default",
                "Documentation/{controller}/{action}/{id}",
                New With {.action = "Index", .id = UrlParameter.Optional}
            )
        End Sub
    End Class
End Namespace

' Registers the Templates MVC area so URLs shaped Templates/{controller}/{action}/{id} reach its
' controllers, with action defaulting to Index and id left optional.
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Templates
    Public Class TemplatesAreaRegistration
        Inherits AreaRegistration

        Public Overrides ReadOnly Property AreaName() As String
            Get
                Return "Templates"
            End Get
        End Property

        Public Overrides Sub RegisterArea(ByVal context As AreaRegistrationContext)
            context.MapRoute("Templates_default", "Templates/{controller}/{action}/{id}", New With {.action = "Index", .id = UrlParameter.Optional})
        End Sub
    End Class
End Namespace

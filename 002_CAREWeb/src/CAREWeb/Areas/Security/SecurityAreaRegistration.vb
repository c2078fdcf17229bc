' Registers the Security MVC area so URLs shaped Security/{controller}/{action}/{id} reach its
' controllers, with action defaulting to Index and id left optional.
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Security
    Public Class SecurityAreaRegistration
        Inherits AreaRegistration

        Public Overrides ReadOnly Property AreaName() As String
            Get
                Return "Security"
            End Get
        End Property

        Public Overrides Sub RegisterArea(ByVal context As AreaRegistrationContext)
            context.MapRoute("Security_default", "Security/{controller}/{action}/{id}", New With {.action = "Index", .id = UrlParameter.Optional})
        End Sub
    End Class
End Namespace

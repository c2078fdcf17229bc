' Registers the ProviderPayment MVC area, so that URLs starting with "ProviderPayment/" are routed
' to this area's controllers.
Option Explicit On
Option Strict On

Imports System.Web.Mvc

Namespace CAREWeb.Areas.ProviderPayment
    Public Class ProviderPaymentAreaRegistration
        Inherits AreaRegistration

        Public Overrides ReadOnly Property AreaName As String
            Get
                Return "ProviderPayment"
            End Get
        End Property

        Public Overrides Sub RegisterArea(context As AreaRegistrationContext)
            ' "ProviderPayment/Billing" maps to the Billing controller's Index action with id
            ' omitted; the controller segment has no default, so it must always be given.
            context.MapRoute(
                "ProviderPayment_default",
                "ProviderPayment/{controller}/{action}/{id}",
                New With {.action = "Index", .id = UrlParameter.Optional}
            )
        End Sub
    End Class
End Namespace

' Registers the FamilyFee area's routes, which MVC tries in the order added, taking the first
' match. Entry, Queue, History and Adjustment map short URL segments to their controllers, with id
' defaulting to 0 and an AuthenticationRouteConstraint under the Auth key. The last route takes
' any controller name in the area.
Imports System.Web.Mvc
Namespace CAREWeb.Areas.FamilyFee
    Public Class FamilyFeeAreaRegistration
        Inherits AreaRegistration

        Public Overrides ReadOnly Property AreaName() As String
            Get
                Return "FamilyFee"
            End Get
        End Property

        Public Overrides Sub RegisterArea(ByVal context As AreaRegistrationContext)
            context.MapRoute(
                "FamilyFeeEntry",
                "FamilyFee/Entry/{action}/{id}",
                New With {.controller = "FamilyFeeEntry", .action = "Index", .id = 0},
                constraints:=New With {.Auth = New AuthenticationRouteConstraint()}
            )
            context.MapRoute(
                "FamilyFeeQueue",
                "FamilyFee/Queue/{action}/{id}",
                New With {.controller = "FamilyFeeQueue", .action = "Index", .id = 0},
                constraints:=New With {.Auth = New AuthenticationRouteConstraint()}
            )
            ' Example: FamilyFee/History/Index/5 has four segments and matches here with id 5.
            ' FamilyFee/History/Index/5/7 has five, so it fails this route and reaches the
            ' optional-params route below with familyID 5 and invoiceID 7.
            context.MapRoute(
               "FamilyFeeHistory",
               "FamilyFee/History/{action}/{id}",
               New With {.controller = "FamilyFeeHistory", .action = "Index", .id = 0},
               constraints:=New With {.Auth = New AuthenticationRouteConstraint()}
           )

            context.MapRoute(
               "FamilyFeeHistory_OptionalParams",
               "FamilyFee/History/Index/{familyID}/{invoiceID}",
               New With {.controller = "FamilyFeeHistory", .action = "Index", .familyID = UrlParameter.Optional, .invoiceID = UrlParameter.Optional},
               constraints:=New With {.Auth = New AuthenticationRouteConstraint()}
           )

            context.MapRoute(
                "FamilyFeeAdjustment",
                "FamilyFee/Adjustment/{action}/{id}",
                New With {.controller = "FamilyFeeAdjustment", .action = "Index", .id = 0},
                constraints:=New With {.Auth = New AuthenticationRouteConstraint()}
            )

            ' Controllers without a short route, such as FamilyFeeProjectionResult, are reached
            ' through their full name here, and id may be left out.
            context.MapRoute(
                "FamilyFee_default",
                "FamilyFee/{controller}/{action}/{id}",
                New With {.action = "Index", .id = UrlParameter.Optional}
            )
        End Sub
    End Class
End Namespace

' Registers the Utilities area's URL routes so that requests reach the CustomProperties, Security,
' User and Group controllers. Specific patterns are mapped first and the generic
' controller/action/id pattern last, because MVC takes the first route that matches.
Imports System.Web.Mvc

' The area's namespace is not named Utilities: under CAREWeb.Areas that name would hide the Utilities module.
Namespace CAREWeb.Areas.UtilitiesArea
    Public Class UtilitiesAreaRegistration
        Inherits AreaRegistration

        Public Overrides ReadOnly Property AreaName() As String
            Get
                Return "Utilities"
            End Get
        End Property

        ''' <summary>
        ''' For example, "Utilities/User/UserExists/jdoe/12" matches Utilities_DuplicateUser and
        ''' calls UserExists with logon "jdoe" and id 12 before the default route is tried.
        ''' </summary>
        Public Overrides Sub RegisterArea(ByVal context As AreaRegistrationContext)
            context.MapRoute("FormFieldNavigation", "Utilities/CustomProperties/GetObjectControlsForObject/{ObjectControlID}", New With {.controller = "CustomProperties", .action = "GetObjectControlsForObject"})
            context.MapRoute("ObjectControlPropertiesList", "Utilities/CustomProperties/{ObjectControlID}/List/", New With {.controller = "CustomProperties", .action = "list"})
            context.MapRoute("ObjectControlPropertiesListContent", "Utilities/CustomProperties/{ObjectControlID}/ListContent/", New With {.controller = "CustomProperties", .action = "listContent"})
            context.MapRoute("ToggleSecurityRight", "Utilities/Security/ToggleProperty/{ObjectID}/{PropertyType}/{GroupName}", New With {.controller = "Security", .action = "ToggleProperty"})
            context.MapRoute("Users", "Utilities/Security/Users/{groupName}/{showInactiveUsers}", New With {.controller = "Security", .action = "Users"})
            context.MapRoute("Permissions", "Utilities/Security/Permissions/{groupName}", New With {.controller = "Security", .action = "Permissions"})
            ' Here the action comes from the URL itself, and the trailing property ID may be left
            ' out.
            context.MapRoute("ObjectControlProperties", "Utilities/CustomProperties/{ObjectControlID}/{action}/{ObjectControlPropertyID}", New With {.controller = "CustomProperties", .ObjectControlPropertyID = UrlParameter.Optional})
            context.MapRoute("Utilities_DuplicateUser", "Utilities/User/UserExists/{logon}/{id}", New With {.controller = "User", .action = "UserExists", .logon = UrlParameter.Optional, .id = UrlParameter.Optional})
            context.MapRoute("Utilities_DuplicateGroup", "Utilities/Group/GroupExists/{groupName}/{id}", New With {.controller = "Group", .action = "GroupExists"})
            ' The fallback route: "Utilities/User" runs the User controller's Index, and id is
            ' optional.
            context.MapRoute("Utilities_default", "Utilities/{controller}/{action}/{id}", New With {.action = "Index", .id = UrlParameter.Optional})
        End Sub

    End Class
End Namespace

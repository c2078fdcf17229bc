Imports System.Web.Mvc
Imports System.Web.Routing

Public Class MvcApplication
    Inherits System.Web.HttpApplication

    ''' <summary>
    ''' Routes match in registration order, so SecurityRights must come before StandardRoute to bind
    ''' ObjectName instead of id.
    ''' </summary>
    Shared Sub RegisterRoutes(ByVal routes As RouteCollection)
        ' Handler requests for .axd resources skip MVC routing.
        routes.IgnoreRoute("{resource}.axd/{*pathInfo}")

        ' Security Rights route for admin
        routes.MapRoute( _
            "SecurityRights", _
            "Security/Rights/{ObjectName}",
            New With {.controller = "Security", .action = "Rights"},
            New With {.Auth = New AuthenticationRouteConstraint()}
        )

        ' MapRoute takes the following parameters, which must be provided in the
        ' specified order: (1) Route name, (2) URL with parameters, (3) Defaults

        routes.MapRoute( _
            "StandardRoute", _
            "{controller}/{action}/{id}", _
            New With {.controller = "Authentication", .action = "Login", .id = "0"}, _
            New With {.Auth = New AuthenticationRouteConstraint()}
        )


        ' StandardRoute's pattern and defaults also fit "EndSession", so this route is reached
        ' only when the Auth constraint rejects the request.
        routes.MapRoute( _
            "EndSession", _
            "EndSession", _
            New With {.controller = "authentication", .action = "EndSession"}
        )


    End Sub

    Public Sub Application_Start()
        ' Logging is configured first so that the later startup steps can log.
        log4net.Config.XmlConfigurator.Configure()

        AreaRegistration.RegisterAllAreas()

        ' Views are found whatever the case an action or view is named in (CaseBlindViewEngine).
        ViewEngines.Engines.Clear()
        ViewEngines.Engines.Add(New CaseBlindViewEngine())

        RegisterRoutes(RouteTable.Routes)

        'PDF convert fails if the network doesn't support TLS 1.2
        Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
    End Sub

    ''' <summary>
    ''' The lists are built once per session, so menu changes show only in sessions started
    ''' afterwards.
    ''' </summary>
    Sub Session_Start()
        ' Code that runs when a new session is started
        BuildReportsList()
        BuildSetupFormsList()
        ' Stored per session so that error pages can show the notice.
        Session("SYSTEM_FAILURE_NOTICE") = "The server has encountered an error. Please contact VelneZo Support for assistance."
    End Sub


    Sub BuildReportsList()
        Dim ListBuilder As New UtilityClasses.MenuListBuilder
        ListBuilder.BuildReportsList()
        Session("ReportsByCategory") = ListBuilder.ReportsByCategory
        Session("AllReports") = ListBuilder.AllReports

    End Sub

    Sub BuildSetupFormsList()
        Dim ListBuilder As New UtilityClasses.MenuListBuilder
        ListBuilder.BuildSetupFormsList()
        Session("setupFormCategories") = ListBuilder.setupFormCategories
        Session("AllSetups") = ListBuilder.AllSetups

        ' The per-category lists are stored under fixed keys that the pages read by name.
        Session("AgencySetups") = ListBuilder.AgencySetups
        Session("DemographicSetups") = ListBuilder.DemographicSetups
        Session("EligibilitySetups") = ListBuilder.EligibilitySetups
        Session("NOASetups") = ListBuilder.NOASetups
        Session("PaymentSetups") = ListBuilder.PaymentSetups
        Session("ProgramSetups") = ListBuilder.ProgramSetups
        Session("ProviderSetups") = ListBuilder.ProviderSetups
        Session("RatesSetups") = ListBuilder.RatesSetups
        Session("StatusSetups") = ListBuilder.StatusSetups

    End Sub

End Class

' The WebForms view engine, finding a view's file whatever the case of its name, as the case-blind file system that
' the views were written for does (an action named "list" renders List.aspx).
Public Class CaseBlindViewEngine
    Inherits WebFormViewEngine

    Protected Overrides Function FileExists(controllerContext As ControllerContext, virtualPath As String) As Boolean
        Return Found(virtualPath) IsNot Nothing
    End Function

    Protected Overrides Function CreateView(controllerContext As ControllerContext, viewPath As String, masterPath As String) As IView
        Return MyBase.CreateView(controllerContext, If(Found(viewPath), viewPath), If(String.IsNullOrEmpty(masterPath), masterPath, If(Found(masterPath), masterPath)))
    End Function

    Protected Overrides Function CreatePartialView(controllerContext As ControllerContext, partialPath As String) As IView
        Return MyBase.CreatePartialView(controllerContext, If(Found(partialPath), partialPath))
    End Function

    ''' <summary>The virtual path of the file of that name in its folder, in the case its name is written in; Nothing where there is none.</summary>
    Private Shared Function Found(virtualPath As String) As String
        Dim file = System.Web.Hosting.HostingEnvironment.MapPath(virtualPath)
        If IO.File.Exists(file) Then Return virtualPath
        Dim folder = IO.Path.GetDirectoryName(file)
        If Not IO.Directory.Exists(folder) Then Return Nothing
        Dim name = IO.Directory.GetFiles(folder).Select(Function(f) IO.Path.GetFileName(f)).FirstOrDefault(Function(n) String.Equals(n, IO.Path.GetFileName(file), StringComparison.OrdinalIgnoreCase))
        Return If(name Is Nothing, Nothing, System.Web.VirtualPathUtility.GetDirectory(virtualPath) & name)
    End Function
End Class

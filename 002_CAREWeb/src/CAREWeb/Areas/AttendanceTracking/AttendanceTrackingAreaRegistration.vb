Imports System.Web.Mvc

Namespace CAREWeb.Areas.AttendanceTracking
    Public Class AttendanceTrackingAreaRegistration
        Inherits AreaRegistration

        Public Overrides ReadOnly Property AreaName() As String
            Get
                Return "AttendanceTracking"
            End Get
        End Property

        ''' <summary>
        ''' Maps AttendanceTracking/{controller}/{action}/{id}. The action defaults to Index, and the id
        ''' may be left out.
        ''' </summary>
        Public Overrides Sub RegisterArea(ByVal context As AreaRegistrationContext)
            context.MapRoute("AttendanceTracking_default", "AttendanceTracking/{controller}/{action}/{id}", New With {.action = "Index", .id = UrlParameter.Optional})
        End Sub
    End Class
End Namespace

' Abstract MVC action filter base. Its post-action override is empty and skips the base call, so
' subclasses inherit a no-op hook.
Imports System.Web.Mvc

Namespace CAREWeb
Public MustInherit Class ActionModifier
    Inherits ActionFilterAttribute

    Public Overrides Sub OnActionExecuted(filterContext As ActionExecutedContext)
    End Sub
End Class
End Namespace

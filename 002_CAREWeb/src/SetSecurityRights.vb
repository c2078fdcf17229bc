Imports System.Reflection

Public Class SetSecurityRights
    Inherits System.Web.Mvc.ActionFilterAttribute

    ' Get Local Repository for Controllers using it.
    Dim PrimaryRepository As CAREData.SecureRepository

    ' Reference to the Logging Object
    Dim Log As log4net.ILog

    Sub New()
        MyBase.New()

    End Sub

    Public Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)

        ' Setup the Logger to use for logging issues ( log.error("message") )
        Dim currentMethod As MethodBase = MethodInfo.GetCurrentMethod()
        ' The logger is named after the declaring type, so entries show this filter as their
        ' source.
        Log = log4net.LogManager.GetLogger(currentMethod.DeclaringType)

        ' A controller that is not a SecureController fails this conversion outside the Try and
        ' throws.
        Dim cntlr As Global.CAREWeb.CAREWeb.SecureController = filterContext.Controller

        ' Convert the Original Object to the base object to get the PrimaryRepository and Derived Rights
        Try
            If cntlr.PrimaryRepository IsNot Nothing Then
                ' Views read the rights from ViewData("SecurityRights"), which is absent when
                ' there is no repository.
                cntlr.ViewData("SecurityRights") = cntlr.PrimaryRepository.Rights
            End If
        Catch ex As Exception
            ' A failure is logged as an error and rethrown, so the action does not run without
            ' the rights entry.
            Log.Error(ex.Message, ex)
            Throw
        End Try

    End Sub


End Class

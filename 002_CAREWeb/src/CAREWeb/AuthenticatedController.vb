Imports System.Web.Mvc
Imports System.Web.Routing

Namespace CAREWeb
    ''' <summary>
    ''' Every action of a derived controller requires a signed-in user. Anonymous requests are
    ''' rejected before the action runs.
    ''' </summary>
    <Authorize()>
    Public MustInherit Class AuthenticatedController
        Inherits Controller

        ''' <summary>Mono's response stream takes no empty buffer: an empty file (an export with no rows) goes out as an empty stream.</summary>
        Protected Overrides Sub OnActionExecuted(filterContext As ActionExecutedContext)
            Dim file = TryCast(filterContext.Result, FileContentResult)
            If file IsNot Nothing AndAlso file.FileContents.Length = 0 Then filterContext.Result = New FileStreamResult(New IO.MemoryStream(), file.ContentType) With {.FileDownloadName = file.FileDownloadName}
            MyBase.OnActionExecuted(filterContext)
        End Sub
    End Class

End Namespace

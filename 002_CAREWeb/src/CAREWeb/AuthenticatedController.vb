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

    End Class

End Namespace

' Offers a page whose ClearPPQLocks action runs the spClearPPQLock stored procedure with no
' parameters and returns nothing; Message is a plain holder of public fields with no behavior.
Imports System.Web.Mvc
Imports CAREData


Namespace CAREWeb.Areas.UtilitiesArea.Controllers
Public Class ClearPPQLocksController
    Inherits SecureController

    Public Sub New()
    End Sub

    Function Index() As ActionResult

        Return View()
    End Function


    Sub ClearPPQLocks()

        Dim du As New DatabaseUtilities
        du.ExecuteProcedure("spClearPPQLock")


    End Sub

End Class

Public Class Message
    Public from As String
    Public destinations As List(Of Object)
    Public text As String
    Public notifyUrl As String
    Public notifyContentType As String
End Class
End Namespace

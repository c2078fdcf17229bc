' Serves the documentation area's pages. Five GET actions each return the view named after the
' action. Five more stream a fixed PDF from the Documents folder beneath this area's Home views,
' located from the site's physical root. The actions share no state, and each one stands alone.
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Documentation.Controllers
    Public Class HomeController
        Inherits Controller

        ' GET: /Documentation/Home/

        <HttpGet()>
        Function Index() As ActionResult
            ' View() with no name resolves to the view matching the action name, so this renders
            ' Index from the area's Home views folder.
            Return View()
        End Function

        <HttpGet()>
        Function IconReference() As ActionResult
            Return View()
        End Function

        <HttpGet()>
        Function CssClassesReference() As ActionResult
            Return View()
        End Function

        <HttpGet()>
        Function JsLibraryReference() As ActionResult
            Return View()
        End Function

        <HttpGet()>
        Function UIHelperReference() As ActionResult
            Return View()
        End Function

        <HttpGet()>
        Function CAREdotNetJSRefPDF() As FileResult
            ' The relative path is joined to the physical site root by plain string concatenation.
            ' FilePathResult writes the file as the whole response with the application/pdf type.
            ' No download name is set, so the browser is free to display the PDF inline.
            Return New FilePathResult(Server.MapPath("/") & "Areas\Documentation\Views\Home\Documents\CAREJSRef.pdf", "application/pdf")
        End Function

        <HttpGet()>
        Function CAREdotNetRequiredSoftwarePDF() as FileResult
            Return New FilePathResult(Server.MapPath("/") & "Areas\Documentation\Views\Home\Documents\Other_Software_Required.pdf", "application/pdf")
        End Function

        <HttpGet()>
        Function EditableListPDF() As FileResult
            Return New FilePathResult(Server.MapPath("/") & "Areas\Documentation\Views\Home\Documents\CAREdotNet_EditableList_Documentation.pdf", "application/pdf")
        End Function

        <HttpGet()>
        Function InitialCheckoutPDF() As FileResult
            Return New FilePathResult(Server.MapPath("/") & "Areas\Documentation\Views\Home\Documents\CAREdotNet_InitialCheckout.pdf", "application/pdf")
        End Function

        <HttpGet()>
        Function JqueryCheatSheetPDF() As FileResult
            Return New FilePathResult(Server.MapPath("/") & "Areas\Documentation\Views\Home\Documents\jquery_1.3_cheatsheet_v1.pdf", "application/pdf")
        End Function
    End Class
End Namespace

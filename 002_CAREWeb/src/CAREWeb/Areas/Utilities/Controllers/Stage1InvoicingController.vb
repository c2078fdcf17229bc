' Serves the Stage 1 invoicing page and imports an uploaded Excel workbook. OnActionExecuting
' builds the per-request repository and takes its Stage1InvoicingRepository, which Upload needs.
' Index adds a start-date rule and hands its client-side form to the view. Upload reads the posted
' file FileUpload1 as an Excel package, turns it into a DataTable and passes it to the
' repository's Import. It then shows a notice chosen by the Boolean that Import returns.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.UtilitiesArea.Controllers
    Public Class Stage1InvoicingController
        Inherits SecureController

        Public CAREDataRepository As CAREDataRepository
        Public Stage1InvoicingRepository As Stage1InvoicingRepository
        Public Validator As CriteriaValidator

        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            Stage1InvoicingRepository = CAREDataRepository.Stage1InvoicingRepository
            SetPrimaryRepository(CAREDataRepository)

            ' The browser's User-Agent header and the user name are copied into ViewData for
            ' whichever view the action renders.
            ViewData("UserAgent") = Request.Headers("User-Agent")
            ViewData("UserName") = User.Identity.Name
        End Sub

        Function Index() As ActionResult
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            Return View()
        End Function

        Public Sub New()

            Validator = New CriteriaValidator
        End Sub

        Public Function Upload(ByVal form As FormCollection) As ActionResult

            ' The Using block disposes the package once the import finishes, whether Import
            ' returns or throws.
            Using package As New OfficeOpenXml.ExcelPackage(Request.Files("FileUpload1").InputStream)
            Dim sheet = package.ToDataTable
            Dim errmsg As String

            If Stage1InvoicingRepository.Import(sheet) Then
                errmsg = "File was successfully uploaded."
                DisplayNotice(errmsg)
            Else
                errmsg = "Error uploading file."
                DisplayNotice(errmsg)
            End If
            End Using

            ' The Index view is rendered without running the Index action, so the start-date rule
            ' and the ClientSideValidations entry are not set for this response.
            Return View("Index")
        End Function

        Public Class CriteriaValidator
            Inherits ValidatorBase
            Implements ICustomEntityValidator(Of Object)

            Public FormData As Object

            Public Sub New()
                MyBase.New()

                Validations = New List(Of ValidationBase)
            End Sub

            Function Validate(ByRef FormData As Object) As Boolean Implements ICustomEntityValidator(Of Object).Validate

                Me.FormData = FormData

                For Each v In Validations
                    If Not v.Validate(Me.FormData) Then IsValid = False
                Next

                Return IsValid
            End Function
        End Class
    End Class
End Namespace

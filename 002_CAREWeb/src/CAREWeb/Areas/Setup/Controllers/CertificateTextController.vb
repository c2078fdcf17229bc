Imports System.Web.Mvc
Imports CAREData
Imports System.Web

Namespace CAREWeb.Areas.Setup.Controllers
  Public Class CertificateTextController
    Inherits EntityListController(Of CAREData.CertificateText)

    Private CertificateTextRepository As CAREData.CertificateTextRepository

    ''' <summary>
    ''' Handles operations prior to loading the view to initialize the repository and common viewbag values.
    ''' </summary>
    ''' <param name="filterContext">The filter context.</param>
    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

      'Initialize the CARE data repository
      CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)

      CertificateTextRepository = New CertificateTextRepository(CAREDataRepository.Entities, User.Identity.Name)
      ' This is registered before the base call, so the base step sees this repository, its
      ' validator and the messages set here.
      Me.SetPrimaryRepository(CertificateTextRepository)

      CustomPropertyObjectName = "SetupCertificateTextForm"

      AddValidator(Me.CertificateTextRepository.CertificateTextValidator)


      ViewData("SetupItem") = "CertificateText"
      ViewData("SetupItemDisplay") = "Certificate Text"

      ' ColumnWidth variables for Index View
      ViewData("ActionButton_Width") = "7%"
      ' The column widths add up to 94% (7 + 80 + 7).
      ViewData("Text_Width") = "80%"
      ViewData("Amendment_Width") = "7%"

      'Set user messages
      CreateSuccessMessage = "The entry was successfully created."
      DeleteSuccessMessage = "The entry was successfully deleted."
      UpdateSuccessMessage = "The entry was successfully updated."

      'grab the user agent string, to determine which type of browser the user is using.
      ViewData("UserAgent") = Request.Headers("User-Agent")

      'Call the base Actions
      MyBase.OnActionExecuting(filterContext)

    End Sub


    ''' <summary>
    ''' Binds the form fields to the model.
    ''' </summary>
    ''' <param name="entityRecord">The entity record.</param>
    ''' <param name="form">The form fields collection.</param>
    ''' <returns>Object.</returns>
    Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object

      Dim certificateText As CAREData.CertificateText = entityRecord

      'Explicitly bind controller based generated form fields
      PropertyList.Add("CertificateTextSpanish")
      PropertyList.Add("Text")
      ' Only these three fields are bound. The Spanish text has no list column but is still taken
      ' from the form.
      PropertyList.Add("Amendment")


      'Bind model will update the record with any values that are in the form.
      If TryUpdateModel(certificateText, PropertyList.ToArray, form.ToValueProvider) Then
        Return certificateText
      End If

      ' This is reached when binding fails. The errors are in ModelState, and the record may
      ' already hold some of the posted values.
      Return entityRecord

    End Function

    ''' <summary>
    ''' Shows the index view.
    ''' </summary>
    ''' <returns>ActionResult.</returns>
    Function Index() As ActionResult

      Return View()

    End Function

  End Class
End Namespace

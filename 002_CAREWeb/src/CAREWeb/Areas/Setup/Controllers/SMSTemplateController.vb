' Serves the text template setup list on EntityListController. Before each action it builds the
' SMSTemplate repository, adds its validator and puts the column widths and the current user name
' into ViewData. BindModel URL-decodes the posted Text before binding the template type, category,
' Spanish flag and Text.
Imports System.Web
Imports System.Web.Mvc
Imports vb = Microsoft.VisualBasic
Imports cc = CAREData.ControlConstants
Imports EF = System.Data.Entity
Imports ExtMethods = CAREData.ExtensionMethods

Namespace CAREWeb.Areas.Setup.Controllers
Public Class SMSTemplateController : Inherits EntityListController(Of CAREData.SMSTemplate)
    Private SMSTemplateRepository As CAREData.SMSTemplateRepository
    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        Me.CAREDataRepository =
            New CAREData.CAREDataRepository(Me._CAREContext, Me.User.Identity.Name)

        Me.SMSTemplateRepository =
            New CAREData.SMSTemplateRepository(Me.CAREDataRepository.Entities, Me.User.Identity.Name)
        Me.PrimaryRepository = Me.SMSTemplateRepository
        Me.CustomPropertyObjectName = "SetupSMSTemplateForm"
        Me.AddValidator(Me.SMSTemplateRepository.SMSTemplateValidator)
        ViewData($"SetupItem") = "SMSTemplate"
        ViewData($"SetupItemDisplay") = "Text Template"
        ViewData($"ActionButton_Width") = "7%"
        ViewData($"TemplateType_Width") = "8%"
        ViewData($"Spanish_Width") = "7%"
        ViewData($"NOAText_Width") = "40%"
        ' Exposes the signed-in user's name to the views, and this controller is the only one here
        ' that does so.
        ViewData($"UserName") = Me.User.Identity.Name
        Me.CreateSuccessMessage = "The entry was successfully created."
        Me.DeleteSuccessMessage = "The entry was successfully deleted."
        Me.UpdateSuccessMessage = "The entry was successfully updated."


        ViewData($"UserAgent") = Request.Headers("User-Agent")
        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
        Dim entity As CAREData.SMSTemplate = DirectCast(entityRecord, CAREData.SMSTemplate)
        ' Text is URL-decoded in the form collection before binding; for example, "Hi%20there" is
        ' stored as "Hi there".
        form("Text") = HttpUtility.UrlDecode(form("Text"))
        ' The property name TemplateCatagoryID is spelled as it stands and must match the entity.
        PropertyList.Add("TemplateType")
        PropertyList.Add("TemplateCatagoryID")
        PropertyList.Add("Spanish")
        PropertyList.Add("Text")
        If Me.TryUpdateModel(entity, PropertyList.ToArray, form.ToValueProvider) Then
            Return entity
        End If
        Return entityRecord
    End Function

    Function Index() As ActionResult
        Return Me.View()
    End Function

End Class
End Namespace

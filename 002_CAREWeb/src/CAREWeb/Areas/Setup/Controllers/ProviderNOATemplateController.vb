' Setup-area MVC controller for Provider NOA template records on top of EntityListController.
' OnActionExecuting runs before each action. It creates the per-request repositories for the
' current user, registers the template repository and its validator as the primary ones, and
' stores labels, column widths, the user name and user agent in ViewData. BindModel limits form
' binding to a whitelist of template fields. Index renders the default view.
Imports CAREData
Imports CAREWeb.Helpers
Imports System.Web.Mvc
Imports CAREData.ModelValidation
Imports System.Web

Namespace CAREWeb.Areas.Setup.Controllers
Public Class ProviderNOATemplateController
    Inherits EntityListController(Of ProviderNOATemplate)
    ' GET: Setup/ProviderNOATemplate

#Region "Variables"
    Private ProviderNOATemplateRepository As ProviderNOATemplateRepository
#End Region

#Region "Private Functions"
    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
        'Create the repository
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        ProviderNOATemplateRepository = New ProviderNOATemplateRepository(CAREDataRepository.Entities, User.Identity.Name)

        SetPrimaryRepository(ProviderNOATemplateRepository)

        CustomPropertyObjectName = "SetupProviderNOATemplateForm"

        ' Add the individual validators
        AddValidator(ProviderNOATemplateRepository.ProviderNOATemplateValidator)

        ViewData("SetupItem") = "ProviderNOATemplate"
        ViewData("SetupItemDisplay") = "Provider NOA Template"
        ' List column widths, keyed by property name plus _Width. The eight shown add up to 79%.
        ViewData("ActionButton_Width") = "7%"
        ViewData("TemplateType_Width") = "12%"
        ViewData("Spanish_Width") = "7%"
        ViewData("NOAText_Width") = "25%"
        ViewData("NOA_Width") = "7%"
        ViewData("NOATermination_Width") = "7%"
        ViewData("Certificate_Width") = "7%"
        ViewData("RequestForDocumentation_Width") = "7%"


        ' Set the model
        ViewData("UserName") = User.Identity.Name
        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."

        ' Set the User Agent (used to determine browser type)
        ViewData("UserAgent") = Request.Headers("User-Agent")

        MyBase.OnActionExecuting(filterContext)
    End Sub
#End Region

#Region "List methods"

    ''' <summary>
    '''     Binds the form values to the record.
    ''' </summary>
    ''' <param name="entityRecord">The record values</param>
    ''' <param name="form">The form containing the record values</param>
    ''' <returns>The updated record</returns>
    ''' <remarks></remarks>
    Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
        Dim typedEntity As ProviderNOATemplate = CType(entityRecord, ProviderNOATemplate)

        ' Only these eight properties are bound from the form. Letter is bound even though no list
        ' column width is set for it above.
        PropertyList.Add("TemplateType")
        PropertyList.Add("Spanish")
        PropertyList.Add("NOAText")
        PropertyList.Add("NOA")
        PropertyList.Add("NOATermination")
        PropertyList.Add("Certificate")
        PropertyList.Add("RequestForDocumentation")
        PropertyList.Add("Letter")

        ' The same instance comes back on success and on failure, since CType only casts the
        ' reference. On failure it may be partly updated, and the errors stay in ModelState.
        If TryUpdateModel(typedEntity, PropertyList.ToArray(), form.ToValueProvider()) Then
            Return typedEntity
        Else
            Return entityRecord
        End If

    End Function

    ' GET: Setup/ProviderNOATemplate
    Function Index() As ActionResult
        Return View()
    End Function

#End Region


End Class
End Namespace

' Setup-area MVC controller for Family NOA template records, built on the generic
' EntityListController. Before every action, OnActionExecuting builds a per-request
' CAREDataRepository and a FamilyNOATemplateRepository over its entities, registers that
' repository and its validator with the base class, and fills ViewData with labels, list column
' widths, the user name and user agent. BindModel is the override through which posted form fields
' are copied onto a template entity. Index only renders the default view.
Imports CAREData
Imports CAREWeb.Helpers
Imports System.Web.Mvc
Imports CAREData.ModelValidation
Imports System.Web

Namespace CAREWeb.Areas.Setup.Controllers
Public Class FamilyNOATemplateController
    Inherits EntityListController(Of FamilyNOATemplate)
    ' GET: Setup/FamilyNOATemplate

#Region "Variables"
    Private FamilyNOATemplateRepository As FamilyNOATemplateRepository
#End Region

#Region "Private Functions"
    ''' <summary>
    ''' Runs before every action, so the repositories are rebuilt on each request and tied to the
    ''' current user's name. MyBase.OnActionExecuting is called last, so the repository, validator,
    ''' messages and ViewData are already in place when the base class's own pre-action logic runs.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
        'Create the repository
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        FamilyNOATemplateRepository = New FamilyNOATemplateRepository(CAREDataRepository.Entities, User.Identity.Name)

        SetPrimaryRepository(FamilyNOATemplateRepository)

        CustomPropertyObjectName = "SetupFamilyNOATemplateForm"

        ' Add the individual validators
        AddValidator(FamilyNOATemplateRepository.FamilyNOATemplateValidator)

        ViewData("SetupItem") = "FamilyNOATemplate"
        ViewData("SetupItemDisplay") = "Family NOA Template"
        ' Column widths for the list view, keyed as property name plus _Width. The eight shown add
        ' up to 91%, and NOAText takes 40% of it.
        ViewData("ActionButton_Width") = "7%"
        ViewData("FamilyNOATypeID_Width") = "7%"
        ViewData("FamilyNOACategoryID_Width") = "7%"
        ViewData("TemplateType_Width") = "8%"
        ViewData("ProgramID_Width") = "8%"
        ViewData("Spanish_Width") = "7%"
        ViewData("NOAText_Width") = "40%"
        ViewData("ActionJustification_Width") = "7%"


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
        Dim typedEntity As FamilyNOATemplate = CType(entityRecord, FamilyNOATemplate)
        ' NOAText is URL-decoded in place before binding, so the entity stores decoded text. For
        ' example, a posted a+b%20c becomes a b c.
        form("NOAText") = HttpUtility.UrlDecode(form("NOAText"))
        PropertyList.Add("FamilyNOATypeID")
        PropertyList.Add("FamilyNOACategoryID")
        PropertyList.Add("TemplateType")
        PropertyList.Add("ProgramID")
        PropertyList.Add("Spanish")
        PropertyList.Add("NOAText")
        PropertyList.Add("ActionJustification")
        PropertyList.Add("Change")
        PropertyList.Add("PaymentChange")
        PropertyList.Add("Recertification")
        PropertyList.Add("DelinquentFee")
        PropertyList.Add("Referral")
        PropertyList.Add("Denied")
        PropertyList.Add("ReqChange")
        PropertyList.Add("Determination")
        PropertyList.Add("ReqRcpt")
        PropertyList.Add("Ineligibility")
        PropertyList.Add("Terminated")
        PropertyList.Add("InitialApproval")
        PropertyList.Add("Checklist")

        ' Only the names in PropertyList are bound from the form, so a new editable property must
        ' be added to the list above. Both branches return the same object, because TryUpdateModel
        ' needs a reference type and CType only casts it. On failure the object may hold whichever
        ' fields did bind, and the errors are left in ModelState.
        If TryUpdateModel(typedEntity, PropertyList.ToArray(), form.ToValueProvider()) Then
            Return typedEntity
        Else
            Return entityRecord
        End If

    End Function

    ' GET: Setup/FamilyNOATemplate
    Function Index() As ActionResult
        Return View()
    End Function

#End Region


End Class
End Namespace

Imports CAREData
Imports CAREWeb.Helpers
Imports System.Web.Mvc
Imports CAREData.ModelValidation
Imports System.Web

Namespace CAREWeb.Areas.Setup.Controllers
''' <summary>
''' Admin list for the general full-time cutoff rules, each with a rate type, an effective date and
''' cutoffs for provider payment and family fee.
''' </summary>
Public Class FullTimeCutoffController
    Inherits EntityListController(Of FullTimeCutoff)
    ' GET: Setup/FullTimeCutoff

#Region "Variables"
    Private FullTimeCutoffRepository As FullTimeCutoffRepository
#End Region

#Region "Private Functions"
    ''' <summary>
    ''' Runs before each action. The repository is rebuilt per request for the signed-in user, and
    ''' setup is done before the base call.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
        'Create the repository
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        FullTimeCutoffRepository = New FullTimeCutoffRepository(CAREDataRepository.Entities, User.Identity.Name)

        SetPrimaryRepository(FullTimeCutoffRepository)

        CustomPropertyObjectName = "SetupFullTimeCutoffForm"

        ' Add the individual validators
        AddValidator(FullTimeCutoffRepository.FullTimeCutoffValidator)

        ' Unlike the other setup controllers, no column widths are set here.
        ViewData("SetupItem") = "FullTimeCutoff"
        ViewData("SetupItemDisplay") = "Full-Time Cutoff"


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
        Dim typedEntity As FullTimeCutoff = CType(entityRecord, FullTimeCutoff)

        ' Only these four properties are bound from the form.
        PropertyList.Add("RateTypeCode")
        PropertyList.Add("EffectiveDate")
        PropertyList.Add("ProviderPaymentCutoff")
        PropertyList.Add("FamilyFeeCutoff")

        ' On failure the record is handed back and the binding errors remain in ModelState.
        If TryUpdateModel(typedEntity, PropertyList.ToArray(), form.ToValueProvider()) Then
            Return typedEntity
        Else
            Return entityRecord
        End If

    End Function

    ' GET: Setup/FullTimeCutoff
    Function Index() As ActionResult
        Return View()
    End Function

#End Region


End Class
End Namespace

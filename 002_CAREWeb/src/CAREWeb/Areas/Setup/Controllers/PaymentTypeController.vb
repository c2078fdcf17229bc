' Serves the payment type setup screen through the generic list controller. It adds request
' wiring, a binding whitelist and its own delete flow. OnActionExecuting builds the payment type
' repository for the signed-in user and registers it with its validator before the base class
' runs. Delete finds the record, then asks the repository to delete it. Validation failures are
' reported as notices instead of thrown errors, and success returns plain text.
Imports System.Web.Mvc

Imports CAREWeb.CAREWeb.Helpers
Imports CAREData
Imports CAREWeb.CAREWeb.Areas.Setup.Helpers
Imports CAREWeb.Helpers
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers
Public Class PaymentTypeController
    Inherits EntityListController(Of CAREData.PaymentType)


    Dim PaymentTypeRepository As PaymentTypeRepository


    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
        CAREDataRepository = New CAREDataRepository(_CAREContext, System.Web.HttpContext.Current.User.Identity.Name)

        PaymentTypeRepository = New PaymentTypeRepository(CAREDataRepository.Entities, System.Web.HttpContext.Current.User.Identity.Name)

        SetPrimaryRepository(PaymentTypeRepository)
        CustomPropertyObjectName = "SetupPaymentTypeForm"
        AddValidator(PaymentTypeRepository.PaymentTypeValidator)
        ViewData("SetupItem") = "PaymentType"
        ViewData("SetupItemDisplay") = "Payment Type"
        ViewData("ActionButton_Width") = "7%"
        ViewData("Code_Width") = "7%"
        ViewData("Name_Width") = "73%"
        ViewData("ShowOnProviderPaymentEntry_Width") = "7%"

        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."

        ViewData("UserAgent") = Request.Headers("User-Agent")

        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
        Dim record As CAREData.PaymentType = DirectCast(entityRecord, CAREData.PaymentType)

        '********************************************************************************
        'Establish properties allowed to be modified by the browser form submit
        '********************************************************************************

        'Note - If the model has changed, either manual changes are required in the Model Designer or through a T4 template
        PropertyList.Add("Name")
        PropertyList.Add("Code")
        ' ShowOnProviderPaymentEntry is bindable alongside Name and Code, so this flag can be
        ' changed from the setup form.
        PropertyList.Add("ShowOnProviderPaymentEntry")

        If (TryUpdateModel(record, PropertyList.ToArray(), form.ToValueProvider)) Then
            Return record
        Else
            Return entityRecord
        End If
    End Function

    '
    ' GET: /Setup/PaymentType/
    Function Index() As ActionResult
        Return View()
    End Function


    ''' <summary>
    ''' Replaces the base delete with a two-step flow: first look up the record, then delete it.
    ''' </summary>
    Public Overrides Function Delete(id As Integer, Optional ByVal parentId As Integer = 0) As ActionResult
        SetClientSideValidations()
        ViewData("parentId") = parentId


        Dim record As PaymentType

        Try
            ' When the lookup fails validation, the errors are recorded, security validation is
            ' cancelled, and Show renders a blank record because there is none to show.
            record = RepositoryInterface.Find(id)
        Catch eValidation As ModelValidationException
            ProcessValidationErrors(eValidation, PrimaryRepository)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            Return View("Show", RepositoryInterface.[New])
        End Try

        Try
            RepositoryInterface.Delete(record)
        Catch eValidation As ModelValidationException
            ProcessValidationErrors(eValidation, PrimaryRepository)
            ' When the delete is rejected, non-inline listings redirect to ListContent with the
            ' message. Inline listings show the record again with the same notice.
            If (InlineStyleListing = False) Then
                DisplayNotice(eValidation.Message)
                Return RedirectToAction("ListContent", New With {
                    .parentId = parentId
                })
            End If
            DisplayNotice(eValidation.Message)
            Return View("Show", record)
        End Try

        ' Success returns only the message text, not a view.
        Return Content(DeleteSuccessMessage)
    End Function

End Class
End Namespace

' Runs the setup screens for payment method entries. Before each action it creates a data
' repository and a payment method repository for the signed-in user, hands that repository and its
' validator to the list base class, and fills view data read by the shared setup views. BindModel
' copies whitelisted fields for create and update. Delete is overridden so that a failed lookup
' and a failed removal each get their own response.
#Region "Namespaces"

Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

#End Region

Namespace CAREWeb.Areas.Setup.Controllers
    Public Class PaymentMethodController
        Inherits EntityListController(Of PaymentMethod)

#Region "Declarations"

        Private PaymentMethodRepository As PaymentMethodRepository
#End Region

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)

            ' The payment method repository is built from this repository's Entities, so this line
            ' has to run first.
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            PaymentMethodRepository = New PaymentMethodRepository(CAREDataRepository.Entities, User.Identity.Name)

            SetPrimaryRepository(PaymentMethodRepository)

            CustomPropertyObjectName = "SetupForm"

            AddValidator(PaymentMethodRepository.PaymentMethodValidator)


            ViewData.Add("SetupItem", "PaymentMethod")
            ViewData.Add("SetupItemDisplay", "Payment Method")
            ViewData.Add("ActionButton_Width", "7%")
            ViewData.Add("Code_Width", "7%")
            ViewData.Add("Name_Width", "80%")

            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ' A missing User-Agent header stores Nothing here.
            ViewData.Add("UserAgent", Request.Headers("User-Agent"))

            ' Call OnActionExecuting
            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object

            Dim PaymentMethod = DirectCast(entityRecord, PaymentMethod)
            PropertyList.Add("Name")
            PropertyList.Add("Code")

            ' Only Name and Code are bound from the form. If binding fails, ModelState keeps the
            ' errors and the record still comes back, possibly partly changed.
            If (TryUpdateModel(PaymentMethod, PropertyList.ToArray(), form.ToValueProvider())) Then
                Return PaymentMethod
            End If

            Return entityRecord


        End Function

        Function Index() As ActionResult
            Return View()
        End Function

        Public Overrides Function Delete(id As Integer, Optional parentId As Integer = 0) As ActionResult

            SetClientSideValidations()
            ' Add the parentId to the ViewBag so that the List action returns correctly
            ViewData("parentId") = parentId

            ' Get the Object from the Repository
            Dim repositoryRecord As PaymentMethod

            ' A ModelValidationException raised while finding the record cancels the save-time
            ' security check and shows Show with a blank new record.
            Try
                repositoryRecord = RepositoryInterface.Find(id)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                ' Cancel the default validation by the save
                PrimaryRepository.SecurityValidations.CancelValidation = True
                Return View("Show", RepositoryInterface.[New]())
            End Try

            ' Try to Delete the record
            Try
                RepositoryInterface.Delete(repositoryRecord)
            Catch ex As ModelValidationException
                ' Set the Error Messages
                ProcessValidationErrors(ex, PrimaryRepository)
                ' For non-inline listings, the notice travels with a redirect to ListContent
                ' carrying parentId, which is 0 when absent. Inline listings redisplay the
                ' undeleted record.
                If InlineStyleListing = False Then
                    DisplayNotice(ex.Message)
                    Return RedirectToAction("ListContent", New With {.parentId = parentId})
                Else
                    DisplayNotice(ex.Message)
                    Return View("Show", repositoryRecord)
                End If
            End Try

            ' A successful delete returns plain text, not a view.
            Return Content(DeleteSuccessMessage)

        End Function

    End Class

End Namespace

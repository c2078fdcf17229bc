' Runs the setup screens for provider classification entries. Each request builds the data
' repository and a provider classification repository for the signed-in user, registers that
' repository and its validator with the list base class, and sets view data for the shared setup
' views. BindModel limits which posted fields reach a record. Delete is overridden so that it can
' answer differently when the lookup fails, when the removal fails, and when it succeeds.
#Region "Namespaces"

Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

#End Region

Namespace CAREWeb.Areas.Setup.Controllers
    Public Class ProviderClassificationController
        Inherits EntityListController(Of ProviderClassification)

#Region "Declarations"

        Private ProviderClassificationRepository As ProviderClassificationRepository
#End Region

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)

            ' Created before the entity repository, which takes its Entities; both carry the
            ' signed-in user name.
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            ProviderClassificationRepository = New ProviderClassificationRepository(CAREDataRepository.Entities, User.Identity.Name)

            SetPrimaryRepository(ProviderClassificationRepository)

            CustomPropertyObjectName = "SetupForm"

            AddValidator(ProviderClassificationRepository.ProviderClassificationValidator)


            ViewData.Add("SetupItem", "ProviderClassification")
            ViewData.Add("SetupItemDisplay", "Provider Classification")
            ViewData.Add("ActionButton_Width", "7%")
            ViewData.Add("Code_Width", "7%")
            ViewData.Add("Name_Width", "80%")

            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ' ViewData.Add throws on a duplicate key, and Nothing is stored if the User-Agent
            ' header is absent.
            ViewData.Add("UserAgent", Request.Headers("User-Agent"))

            ' Call OnActionExecuting
            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object

            Dim ProviderClassification = DirectCast(entityRecord, ProviderClassification)
            PropertyList.Add("Name")
            PropertyList.Add("Code")

            ' Binding is confined to Name and Code. A failed bind leaves its errors in ModelState
            ' while the record is returned anyway.
            If (TryUpdateModel(ProviderClassification, PropertyList.ToArray(), form.ToValueProvider())) Then
                Return ProviderClassification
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
            Dim repositoryRecord As ProviderClassification

            ' When the lookup throws a ModelValidationException, security validation at save is
            ' cancelled and Show renders an empty new record.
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
                ' Outside inline listings, the notice follows a redirect to ListContent keeping
                ' parentId, which is 0 by default. Inline listings show the record again in Show.
                If InlineStyleListing = False Then
                    DisplayNotice(ex.Message)
                    Return RedirectToAction("ListContent", New With {.parentId = parentId})
                Else
                    DisplayNotice(ex.Message)
                    Return View("Show", repositoryRecord)
                End If
            End Try

            ' On success only DeleteSuccessMessage is sent back, as plain text.
            Return Content(DeleteSuccessMessage)

        End Function

    End Class

End Namespace

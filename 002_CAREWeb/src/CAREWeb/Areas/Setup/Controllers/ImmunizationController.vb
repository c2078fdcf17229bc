' Runs the setup screens for immunization entries. Before each action it creates a data repository
' and an immunization repository for the signed-in user, registers the immunization repository and
' its validator with the list base class, and sets view data for the shared setup views. BindModel
' copies a fixed set of form fields for create and update. Delete is overridden so that it can
' react separately to a failed lookup and to a failed removal.
#Region "Namespaces"

Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

#End Region

Namespace CAREWeb.Areas.Setup.Controllers
    Public Class ImmunizationController
        Inherits EntityListController(Of Immunization)

#Region "Declarations"

        Private ImmunizationRepository As ImmunizationRepository
#End Region

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)

            ' Must come before the entity repository, which is built from this repository's
            ' Entities.
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            ImmunizationRepository = New ImmunizationRepository(CAREDataRepository.Entities, User.Identity.Name)

            SetPrimaryRepository(ImmunizationRepository)

            CustomPropertyObjectName = "SetupForm"

            AddValidator(ImmunizationRepository.ImmunizationValidator)


            ViewData.Add("SetupItem", "Immunization")
            ViewData.Add("SetupItemDisplay", "Immunization")
            ViewData.Add("ActionButton_Width", "7%")
            ViewData.Add("Code_Width", "7%")
            ViewData.Add("Name_Width", "80%")

            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ViewData.Add("UserAgent", Request.Headers("User-Agent"))

            ' Call OnActionExecuting
            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object

            Dim Immunization = DirectCast(entityRecord, Immunization)
            PropertyList.Add("Name")
            PropertyList.Add("Code")

            ' Binds only Name and Code from the posted form. On failure, ModelState holds the
            ' errors and the record is returned anyway, possibly partly updated.
            If (TryUpdateModel(Immunization, PropertyList.ToArray(), form.ToValueProvider())) Then
                Return Immunization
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
            Dim repositoryRecord As Immunization

            ' A ModelValidationException during the lookup turns off save-time security validation
            ' and shows Show with a fresh blank record.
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
                ' Non-inline listings get the notice through a redirect to ListContent that keeps
                ' parentId, which is 0 if omitted. Inline listings show the record again in Show.
                If InlineStyleListing = False Then
                    DisplayNotice(ex.Message)
                    Return RedirectToAction("ListContent", New With {.parentId = parentId})
                Else
                    DisplayNotice(ex.Message)
                    Return View("Show", repositoryRecord)
                End If
            End Try

            ' On success the response is plain text holding DeleteSuccessMessage, not a view.
            Return Content(DeleteSuccessMessage)

        End Function

    End Class

End Namespace

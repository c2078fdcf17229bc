' Runs the setup screens for industry type entries. Each request creates a data repository and an
' industry type repository for the signed-in user, registers that repository and its validator
' with the list base class, and fills view data for the shared setup views. BindModel copies
' selected form fields during create and update. Delete is overridden so that it returns a
' different response depending on whether finding or deleting the record fails.
#Region "Namespaces"

Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

#End Region

Namespace CAREWeb.Areas.Setup.Controllers
    Public Class IndustryTypeController
        Inherits EntityListController(Of IndustryType)

#Region "Declarations"

        Private IndustryTypeRepository As IndustryTypeRepository
#End Region

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)

            ' Created first so that its Entities can feed the industry type repository; both
            ' record the current user name.
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            IndustryTypeRepository = New IndustryTypeRepository(CAREDataRepository.Entities, User.Identity.Name)

            SetPrimaryRepository(IndustryTypeRepository)

            CustomPropertyObjectName = "SetupForm"

            AddValidator(IndustryTypeRepository.IndustryTypeValidator)


            ViewData.Add("SetupItem", "IndustryType")
            ViewData.Add("SetupItemDisplay", "Industry Type")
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

            Dim IndustryType = DirectCast(entityRecord, IndustryType)
            PropertyList.Add("Name")
            PropertyList.Add("Code")

            ' Restricting binding to Name and Code keeps other properties from being set by a
            ' post. A failed bind records errors in ModelState and still returns the record.
            If (TryUpdateModel(IndustryType, PropertyList.ToArray(), form.ToValueProvider())) Then
                Return IndustryType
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
            Dim repositoryRecord As IndustryType

            ' If finding the record throws a ModelValidationException, the security validation run
            ' at save is cancelled and Show renders a new empty record.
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
                ' When listing is not inline, the error notice survives a redirect to ListContent
                ' with parentId, defaulting to 0. Inline listings re-render the record in Show.
                If InlineStyleListing = False Then
                    DisplayNotice(ex.Message)
                    Return RedirectToAction("ListContent", New With {.parentId = parentId})
                Else
                    DisplayNotice(ex.Message)
                    Return View("Show", repositoryRecord)
                End If
            End Try

            ' A successful delete answers with the plain-text message only.
            Return Content(DeleteSuccessMessage)

        End Function

    End Class

End Namespace

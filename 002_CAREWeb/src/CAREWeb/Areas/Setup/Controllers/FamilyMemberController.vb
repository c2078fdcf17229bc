' Runs the setup screens for family member entries. Before each action it builds a data repository
' for the signed-in user, registers a family member repository and its validator with the generic
' list base class, and fills the view data the shared setup views read. The base class calls
' BindModel to copy form fields onto a record. Delete is overridden so that it can choose its
' response by whether the lookup or the removal fails.
#Region "Namespaces"

Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

#End Region

Namespace CAREWeb.Areas.Setup.Controllers
    Public Class FamilyMemberController
        Inherits EntityListController(Of FamilyMember)

#Region "Declarations"

        Private FamilyMemberRepository As FamilyMemberRepository
#End Region

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)

            ' Built first because the entity repository below is created from its Entities; both
            ' receive the current user name.
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            FamilyMemberRepository = New FamilyMemberRepository(CAREDataRepository.Entities, User.Identity.Name)

            SetPrimaryRepository(FamilyMemberRepository)

            CustomPropertyObjectName = "SetupForm"

            AddValidator(FamilyMemberRepository.FamilyMemberValidator)


            ViewData.Add("SetupItem", "FamilyMember")
            ViewData.Add("SetupItemDisplay", "Family Member")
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

            Dim FamilyMember = DirectCast(entityRecord, FamilyMember)
            PropertyList.Add("Name")
            PropertyList.Add("Code")

            ' Only the listed properties are taken from the form. If binding fails, the errors
            ' stay in ModelState and the record is still returned, possibly with some properties
            ' already changed.
            If (TryUpdateModel(FamilyMember, PropertyList.ToArray(), form.ToValueProvider())) Then
                Return FamilyMember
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
            Dim repositoryRecord As FamilyMember

            ' If the lookup raises a ModelValidationException, save-time security validation is
            ' cancelled and Show renders a blank new record instead of the requested one.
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
                ' Outside inline listings, the notice goes with a redirect to ListContent, using
                ' parentId 0 when the caller sent none. Inline listings redisplay the record that
                ' could not be deleted in Show.
                If InlineStyleListing = False Then
                    DisplayNotice(ex.Message)
                    Return RedirectToAction("ListContent", New With {.parentId = parentId})
                Else
                    DisplayNotice(ex.Message)
                    Return View("Show", repositoryRecord)
                End If
            End Try

            ' Success returns plain text rather than a view, so the caller receives only the
            ' message.
            Return Content(DeleteSuccessMessage)

        End Function

    End Class

End Namespace

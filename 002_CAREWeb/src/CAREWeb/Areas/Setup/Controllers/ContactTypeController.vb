' Serves the setup screen for contact types. Each action first builds a user-scoped data
' repository and a contact type repository on its Entities, registers the latter as primary with
' its validator, and fills ViewData. It then yields to the base controller. Posts bind only Name
' and Code. Delete catches validation exceptions from finding or removing the record and turns
' them into a notice with a redirect or a view.
Imports System.Web.Mvc
Imports CAREData


Namespace CAREWeb.Areas.Setup.Controllers
    Public Class ContactTypeController
        Inherits EntityListController(Of ContactType)

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)
            Me.CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ' Must follow the line above, whose Entities it uses.
            Me.ContactTypeRepository = New CAREData.ContactTypeRepository(CAREDataRepository.Entities, User.Identity.Name)
            Me.SetPrimaryRepository(ContactTypeRepository)
            Me.CustomPropertyObjectName = "SetupForm"
            Me.AddValidator(ContactTypeRepository.ContactTypeValidator)
            Me.ViewData("SetupItem") = "ContactType"
            Me.ViewData("SetupItemDisplay") = "Contact Type"
            Me.ViewData("ActionButton_Width") = "7%"
            Me.ViewData("Code_Width") = "7%"
            ' Widths add up to 7+7+80 = 94%.
            Me.ViewData("Name_Width") = "80%"
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."
            ViewData("UserAgent") = Request.Headers("User-Agent")

            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object

            Dim originalEntity = CType(entityRecord, ContactType)
            PropertyList.Add("Name")
            ' Name and Code are the only properties copied from the form.
            PropertyList.Add("Code")

            ' One instance is returned either way. Success or failure is read from ModelState.
            If TryUpdateModel(originalEntity, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return originalEntity
            Else
                Return entityRecord
            End If

        End Function

        Function Index() As ActionResult
            Return View()
        End Function

        Public Overrides Function Delete(ByVal id As System.Int32, Optional ByVal parentId As Integer = 0) As System.Web.Mvc.ActionResult
            SetClientSideValidations()
            ViewData("parentId") = parentId

            '-- Lookup item to be removed
            Dim item As ContactType
            Try
                ' Lookup errors of any other exception type propagate out of the action.
                item = RepositoryInterface.Find(id)
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, primaryRepository)
                primaryRepository.SecurityValidations.CancelValidation = True
                ' A failed lookup shows an empty new entity after cancelling security validations.
                Return View("Show", RepositoryInterface.[New]())
            End Try

            '-- Attempt to remove
            Try
                RepositoryInterface.Delete(item)
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, primaryRepository)
                ' This section is not integrated with front-end buttons for error viewing
                If InlineStyleListing = False Then
                    DisplayNotice(ex.Message)
                    Return RedirectToAction("ListContent", New With {.parentId = parentId})
                Else
                    DisplayNotice(ex.Message)
                    Return View("Show", item)
                End If
            End Try

            ' A successful delete returns just the message text.
            Return Content(DeleteSuccessMessage)

        End Function

        ''' <summary>
        ''' Concrete repository kept alongside the primary registration so its validator can be
        ''' added in OnActionExecuting.
        ''' </summary>
        Private ContactTypeRepository As CAREData.ContactTypeRepository

    End Class



End Namespace

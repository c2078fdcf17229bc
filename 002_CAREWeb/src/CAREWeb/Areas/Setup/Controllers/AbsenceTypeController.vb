' Runs the setup screen for absence types. Before each action it builds a data repository scoped
' to the signed-in user and wraps it in an absence type repository. It registers that as the
' primary repository with its validator and fills ViewData with labels and column widths, then
' hands control to the base controller. Posted forms are bound through a fixed list of four
' properties. Delete turns lookup and removal validation failures into notices or views instead of
' letting them escape.
Imports System.Web.Mvc
Imports CAREData


Namespace CAREWeb.Areas.Setup.Controllers
    Public Class AbsenceTypeController
        Inherits EntityListController(Of AbsenceType)

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)
            ' MVC runs this before every action, so each request gets new repositories. The shared
            ' repository must be built first because its Entities feed the absence type repository
            ' on the next line.
            Me.CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            Me.AbsenceTypeRepository = New CAREData.AbsenceTypeRepository(CAREDataRepository.Entities, User.Identity.Name)
            Me.SetPrimaryRepository(AbsenceTypeRepository)
            Me.CustomPropertyObjectName = "SetupAbsenceTypeForm"
            Me.AddValidator(AbsenceTypeRepository.AbsenceTypeValidator)
            Me.ViewData("SetupItem") = "AbsenceType"
            Me.ViewData("SetupItemDisplay") = "Absence Type"
            ' The list columns add up to 7+7+66+7+7 = 94% of the width.
            Me.ViewData("ActionButton_Width") = "7%"
            Me.ViewData("Code_Width") = "7%"
            Me.ViewData("Name_Width") = "66%"
            Me.ViewData("Excused_Width") = "7%"
            Me.ViewData("Inactive_Width") = "7%"
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."
            ViewData("UserAgent") = Request.Headers("User-Agent")

            ' Called last so the base controller already sees the repository, validator, messages
            ' and ViewData set above.
            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object

            Dim originalEntity = CType(entityRecord, AbsenceType)
            ' Only these four names are copied from the posted form. Any other posted field is
            ' left untouched on the entity.
            PropertyList.Add("Name")
            PropertyList.Add("Code")
            PropertyList.Add("Excused")
            PropertyList.Add("Inactive")

            ' originalEntity is entityRecord cast, so both branches return the same instance.
            ' Whether binding succeeded is recorded in ModelState, not in the return value.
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
            Dim item As AbsenceType
            Try
                item = RepositoryInterface.Find(id)
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, primaryRepository)
                primaryRepository.SecurityValidations.CancelValidation = True
                ' A failed lookup cancels the repository's security validations and renders Show
                ' with a blank new entity, since no real item exists to show.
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

            ' Success returns plain text, not a view.
            Return Content(DeleteSuccessMessage)

        End Function

        Private AbsenceTypeRepository As CAREData.AbsenceTypeRepository

    End Class

End Namespace

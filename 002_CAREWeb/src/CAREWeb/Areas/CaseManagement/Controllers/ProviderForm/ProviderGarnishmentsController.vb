' Serves the create, show, update and list pages for the garnishment records of one provider. Each
' request first runs OnActionExecuting, which works out the provider id from the route or query
' string and builds a garnishment repository scoped to that provider. That repository becomes the
' primary repository, with its validator and success messages, for the inherited list-controller
' actions. BindModel copies only a fixed set of form fields onto an entity, and Create and Update
' use it between loading and saving. Reads go through ProviderGarnishmentItems for the same
' parent, so each view gets the item shape rather than the raw entity.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREWeb.Utilities
Imports System.Data.Entity
Imports CAREWeb.Helpers

Namespace CAREWeb.Areas.CaseManagement.Controllers.ProviderForm
    Public Class ProviderGarnishmentsController
        Inherits EntityListController(Of ProviderGarnishment)

        Private ProviderGarnishmentsRepository As ProviderGarnishmentsRepository


        ''' <summary>
        ''' Builds a fresh data repository for the signed-in user on every request. The provider id
        ''' is then taken from the first non-zero of: route "id", query "id", route "parentid",
        ''' query "parentid". For example, /Show/0?parentid=42 falls through the first three and
        ''' scopes the repository to provider 42.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)

            Dim providerId As Integer = filterContext.RouteData.Values("id")
            If providerId = 0 Then
                providerId = filterContext.HttpContext.Request.QueryString("id")
            End If

            If providerId = 0 Then
                providerId = filterContext.RouteData.Values("parentid")
            End If

            If providerId = 0 Then
                providerId = filterContext.HttpContext.Request.QueryString("parentid")
            End If

            ProviderGarnishmentsRepository = CAREDataRepository.ProviderGarnishmentsRepository(providerId)
            SetPrimaryRepository(ProviderGarnishmentsRepository)

            CustomPropertyObjectName = "ProviderGarnishmentForm"
            AddValidator(ProviderGarnishmentsRepository.ProviderGarnishmentsValidator)

            CreateSuccessMessage = "The provider garnishment record was successfully created."
            DeleteSuccessMessage = "The provider garnishment record was successfully deleted."
            UpdateSuccessMessage = "THe provider garnishment record was successfully updated."

            ' The base handler runs only after the primary repository, validator, property object
            ' name and messages have been assigned.
            MyBase.OnActionExecuting(filterContext)

        End Sub

        ''' <summary>
        ''' Binds only the listed properties from the posted form, so other form fields cannot reach
        ''' the entity. Both return paths hand back the same object, because providerGarnishment is
        ''' just a typed view of entityRecord. If binding fails, the caller still gets the entity,
        ''' with whatever values were bound.
        ''' </summary>
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim providerGarnishment = CType(entityRecord, ProviderGarnishment)
            PropertyList.Add("ProviderID")
            PropertyList.Add("GarnishmentType")
            PropertyList.Add("GarnishmentRate")
            PropertyList.Add("GarnishmentTotal")
            PropertyList.Add("StartDate")
            PropertyList.Add("StopDate")
            PropertyList.Add("PayTo")
            PropertyList.Add("Deducted")

            If TryUpdateModel(providerGarnishment, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return providerGarnishment
            End If
            Return entityRecord

        End Function


        ''' <summary>
        ''' Returns the item list for the given provider. On a validation or system error the view
        ''' receives an empty list, so the page still renders and the reported errors are shown.
        ''' </summary>
        Public Overrides Function ListContent(Optional parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId

            Dim modelItems As New List(Of ProviderGarnishmentItem)
            Try
                modelItems = CAREDataRepository.Entities.ProviderGarnishmentItems(parentId).ToList()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                modelItems = New List(Of ProviderGarnishmentItem)
            Catch ex As Exception
                ProcessSystemError(ex)
                modelItems = New List(Of ProviderGarnishmentItem)
            End Try
            Return View(modelItems)

        End Function

        ''' <summary>
        ''' Client-side validation rules are set up only for the stand-alone form, not for inline
        ''' listings.
        ''' </summary>
        <HttpGet>
        Public Overrides Function Show(ByVal id As Integer, Optional parentId As Integer = 0, Optional url As String = "") As ActionResult
            If InlineStyleListing = False Then
                SetClientSideValidations()
            End If
            ViewData("parentId") = parentId

            Dim modelItem As ProviderGarnishmentItem

            Try
                ' First() throws when no item for this parent has the requested id. The general
                ' handler below catches that and shows a blank item.
                modelItem = CAREDataRepository.Entities.ProviderGarnishmentItems(parentId).AsQueryable().Where(Function(gi) gi.ProviderGarnishmentID = id).First()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                ' Validation is cancelled before the page falls back to a blank item, once an
                ' error has already been reported for this request.
                PrimaryRepository.SecurityValidations.CancelValidation = True
                modelItem = New ProviderGarnishmentItem
            Catch ex As Exception
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                modelItem = New ProviderGarnishmentItem
            End Try

            Return View("Show", modelItem)
        End Function

        ''' <summary>
        ''' Creates a garnishment from the posted form. The new entity comes from the repository, is
        ''' bound, and is then saved.
        ''' </summary>
        <HttpPost>
        Public Overrides Function Create(form As FormCollection, Optional parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId

            SetClientSideValidations()

            Dim newEntity = New Object
            Dim newRecord As ProviderGarnishment

            Try
                newRecord = RepositoryInterface.New()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                ' If New() raises a validation error, it is called again with validation suspended
                ' so there is still an entity to bind to. The flag is restored straight afterwards
                ' so that the later Create call is validated.
                PrimaryRepository.SecurityValidations.CancelValidation = True
                newRecord = RepositoryInterface.New()
                PrimaryRepository.SecurityValidations.CancelValidation = False
            End Try

            ' Who knows what error might happen in New() - perhaps we have lost access capability
            ' because the record was changed post initial display.  Need to handle this condition

            newEntity = newRecord
            newEntity = BindModel(newEntity, form)

            Try
                newEntity = RepositoryInterface.Create(newEntity)

                ' success - either redirect or reload with entity now set with its primary key id
                If InlineStyleListing = False Then
                    DisplayNotice(CreateSuccessMessage)
                    ' The stand-alone form redirects to Show with a notice after a save. The
                    ' inline listing instead re-renders Show, using the item reloaded by the saved
                    ' record's id.
                    Return RedirectToAction("Show", New With {.id = newEntity.ID, .parentId = parentId})
                End If

                Dim modelItem As ProviderGarnishmentItem

                modelItem = CAREDataRepository.Entities.ProviderGarnishmentItems(parentId).AsQueryable().Where(Function(gi) gi.ProviderGarnishmentID = newRecord.ID).First()

                Return View("Show", modelItem)

            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                ' On failure the Add view is re-rendered with the bound entity, so the user's
                ' input is kept along with the reported errors.
                Return View("Add", newEntity)
            Catch ex As Exception
                ProcessSystemError(ex)
                Return View("Add", newEntity)
            End Try
        End Function

        ''' <summary>
        ''' Loads the existing record, binds the posted fields onto it and saves it. Errors are
        ''' reported, and then the stand-alone form goes back to Show while the inline listing
        ''' re-renders Edit.
        ''' </summary>
        <HttpPost>
        Public Overrides Function Update(id As Integer, form As FormCollection, Optional parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId

            SetClientSideValidations()

            Dim updateEntity = New Object
            Dim updateRecord As ProviderGarnishment

            Try
                updateRecord = RepositoryInterface.Find(id)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                ' When the record cannot be loaded, a blank entity is made with validation
                ' suspended. It is used only as the model of the inline Edit view. The method then
                ' returns without binding or saving anything.
                PrimaryRepository.SecurityValidations.CancelValidation = True
                updateRecord = RepositoryInterface.New()
                PrimaryRepository.SecurityValidations.CancelValidation = False
                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
                Else
                    Return View("Edit", updateRecord)
                End If
            Catch ex As Exception
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                updateRecord = RepositoryInterface.New()
                PrimaryRepository.SecurityValidations.CancelValidation = False
                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
                Else
                    Return View("Edit", updateRecord)
                End If
            End Try

            updateEntity = updateRecord
            updateEntity = BindModel(updateEntity, form)

            Try
                updateEntity = RepositoryInterface.Update(updateEntity)

                ' success - either redirect or reload with entity now set with updated values
                If InlineStyleListing = False Then
                    DisplayNotice(UpdateSuccessMessage)
                    Return RedirectToAction("Show", New With {.id = updateEntity.ID, .parentId = parentId})
                End If

                Dim modelItem As ProviderGarnishmentItem

                modelItem = CAREDataRepository.Entities.ProviderGarnishmentItems(parentId).AsQueryable().Where(Function(gi) gi.ProviderGarnishmentID = updateRecord.ID).First()

                Return View("Show", modelItem)

            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                ' Once an update fails, the stand-alone form redirects to Show for the same id.
                ' The inline listing keeps the user's bound values in the Edit view.
                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = updateEntity.ID, .parentId = parentId})
                Else
                    Return View("Edit", updateEntity)
                End If
            Catch ex As Exception
                ProcessSystemError(ex)
                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = updateEntity.ID, .parentId = parentId})
                Else
                    Return View("Edit", updateEntity)
                End If
            End Try
        End Function

    End Class
End Namespace

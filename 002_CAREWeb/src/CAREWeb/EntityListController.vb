' Extends the single-record pattern to records held under a parent: every action stores parentId
' in ViewData, and OnActionExecuting points both the list and the record repository at
' PrimaryRepository. ListContent loads the rows for a parent, while Add, Create, Show, Edit,
' Update and Delete handle one record, retrying New with SecurityValidations.CancelValidation set
' after a ModelValidationException. InlineStyleListing, True by default, picks the response:
' inline mode renders Show or Edit directly, or returns plain text after a delete, while False
' sets notices and redirects to Show or ListContent.
Imports System.Security.Policy
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb
    Public Class EntityListController(Of T)
        Inherits SecureController

        ''' <summary>
        ''' Declared without a type, so it is an Object holding True; the actions compare it with
        ''' False to choose between rendering a view and redirecting.
        ''' </summary>
        Public InlineStyleListing = True

        Public PropertyList As New Generic.List(Of String)

        ''' <summary>
        ''' Filled from PrimaryRepository before each action; only ListContent uses it, every other
        ''' action uses RepositoryInterface.
        ''' </summary>
        Public ListRepositoryInterface As IEntityListRepository(Of T)

        Public RepositoryInterface As IEntityRepository(Of T)

        Public CreateSuccessMessage As String = "The record was successfully created."

        Public DeleteSuccessMessage As String = "The record was successfully deleted."

        Public UpdateSuccessMessage As String = "The record was successfully updated."

        Protected CAREDataRepository As CAREData.CAREDataRepository

        ''' <summary>
        ''' The base handler runs first, then both interfaces are taken from PrimaryRepository,
        ''' which must therefore implement IEntityListRepository(Of T) and IEntityRepository(Of T).
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ListRepositoryInterface = PrimaryRepository
            RepositoryInterface = PrimaryRepository
        End Sub

        ''' <summary>
        ''' Create and Update call this outside their Try blocks, so a subclass that uses either
        ''' must override it to copy form values onto the record and return it.
        ''' </summary>
        Public Overridable Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object
            Throw New NotImplementedException("This method requires a custom implementation.")
        End Function

        <HttpGet>
        Public Overridable Function Add(Optional ByVal parentId As Integer = 0) As ActionResult
            SetClientSideValidations()

            ' Kept in ViewData; the default 0 applies when the request carries no parentId.
            ViewData("parentId") = parentId
            Dim freshEntity As T = Nothing
            Try
                freshEntity = RepositoryInterface.New()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                freshEntity = RepositoryInterface.New()
            End Try

            Return View(freshEntity)
        End Function

        <HttpPost>
        Public Overridable Function Create(ByVal form As FormCollection, Optional ByVal parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId
            SetClientSideValidations()

            Dim newEntity As T
            Dim newEntityRecord = New Object
            Try
                newEntity = RepositoryInterface.New()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                newEntity = RepositoryInterface.New()
                PrimaryRepository.SecurityValidations.CancelValidation = False
            End Try
            newEntityRecord = newEntity
            newEntityRecord = BindModel(newEntityRecord, form)

            ' And evaluates both sides and ID is read late-bound; when the bound ID is 0 the
            ' posted ID field replaces it, e.g. a form value of "5" becomes the key passed to
            ' Create.
            If newEntityRecord.ID IsNot Nothing And newEntityRecord.ID = 0 Then
                'For entities with a Zero value for its Primary Key.
                newEntityRecord.ID = form("ID")
            End If

            Try
                newEntityRecord = RepositoryInterface.Create(newEntityRecord)
                ' Inline mode renders Show for the stored record; otherwise a notice is set and
                ' the browser goes to Show with the new ID and the same parentId.
                If (InlineStyleListing = False) Then
                    DisplayNotice(CreateSuccessMessage)
                    Return RedirectToAction("Show", New With {.id = newEntityRecord.ID, .parentId = parentId})
                End If

                Return View("Show", newEntityRecord)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                Return View("Add", newEntityRecord)
            Catch ex As Exception
                ' Any other error is reported, then Add is redrawn with the bound values.
                ProcessSystemError(ex)
                Return View("Add", newEntityRecord)
            End Try
        End Function

        <HttpPost>
        Public Overridable Function Delete(ByVal id As Integer, Optional ByVal parentId As Integer = 0) As ActionResult
            SetClientSideValidations()
            ViewData("parentId") = parentId

            Dim entityRecord As T
            Try
                entityRecord = RepositoryInterface.Find(id)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                ' A record that fails validation on Find is not deleted; Show gets a blank record
                ' built with CancelValidation True.
                Return View("Show", RepositoryInterface.New())
            End Try

            Try
                RepositoryInterface.Delete(entityRecord)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                ' A refused delete redirects to ListContent for the parent outside inline mode and
                ' otherwise redraws Show with the record; both set the exception message as the
                ' notice.
                If (InlineStyleListing = False) Then
                    DisplayNotice(ex.Message)
                    Return RedirectToAction("ListContent", New With {.parentId = parentId})
                End If

                DisplayNotice(ex.Message)
                Return View("Show", entityRecord)
            End Try

            ' Success returns only the DeleteSuccessMessage text, with no view or redirect, in
            ' either mode.
            Return Content(DeleteSuccessMessage)
        End Function

        <HttpGet>
        Public Overridable Function Edit(ByVal id As Integer, Optional ByVal parentId As Integer = 0, Optional ByVal url As String = "") As ActionResult
            SetClientSideValidations()
            ViewData("parentId") = parentId

            Dim entityRecord As T
            Try
                ' Loads through the repository's Edit method, not Find; on any failure the Edit
                ' view gets a blank record from New made with CancelValidation True.
                entityRecord = RepositoryInterface.Edit(id)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                entityRecord = RepositoryInterface.New()
            Catch ex As Exception
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                entityRecord = RepositoryInterface.New()
            End Try

            Return View(entityRecord)
        End Function

        ''' <summary>
        ''' Renders its view with only parentId; the records themselves come from ListContent.
        ''' </summary>
        Public Overridable Function List(Optional ByVal parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId

            Return View()
        End Function

        <HttpGet>
        Public Overridable Function ListContent(Optional ByVal parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId

            Dim list As Generic.List(Of T)
            Try
                ' Rows for the given parent, with 0 passed when no parentId is supplied.
                list = ListRepositoryInterface.List(parentId)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                ' On either kind of failure an empty list is rendered, so the view still draws
                ' with no rows.
                list = New Generic.List(Of T)()

            Catch ex As Exception
                ProcessSystemError(ex)
                list = New Generic.List(Of T)()
            End Try

            Return View(list)
        End Function

        <HttpGet>
        Public Overridable Function Show(ByVal id As Integer, Optional ByVal parentId As Integer = 0, Optional ByVal url As String = "") As ActionResult
            ' Pairs with ViewData.CopyTo(TempData) in Update, which may redirect here, so entries
            ' set before that redirect reach this view.
            TempData.CopyTo(ViewData)

            ' Client-side validation is set up only outside inline mode.
            If InlineStyleListing = False Then
                SetClientSideValidations()
            End If
            ViewData("parentId") = parentId

            Dim entityRecord As T
            Try
                entityRecord = RepositoryInterface.Find(id)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                ' A failed Find still renders Show, with a blank record from New made while
                ' CancelValidation is True.
                entityRecord = RepositoryInterface.New()
            Catch ex As Exception
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                entityRecord = RepositoryInterface.New()
            End Try

            Return View("Show", entityRecord)
        End Function

        <HttpPost>
        Public Overridable Function Update(ByVal id As Integer, ByVal form As FormCollection, Optional ByVal parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId
            SetClientSideValidations()
            ' Copied after parentId is set, so that entry is included when a redirect to Show
            ' follows.
            ViewData.CopyTo(TempData)

            Dim entityRecord As T
            Dim entityItem = New Object
            Try
                entityRecord = RepositoryInterface.Find(id)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                entityRecord = RepositoryInterface.New()
                ' The flag goes back to False once the blank record is made; outside inline mode
                ' the request redirects to Show for the same id, in inline mode Edit is drawn with
                ' the blank record.
                PrimaryRepository.SecurityValidations.CancelValidation = False
                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
                End If
                Return View("Edit", entityRecord)
            Catch ex As Exception
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                entityRecord = RepositoryInterface.New()
                PrimaryRepository.SecurityValidations.CancelValidation = False
                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
                End If
                Return View("Edit", entityRecord)
            End Try

            entityItem = entityRecord
            ' Binding starts from the found record rather than a blank one.
            entityItem = BindModel(entityItem, form)

            Try
                entityItem = RepositoryInterface.Update(entityItem)
                If InlineStyleListing = False Then
                    DisplayNotice(UpdateSuccessMessage)
                    ' The redirect uses the ID of the record Update returned, e.g. ID 9 with
                    ' parentId 3 goes to Show with id 9 and parentId 3.
                    Return RedirectToAction("Show", New With {.id = entityItem.ID, .parentId = parentId})
                End If
                Return View("Show", entityItem)

            Catch ex As ModelValidationException
                ' If Update throws, entityItem is still the bound record, so its ID drives the
                ' redirect; inline mode redraws Edit with the user's input, while outside it Show
                ' reloads the stored record.
                ProcessValidationErrors(ex, PrimaryRepository)
                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = entityItem.ID, .parentId = parentId})
                End If
                Return View("Edit", entityItem)
            Catch ex As Exception
                ' Other exceptions take the same split, after ProcessSystemError instead of
                ' ProcessValidationErrors.
                ProcessSystemError(ex)
                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = entityItem.ID, .parentId = parentId})
                End If
                Return View("Edit", entityItem)
            End Try
        End Function
    End Class
End Namespace

' Gives a generic base for single-record add, create, show, update and delete actions on entity
' type T, all working through the IEntityRepository(Of T) that OnActionExecuting takes from
' PrimaryRepository before each action. Add and Create start from a record made by New(), which
' Create fills through the subclass's BindModel and saves. Show, Update and Delete start from
' Find(id). A ModelValidationException is passed to ProcessValidationErrors, and where a blank
' record is still needed New is called again with SecurityValidations.CancelValidation set to
' True. Successful writes set a notice and redirect to Show, so a browser refresh does not repost
' the form.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb
    Public MustInherit Class EntityController(Of T)
        Inherits SecureController

        Public PropertyList As New Generic.List(Of String)

        ''' <summary>
        ''' Filled in OnActionExecuting; every action reads the repository through this field, so it
        ''' holds nothing until an action is about to run.
        ''' </summary>
        Public RepositoryInterface As IEntityRepository(Of T)

        ''' <summary>
        ''' Public fields, so a subclass can replace any of the three notices; each is passed to
        ''' DisplayNotice only after its write succeeds.
        ''' </summary>
        Public CreateSuccessMessage As String = "The record was successfully created."

        Public DeleteSuccessMessage As String = "The record was successfully deleted."

        Public UpdateSuccessMessage As String = "The record was successfully updated."

        Protected CAREDataRepository As CAREData.CAREDataRepository

        Public MustOverride Function GetNewID() As Integer

        ''' <summary>
        ''' Runs before every action; the assignment means PrimaryRepository must also implement
        ''' IEntityRepository(Of T), or the conversion fails here.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            RepositoryInterface = PrimaryRepository
        End Sub


        ''' <summary>
        ''' Create and Update call this outside their Try blocks, so a subclass that uses them must
        ''' override it to copy form values onto the given record and return the record to save.
        ''' </summary>
        Public Overridable Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object
            Throw New NotImplementedException("This method requires a custom implementation.")
        End Function

        <HttpGet>
        Public Overridable Function Add() As ActionResult
            SetClientSideValidations()

            Dim freshEntity As T = Nothing
            Try
                freshEntity = RepositoryInterface.New()
            Catch ex As ModelValidationException
                ' After a validation error from New, the errors are recorded and New is tried once
                ' more with CancelValidation True; the flag is not set back here.
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                freshEntity = RepositoryInterface.New()
            End Try

            Return View(freshEntity)
        End Function

        <HttpPost>
        Public Overridable Function Create(ByVal form As FormCollection) As ActionResult
            SetClientSideValidations()

            Dim newEntity As T
            ' Typed Object, so the .ID read after Create is late-bound and T needs no ID member in
            ' its declaration.
            Dim newEntityRecord = New Object
            Dim createdEntityId As Integer = 0
            Try
                newEntity = RepositoryInterface.New()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                newEntity = RepositoryInterface.New()
                ' Set back before binding and saving, so the flag is False again when Create runs.
                PrimaryRepository.SecurityValidations.CancelValidation = False
            End Try
            newEntityRecord = newEntity
            newEntityRecord = BindModel(newEntityRecord, form)
            Try
                newEntityRecord = RepositoryInterface.Create(newEntityRecord)
                'Retrieve the Id of the new record.
                createdEntityId = newEntityRecord.ID

                DisplayNotice(CreateSuccessMessage)
                ' Redirects to Show with the stored record's ID, e.g. a save that returns ID 42
                ' goes to Show with id 42.
                Return RedirectToAction("Show", New With {.id = createdEntityId})
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                ' The record keeps the values BindModel copied, so Add is redrawn with the user's
                ' input beside what ProcessValidationErrors recorded.
                Return View("Add", newEntityRecord)
            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message()
                Return View("Add", newEntityRecord)
            End Try
        End Function

        <HttpPost>
        Public Overridable Function Delete(ByVal id As Integer) As ActionResult
            SetClientSideValidations()

            Dim entityRecord As T
            Try
                entityRecord = RepositoryInterface.Find(id)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                ' If Find fails validation, Show is drawn with a blank record made while
                ' CancelValidation is True.
                Return View("Show", RepositoryInterface.New())
            End Try

            Try
                RepositoryInterface.Delete(entityRecord)
                DisplayNotice(DeleteSuccessMessage)
                ' Redirects to Show with id 0 rather than the deleted id; what Find(0) gives is up
                ' to the repository.
                Return RedirectToAction("Show", New With {.id = 0})

            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                DisplayNotice(ex.Message)
                ' A refused delete redraws Show with the record still loaded and the exception
                ' message as the notice.
                Return View("Show", entityRecord)
            End Try
        End Function

        <HttpGet>
        Public Overridable Function Show(ByVal id As Integer) As ActionResult
            SetClientSideValidations()

            Dim entityRecord As T
            Try
                entityRecord = RepositoryInterface.Find(id)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                DisplayNotice(ex.Message)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                Return View("Show", RepositoryInterface.New())
            Catch ex As Exception
                ' Any other exception goes to ProcessSystemError with no notice, and a blank
                ' record is shown.
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                Return View("Show", RepositoryInterface.New())
            End Try

            Return View("Show", entityRecord)
        End Function

        <HttpPost>
        Public Overridable Function Update(ByVal id As Integer, ByVal form As FormCollection) As ActionResult
            SetClientSideValidations()

            Dim entityRecord As T
            Dim entityItem = New Object
            Try
                entityRecord = RepositoryInterface.Find(id)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                entityRecord = RepositoryInterface.New()
                PrimaryRepository.SecurityValidations.CancelValidation = False
                Return View("Show", entityRecord)
            Catch ex As Exception
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                entityRecord = RepositoryInterface.New()
                PrimaryRepository.SecurityValidations.CancelValidation = False
                Return View("Show", entityRecord)
            End Try

            entityItem = entityRecord
            ' Binding starts from the stored record rather than a blank one.
            entityItem = BindModel(entityRecord, form)

            Try
                ' The redirect id comes from the route values, not the id parameter; it is
                ' converted inside the Try, so a non-numeric value lands in the general Catch
                ' before any save.
                Dim newid As Integer = Url.RequestContext.RouteData.Values("id")
                entityItem = RepositoryInterface.Update(entityItem)

                DisplayNotice(UpdateSuccessMessage)
                Return RedirectToAction("Show", New With {.id = newid})

            Catch ex As ModelValidationException
                ' A validation failure fills ErrorSummary and also shows the message as a notice;
                ' Show is redrawn with the bound values, not the stored ones.
                ViewData("ErrorSummary") = ex.Message
                ProcessValidationErrors(ex, PrimaryRepository)
                DisplayNotice(ex.Message)
                Return View("Show", entityItem)
            Catch ex As Exception
                ProcessSystemError(ex)
                DisplayNotice(ex.Message)
                Return View("Show", entityItem)
            End Try
        End Function

    End Class
End Namespace

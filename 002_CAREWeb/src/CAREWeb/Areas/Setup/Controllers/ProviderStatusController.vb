' Handles the setup list for provider statuses and overrides delete so that validation failures
' become user notices. OnActionExecuting builds repositories for the current user, sets the
' primary repository and validator, and fills ViewData with labels, widths and messages before
' calling the base handler. BindModel allows only Name, Code, RedFlag and Inactive to be bound
' from the form. Delete finds the record by id and then deletes it, routing any
' ModelValidationException through ProcessValidationErrors. After a failed lookup it shows an
' empty record; after a failed delete it redirects or redisplays depending on InlineStyleListing.
Imports System.Data.Entity.Infrastructure
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers

    Public Class ProviderStatusController
        Inherits EntityListController(Of ProviderStatus)


#Region "Declarations & Initialization"

        ''' <summary>
        ''' Set in OnActionExecuting before each action.
        ''' </summary>
        Private ProviderStatusRepository As ProviderStatusRepository

#End Region

#Region "Action Results & Supporting Methods"

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            '' setup most addressing repositories
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ProviderStatusRepository = New CAREData.ProviderStatusRepository(CAREDataRepository.Entities, User.Identity.Name)

            '' setup primary repository for save processing of HTTP Post back data
            SetPrimaryRepository(ProviderStatusRepository)

            CustomPropertyObjectName = "SetupProviderStatusForm"
            AddValidator(ProviderStatusRepository.ProviderStatusValidator)

            '' setup common columns display
            ViewData("SetupItem") = "ProviderStatus"
            ViewData("SetupItemDisplay") = "Provider Status"
            ViewData("ActionButton_Width") = "7%"
            ViewData("Code_Width") = "7%"
            ViewData("Name_Width") = "66%"
            ViewData("RedFlag_Width") = "7%"
            ' Widths sum to 94% (7+7+66+7+7).
            ViewData("Inactive_Width") = "7%"


            '' setup system messages
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ViewData("UserAgent") = Request.Headers("User-Agent")

            ' Runs last so the base class sees the finished configuration.
            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(entityRecord As Object, ByVal form As FormCollection) As Object

            Dim ProviderStatus As ProviderStatus
            ProviderStatus = CType(entityRecord, ProviderStatus)

            PropertyList.Add("Name")
            PropertyList.Add("Code")
            PropertyList.Add("RedFlag")
            PropertyList.Add("Inactive")

            ' Only the four listed names are bound. On failure, the ModelState errors remain and
            ' entityRecord is handed back.
            If TryUpdateModel(ProviderStatus, PropertyList.ToArray, form.ToValueProvider()) Then
                Return ProviderStatus
            Else
                Return entityRecord
            End If

        End Function

#End Region

        Function Index() As ActionResult

            Return View()

        End Function

        ''' <summary>
        ''' Returns plain text on success; any ModelValidationException during lookup or delete is
        ''' converted into a view or a redirect rather than rethrown.
        ''' </summary>
        Public Overrides Function Delete(id As Integer, Optional parentId As Integer = Nothing) As ActionResult
            Dim entitytoDelete As ProviderStatus
            Dim exception As Exception
            Dim validationException As ModelValidationException

            SetClientSideValidations()
            ' A missing parentId becomes 0 here, because Nothing for an Integer is 0.
            ViewData("parentId") = parentId

            '-----
            '' find the object in the database
            '-----

            Try
                ' Other exception types from Find are not caught and leave the action.
                entitytoDelete = RepositoryInterface.Find(id)

            Catch ex As ModelValidationException
                validationException = ex

                exception = validationException
                ProcessValidationErrors(exception, PrimaryRepository)

                ' The notice text later comes from this variable after ProcessValidationErrors has
                ' seen it.
                validationException = exception

                '' suppress security validations, only the display of existing data is needed
                PrimaryRepository.SecurityValidations.CancelValidation = True


                ' Because the lookup failed, a fresh entity is shown in place of the record.
                Return View("Show", RepositoryInterface.New())

            End Try


            '-----
            '' delete the object
            '-----
            Try

                ' A rejected delete raises ModelValidationException and leaves the record in
                ' place.
                RepositoryInterface.Delete(entitytoDelete)

            Catch ex As ModelValidationException

                validationException = ex

                exception = validationException
                ProcessValidationErrors(exception, PrimaryRepository)

                validationException = exception
                ' Not inline: redirect to ListContent for the same parent with the message as a
                ' notice. Inline: the same notice, with the unchanged record shown again.
                If InlineStyleListing = False Then
                    '' if delete action was not done inline then re-list the items
                    DisplayNotice(validationException.Message)
                    Return RedirectToAction("ListContent", New With {.parentId = parentId})
                Else
                    '' if delete action was done inline then send back the current state of the data for display
                    DisplayNotice(validationException.Message)
                    Return View("Show", entitytoDelete)
                End If

            End Try

            ' Sends only the success text, with no view.
            Return Content(DeleteSuccessMessage)

        End Function

    End Class

End Namespace

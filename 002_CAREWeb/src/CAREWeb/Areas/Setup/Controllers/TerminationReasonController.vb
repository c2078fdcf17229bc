' Serves the setup list for termination reasons, each a code and a name. It overrides delete so
' that validation errors come back to the user. OnActionExecuting builds the repositories,
' registers the validator and fills ViewData before every action. BindModel and Delete then use
' that setup through the base controller's repository members.
Imports CAREData
Imports System.Web.Mvc
Imports System.Data.SqlClient
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers

Public Class TerminationReasonController
    Inherits EntityListController(Of TerminationReason)

    Private TerminationReasonRepository As TerminationReasonRepository

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        TerminationReasonRepository = New TerminationReasonRepository(CAREDataRepository.Entities, User.Identity.Name)
        SetPrimaryRepository(TerminationReasonRepository)
        ' Uses the generic SetupForm name rather than one specific to this list.
        CustomPropertyObjectName = "SetupForm"
        AddValidator(TerminationReasonRepository.TerminationReasonValidator)
        ViewData("SetupItem") = "TerminationReason"
        ViewData("SetupItemDisplay") = "Termination Reason"
        ViewData("ActionButton_Width") = "7%"
        ViewData("Code_Width") = "7%"
        ViewData("Name_Width") = "80%"
        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."
        ViewData("UserAgent") = Request.Headers("User-Agent")
        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object

        Dim ipm As TerminationReason = CType(entityRecord, TerminationReason)

        PropertyList.Add("Name")
        PropertyList.Add("Code")


        ' Only Name and Code are bound from the form.
        If TryUpdateModel(ipm, PropertyList.ToArray(), form.ToValueProvider()) Then
            Return ipm
        End If
        Return entityRecord

    End Function

    ' GET: /Setup/TerminationReason/

    Overloads Function Index() As ActionResult
        Return View()
    End Function

    ''' <summary>
    ''' Deletes in two steps, each catching only ModelValidationException. A record that fails the
    ''' lookup is never passed to Delete.
    ''' </summary>
    Public Overrides Function Delete(ByVal id As Integer, Optional ByVal parentId As Integer = Nothing) As ActionResult

        SetClientSideValidations()
        ViewData("parentId") = parentId

        Dim efm As TerminationReason
        Try
            efm = RepositoryInterface.Find(id)
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            ' Validation is cancelled on the repository's security validations before a blank new
            ' record is shown in place of the one that failed.
            Return View("Show", RepositoryInterface.[New]())
        End Try

        Try
            RepositoryInterface.Delete(efm)
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)
            ' Outside inline listing, a blocked delete redirects to ListContent with the same
            ' parentId, 0 when none was given. Inline listing re-shows the record with the notice
            ' instead.
            If InlineStyleListing = False Then
                DisplayNotice(ex.Message)
                Return RedirectToAction("ListContent", New With {
                    .parentId = parentId
                })
            Else
                DisplayNotice(ex.Message)
                Return View("Show", efm)
            End If

        End Try

        ' Plain content text is the whole response on success.
        Return Content(DeleteSuccessMessage)

    End Function

End Class

End Namespace

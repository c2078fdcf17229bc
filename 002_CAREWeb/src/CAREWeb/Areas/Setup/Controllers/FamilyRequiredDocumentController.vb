' Serves the setup list for family required documents, each with a code, English and Spanish
' names, a portal code and an inactive flag. OnActionExecuting prepares the repository, validator
' and ViewData before every action, and BindModel applies the allowed form fields. Delete
' overrides the base delete so that a ModelValidationException from the lookup or the removal is
' shown to the user rather than thrown.
Imports CAREData
Imports System.Web.Mvc
Imports System.Data.SqlClient
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers

Public Class FamilyRequiredDocumentController
    Inherits EntityListController(Of FamilyRequiredDocument)

    Private FamilyRequiredDocumentRepository As FamilyRequiredDocumentRepository

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        FamilyRequiredDocumentRepository = New FamilyRequiredDocumentRepository(CAREDataRepository.Entities, User.Identity.Name)
        SetPrimaryRepository(FamilyRequiredDocumentRepository)
        CustomPropertyObjectName = "SetupFamilyRequiredDocumentForm"
        AddValidator(FamilyRequiredDocumentRepository.FamilyRequiredDocumentValidator)
        ViewData("SetupItem") = "FamilyRequiredDocument"
        ViewData("SetupItemDisplay") = "Family Required Document"
        ViewData("ActionButton_Width") = "7%"
        ViewData("Code_Width") = "7%"
        ViewData("Name_Width") = "35%"
        ViewData("NameSpanish_Width") = "35%"
        ViewData("PortalCode_Width") = "8%"
        ' The six widths sum to 99 percent: 7, 7, 35, 35, 8 and 7.
        ViewData("Inactive_Width") = "7%"
        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."
        ViewData("UserAgent") = Request.Headers("User-Agent")
        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object

        Dim famdoc As FamilyRequiredDocument = CType(entityRecord, FamilyRequiredDocument)

        PropertyList.Add("Name")
        PropertyList.Add("NameSpanish")
        PropertyList.Add("Code")
        PropertyList.Add("PortalCode")
        ' Inactive is bound with the text fields, so the flag is set from the same form post.
        PropertyList.Add("Inactive")


        If TryUpdateModel(famdoc, PropertyList.ToArray(), form.ToValueProvider()) Then
            Return famdoc
        End If
        Return entityRecord

    End Function

    ' GET: /Setup/FamilyRequiredDocument/

    Overloads Function Index() As ActionResult
        Return View()
    End Function

    ''' <summary>
    ''' parentId defaults to Nothing, which for an Integer is 0. It is copied into ViewData so the
    ''' views can read it.
    ''' </summary>
    Public Overrides Function Delete(ByVal id As Integer, Optional ByVal parentId As Integer = Nothing) As ActionResult

        SetClientSideValidations()
        ViewData("parentId") = parentId

        Dim efm As FamilyRequiredDocument
        ' If the lookup raises a ModelValidationException, the errors are recorded and validation
        ' is cancelled on the repository's security validations. A blank new record is then shown,
        ' so no delete is attempted.
        Try
            efm = RepositoryInterface.Find(id)
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            Return View("Show", RepositoryInterface.[New]())
        End Try

        Try
            RepositoryInterface.Delete(efm)
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)
            ' A failed delete returns to the list content with the same parentId when listing is
            ' not inline. With inline listing, the record stays on its Show view with the notice.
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

        ' Success returns the message as plain content rather than a view.
        Return Content(DeleteSuccessMessage)

    End Function

End Class

End Namespace

' Serves the setup list for transaction types, each with a code, a name and a flag for showing it
' in cash receipt entry. OnActionExecuting builds the repositories for the signed-in user and
' registers the validator. It also sets ViewData labels and widths before every action. BindModel
' applies the allowed form fields, and Delete turns a ModelValidationException from lookup or
' removal into a notice.
Imports CAREData
Imports System.Web.Mvc
Imports System.Data.SqlClient
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers

Public Class TransactionTypeController
    Inherits EntityListController(Of TransactionType)

    Private TransactionTypeRepository As TransactionTypeRepository

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        TransactionTypeRepository = New TransactionTypeRepository(CAREDataRepository.Entities, User.Identity.Name)
        SetPrimaryRepository(TransactionTypeRepository)
        CustomPropertyObjectName = "SetupForm"
        AddValidator(TransactionTypeRepository.TransactionTypeValidator)
        ViewData("SetupItem") = "TransactionType"
        ViewData("SetupItemDisplay") = "Transaction Type"
        ViewData("ActionButton_Width") = "7%"
        ViewData("Code_Width") = "7%"
        ViewData("Name_Width") = "40%"
        ' The four widths total 64 percent: 7, 7, 40 and 10.
        ViewData("ShowInCashReceiptEntry_Width") = "10%"
        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."
        ViewData("UserAgent") = Request.Headers("User-Agent")
        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object

        Dim entity As TransactionType = CType(entityRecord, TransactionType)

        PropertyList.Add("Name")
        PropertyList.Add("Code")
        ' ShowInCashReceiptEntry is bound alongside Name and Code; no other posted field reaches
        ' the record.
        PropertyList.Add("ShowInCashReceiptEntry")


        If TryUpdateModel(entity, PropertyList.ToArray(), form.ToValueProvider()) Then
            Return entity
        End If
        Return entityRecord

    End Function

    ' GET: /Setup/TransactionType/

    Overloads Function Index() As ActionResult
        Return View()
    End Function

    ''' <summary>
    ''' parentId is 0 when omitted, and is stored in ViewData for the views before any lookup.
    ''' </summary>
    Public Overrides Function Delete(ByVal id As Integer, Optional ByVal parentId As Integer = Nothing) As ActionResult

        SetClientSideValidations()
        ViewData("parentId") = parentId

        Dim efm As TransactionType
        Try
            ' A ModelValidationException here ends the action with a blank new record on the Show
            ' view, after the errors are recorded and validation is cancelled.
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
            ' When the removal is rejected, the redirect keeps parentId, so the list reloads in
            ' the same parent context. Inline listing keeps the record on its Show view instead.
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

        ' Success returns the message as plain content, not a view or a redirect.
        Return Content(DeleteSuccessMessage)

    End Function

End Class

End Namespace

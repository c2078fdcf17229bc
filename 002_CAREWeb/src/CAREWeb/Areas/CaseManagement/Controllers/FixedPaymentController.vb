' Handles fixed payments recorded against a child, on top of the generic entity-list controller.
' OnActionExecuting scopes the payment repository to the parent id taken from the route or the
' query string, registers its validations and messages, and passes the rights for the
' ChildFixedPaymentForm object to the views. Create replaces the base flow: it builds a new
' entity, binds the whitelisted form fields, fills in a missing ID and ChildID, then saves and
' either redirects or renders Show, falling back to the Add view on any error.
Imports System.Web.Mvc
Imports CAREData
Imports CAREWeb.Utilities

Namespace CAREWeb.Areas.CaseManagement.Controllers
Public Class FixedPaymentController
    Inherits EntityListController(Of FixedPayment)

    Private ChildRepository As ChildRepository
    Private FixedPaymentRepository As FixedPaymentRepository
    Private UserRepository As UserRepository
    Private GroupRepository As GroupRepository
    Private SecurityRepository As SecurityRepository

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        ChildRepository = CAREDataRepository.ChildRepository
        Dim ParentID As Integer = filterContext.RouteData.Values("parentId")
        If (ParentID = 0) Then
            ParentID = filterContext.HttpContext.Request.QueryString("parentId")
        End If
        FixedPaymentRepository = CAREDataRepository.FixedPaymentRepository(ParentID)
        SetPrimaryRepository(FixedPaymentRepository)
        CustomPropertyObjectName = "ChildForm"
        AddValidator(FixedPaymentRepository.FixedPaymentValidations)

        CreateSuccessMessage = "The fixed payment was successfully created."
        DeleteSuccessMessage = "The fixed payment was successfully deleted."
        UpdateSuccessMessage = "The fixed payment was successfully updated."

        ' Rights are looked up on every request and placed in ViewData for the views to use.
        ViewData("ChildFixedPaymentFormRights") = CAREDataRepository.SecurityRepository.FindObjectRights("ChildFixedPaymentForm")
        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
        Dim newEntity As FixedPayment = CType(entityRecord, FixedPayment)
        ' The list includes the entry and update user and date fields, so any form values posted
        ' under those names are bound as well.
        PropertyList.Add("ChildID")
        PropertyList.Add("ProviderID")
        PropertyList.Add("ProgramID")
        PropertyList.Add("PaymentTypeID")
        PropertyList.Add("StartDate")
        PropertyList.Add("StopDate")
        PropertyList.Add("Recurrence")
        PropertyList.Add("Amount")
        PropertyList.Add("Description")
        PropertyList.Add("EntryUserID")
        PropertyList.Add("EntryDate")
        PropertyList.Add("UpdateUserID")
        PropertyList.Add("UpdateDate")

        If TryUpdateModel(newEntity, PropertyList.ToArray(), form.ToValueProvider) Then
            Return newEntity
        End If

        Return entityRecord
    End Function

    Public Overrides Function Create(form As FormCollection, Optional parentId As Integer = 0) As ActionResult
        ViewData("parentId") = parentId
        SetClientSideValidations()
        Dim entity As FixedPayment
        Dim entityRecord As Object = New Object

        Try
            entity = RepositoryInterface.[New]()
        Catch ex As ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            entity = RepositoryInterface.[New]()
            PrimaryRepository.SecurityValidations.CancelValidation = False
        End Try
        entityRecord = entity
        entityRecord = BindModel(entityRecord, form)
        ' entityRecord is typed Object, so these members are late-bound; when binding leaves ID at
        ' 0, the form's raw "ID" value is used instead.
        If (entityRecord.ID IsNot Nothing And entityRecord.ID = 0) Then
            entityRecord.ID = form("ID")
        End If
        ' A form without ChildID takes the parent id; for example, a post with parentId 42 and no
        ' ChildID saves the payment for child 42.
        If (entityRecord.ChildID = 0 Or entityRecord.ChildID Is Nothing) Then
            entityRecord.ChildID = parentId
        End If

        Try
            entityRecord = RepositoryInterface.Create(entityRecord)
            If InlineStyleListing = False Then
                ' The success notice is only set on the redirect path; the inline path renders
                ' Show straight away.
                DisplayNotice(CreateSuccessMessage)
                Return RedirectToAction("Show", New With {.ID = entityRecord.ID, .parentId = parentId})
            Else
                Return View("Show", entityRecord)
            End If
        Catch ex As ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)
            ' Re-renders Add with the bound record so the user's input is kept alongside the
            ' validation errors.
            Return View("Add", entityRecord)
        Catch ex As Exception
            ProcessSystemError(ex)
            Return View("Add", entityRecord)
        End Try
    End Function

End Class

End Namespace

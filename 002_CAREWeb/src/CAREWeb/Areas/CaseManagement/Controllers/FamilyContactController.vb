' Manages contact entries for one family through the generic entity list base class, scoping the
' repository to the family named in the route or the query string. The per-request setup serves
' BindModel and the Add and Edit overrides, which also supply a parent picker list. It also serves
' a JSON check for an existing cell phone contact.
Imports CAREData
Imports CAREWeb.CAREWeb.Utilities
Imports System.Web.Mvc
Imports System.Web.WebPages.Html
Namespace CAREWeb.Areas.CaseManagement.Controllers
Public Class FamilyContactController
    Inherits EntityListController(Of FamilyContact)

    Private FamilyContactRepository As CAREData.FamilyContactRepository


    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
        ' The family ID comes from the route value parentId, and when that value is absent it
        ' converts to 0 and the query string parentId is used instead. The repository below is
        ' built for that family only.
        Dim familyId As Integer = filterContext.RouteData.Values("parentId")

        If (familyId = 0) Then
            familyId = filterContext.HttpContext.Request.QueryString("parentId")
        End If

        FamilyContactRepository = CAREDataRepository.FamilyContactRepository(familyId)
        SetPrimaryRepository(FamilyContactRepository)
        CustomPropertyObjectName = "FamilyContactForm"
        AddValidator(FamilyContactRepository.ContactValidators)

        CreateSuccessMessage = "The family contact record was successfully created."
        DeleteSuccessMessage = "The family contact record was successfully deleted."
        UpdateSuccessMessage = "The family contact record was successfully updated."
        ' The repository, validators and messages are all set before the base handler runs, so
        ' they are in place when it executes.
        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
        Dim familyContact = DirectCast(entityRecord, FamilyContact)

        PropertyList.Add("FamilyID")
        PropertyList.Add("ParentTypeID")
        PropertyList.Add("ContactTypeID")
        PropertyList.Add("Detail")
        PropertyList.Add("Extension")
        PropertyList.Add("AddSMS")
        PropertyList.Add("PhoneCarrierID")
        ' Only the listed properties are bound from the form, including the SMS and carrier
        ' fields. Either return gives back the same object, possibly partly updated.
        If TryUpdateModel(familyContact, PropertyList.ToArray(), form.ToValueProvider()) Then
            Return familyContact
        End If

        Return entityRecord
    End Function

    Public Overrides Function Add(Optional parentId As Integer = 0) As ActionResult


        'This creates a list that allows the user to select the person assigned to the contact.
        ViewData("ParentList") = FamilyContactRepository.ParentsList(parentId)
        Return MyBase.Add(parentId)

    End Function

    Public Overrides Function Edit(id As Integer, Optional parentId As Integer = 0, Optional url As String = "") As ActionResult
        ' Edit fills the same ParentList as Add, using the parentId that was passed in.
        ViewData("ParentList") = FamilyContactRepository.ParentsList(parentId)

        Return MyBase.Edit(id, parentId, url)
    End Function

    Public Function CellPhoneContacts(FamilyID As Integer) As System.Web.Mvc.JsonResult

        Dim ec = FamilyContactRepository.ExistingCellPhoneContact(FamilyID)

        ' result is true when the family already has a cell phone contact. AllowGet is needed
        ' because MVC rejects JSON responses to GET requests by default.
        Return Json(New With {.result = Not ec Is Nothing}, JsonRequestBehavior.AllowGet)

    End Function


End Class
End Namespace

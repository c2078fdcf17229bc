' Handles the list and edit screens for a provider's contact entries. OnActionExecuting reads the
' parent id from the route or the query string and builds the contact repository for it. It then
' registers that repository, its validators and the success messages with the base listing
' controller. Add and Edit put the parent list into ViewData before handing off to the base
' actions, and CellPhoneContacts answers a JSON check for an existing cell-phone contact.
Imports System.Web.Mvc
Imports System.Web.UI.WebControls
Imports CAREData


Namespace CAREWeb.Areas.CaseManagement.Controllers
    Public Class ProviderContactController
        Inherits EntityListController(Of ProviderContact) 'Listing Controller

        Dim ProviderContactRepository As ProviderContactRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

            CAREDataRepository = New CAREDataRepository(Me._CAREContext, User.Identity.Name)

            ' A missing route value converts to 0, so the query string is tried next. If both are
            ' absent, the repository is built with 0.
            Dim parentId As Integer = filterContext.RouteData.Values.Item("parentId")

            If parentId = 0 Then parentId = filterContext.HttpContext.Request.QueryString("parentId")

            ProviderContactRepository = CAREDataRepository.providerContactRepository(parentId)

            SetPrimaryRepository(ProviderContactRepository)
            CustomPropertyObjectName = "ProviderContactForm"
            AddValidator(ProviderContactRepository.ContactValidators)

            CreateSuccessMessage = "The Provider contact record was successfully created."
            DeleteSuccessMessage = "The Provider contact record was successfully deleted."
            UpdateSuccessMessage = "The Provider contact record was successfully updated."
            MyBase.OnActionExecuting(filterContext)

        End Sub


        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim editRecord As ProviderContact = CType(entityRecord, ProviderContact)

            ' These are the only fields TryUpdateModel may copy from the form; any other posted
            ' field is ignored.
            PropertyList.Add("ProviderID")
            PropertyList.Add("ParentTypeID")
            PropertyList.Add("ContactTypeID")
            PropertyList.Add("Detail")
            PropertyList.Add("Extension")
            PropertyList.Add("AddSMS")
            PropertyList.Add("PhoneCarrierID")

            If TryUpdateModel(Of ProviderContact)(editRecord, PropertyList.ToArray, form.ToValueProvider) Then
                Return editRecord
            Else
                Return entityRecord
            End If

        End Function

        Public Overrides Function Add(Optional parentId As Integer = 0) As ActionResult
            ' Add and Edit both fill ParentList for the same parentId before the base call, so the
            ' list is ready when the form renders.
            ViewData("ParentList") = ProviderContactRepository.ParentsList(parentId)
            Return MyBase.Add(parentId)
        End Function


        Public Overrides Function Edit(id As Integer, Optional parentId As Integer = 0, Optional ByVal url As String = "") As ActionResult
            ViewData("ParentList") = ProviderContactRepository.ParentsList(parentId)
            Return MyBase.Edit(id, parentId, url)
        End Function

        Function CellPhoneContacts(ProviderID As Integer) As JsonResult
            Dim exists As ProviderContact = ProviderContactRepository.ExistingCellPhoneContact(ProviderID)

            ' Returns {result: true} when the repository finds a cell-phone contact for the
            ' provider, and false otherwise. AllowGet lets the call be made with GET.
            Return Json(New With {.result = exists IsNot Nothing}, JsonRequestBehavior.AllowGet)
        End Function

    End Class
End Namespace

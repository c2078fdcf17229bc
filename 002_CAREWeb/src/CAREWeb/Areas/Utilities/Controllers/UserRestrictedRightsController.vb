' Manages per-user restricted rights over single families and providers, shown to the user as one
' combined list. Each row is a UserRestrictedRightsItem whose ObjectTypeID picks the store: 0
' means a FamilySecurity record and any other value a ProviderSecurity record, with ID holding the
' family or provider ID. OnActionExecuting builds the data repository and the two security
' repositories for each request. The list, add, edit and delete actions convert between the item
' and the matching security record, looking records up by object ID and user ID. Create and Update
' bind posted fields through BindModel and stop on ModelState errors before anything is written.
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.UtilitiesArea.Controllers
Public Class UserRestrictedRightsController
    Inherits CAREWeb.EntityListController(Of UserRestrictedRightsItem)

    Private FamilySecurityRepository As FamilySecurityRepository
    Private ProviderSecurityRepository As ProviderSecurityRepository

    Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)

        ' All three repositories get the same context and user name and are built fresh before
        ' each action.
        MyBase.CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
        FamilySecurityRepository = New FamilySecurityRepository(_CAREContext, User.Identity.Name)
        ProviderSecurityRepository = New ProviderSecurityRepository(_CAREContext, User.Identity.Name)
    End Sub

    ''' <summary>
    ''' BindModel names the only fields TryUpdateModel may fill, then returns the item. Because
    ''' userRestrictedRightsItem is entityRecord cast to the item type, both branches return the
    ''' same object, which may be partly updated when binding fails. Binding failures land in
    ''' ModelState, which Create and Update check.
    ''' </summary>
    Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object

        Dim userRestrictedRightsItem As UserRestrictedRightsItem = entityRecord

        ' PropertyList comes from the base class and is appended to on each call; nothing here
        ' clears it first.
        PropertyList.Add("ID")
        PropertyList.Add("Name")
        PropertyList.Add("ObjectTypeID")
        PropertyList.Add("Notes")
        PropertyList.Add("UserID")
        PropertyList.Add("CanView")
        PropertyList.Add("CanAdd")
        PropertyList.Add("CanEdit")
        PropertyList.Add("CanDelete")

        If TryUpdateModel(userRestrictedRightsItem, PropertyList.ToArray, form.ToValueProvider) Then

            Return userRestrictedRightsItem
        Else

            Return entityRecord
        End If
    End Function

    <HttpGet()>
    Public Function RightsAdd(ByVal UserID As Integer) As ActionResult

        ' The new item carries only the owning user ID; every other field is left as the item type
        ' sets it.
        Dim userRestrictedRightsItem As New UserRestrictedRightsItem With {.UserID = UserID}

        ViewData("UserID") = UserID

        Return View("Add", userRestrictedRightsItem)
    End Function

    <HttpGet()>
    Public Function RightsEdit(ByVal UserID As Integer, ByVal ObjectTypeID As Integer, ByVal ID As Integer) As ActionResult

        Dim userRestrictedRightsItem As UserRestrictedRightsItem

        ' ObjectTypeID 0 reads the family record and any other value reads the provider record;
        ' FindByUser takes the object ID first and the user ID second.
        If ObjectTypeID = 0 Then
            Dim familySecurity = FamilySecurityRepository.FindByUser(ID, UserID)

            userRestrictedRightsItem = New UserRestrictedRightsItem With {.UserID = UserID, .ObjectTypeID = ObjectTypeID, .ID = ID,
                                                                          .Notes = familySecurity.Notes,
                                                                          .Name = familySecurity.Family.PrimaryFirstName + " " + familySecurity.Family.PrimaryLastName,
                                                                          .CanAdd = familySecurity.CanAdd, .CanView = familySecurity.CanView, .CanEdit = familySecurity.CanEdit,
                                                                          .CanDelete = familySecurity.CanDelete}
        Else
            Dim providerSecurity = ProviderSecurityRepository.FindByUser(ID, UserID)

            userRestrictedRightsItem = New UserRestrictedRightsItem With {.UserID = UserID, .ObjectTypeID = ObjectTypeID, .ID = ID,
                                                                           .Notes = providerSecurity.Notes,
                                                                           .Name = providerSecurity.Provider.Name,
                                                                           .CanAdd = providerSecurity.CanAdd, .CanView = providerSecurity.CanView, .CanEdit = providerSecurity.CanEdit,
                                                                           .CanDelete = providerSecurity.CanDelete}
        End If

        ViewData("UserID") = UserID
        Return View("Edit", userRestrictedRightsItem)
    End Function

    ''' <summary>
    ''' Returns the List view with only the user ID in ViewData; it loads no records itself.
    ''' </summary>
    Function RightsList(ByVal UserID As Integer) As ActionResult

        ViewData("UserID") = UserID
        Return View("List")
    End Function

    ''' <summary>
    ''' Builds one list from both stores. Family rows get ObjectTypeID 0 and their ID from FamilyID,
    ''' while provider rows get ObjectTypeID 1 and their ID from ProviderID.
    ''' </summary>
    Function RightsListContent(ByVal UserID As Integer) As ActionResult

        Dim userRestrictedRightsList As New List(Of UserRestrictedRightsItem)
        ViewData("UserID") = UserID

        Try
            Dim familySecurityList = FamilySecurityRepository.List(UserID)
            Dim providerSecurityList = ProviderSecurityRepository.List(UserID)

            For Each familySecurity In familySecurityList
                Dim userRestrictedRightsItem As New UserRestrictedRightsItem With {.UserID = UserID, .ObjectTypeID = 0, .ID = familySecurity.FamilyID,
                                                                              .Notes = familySecurity.Notes,
                                                                              .Name = familySecurity.Family.PrimaryFirstName + " " + familySecurity.Family.PrimaryLastName,
                                                                              .CanAdd = familySecurity.CanAdd, .CanView = familySecurity.CanView, .CanEdit = familySecurity.CanEdit,
                                                                              .CanDelete = familySecurity.CanDelete}
                userRestrictedRightsList.Add(userRestrictedRightsItem)
            Next

            For Each providerSecurity In providerSecurityList
                Dim userRestrictedRightsItem As New UserRestrictedRightsItem With {.UserID = UserID,
                                                                              .ObjectTypeID = 1, .ID = providerSecurity.ProviderID,
                                                                             .Notes = providerSecurity.Notes,
                                                                             .Name = providerSecurity.Provider.Name,
                                                                             .CanAdd = providerSecurity.CanAdd, .CanView = providerSecurity.CanView, .CanEdit = providerSecurity.CanEdit,
                                                                             .CanDelete = providerSecurity.CanDelete}
                userRestrictedRightsList.Add(userRestrictedRightsItem)

            Next
        Catch ex As ModelValidation.ModelValidationException
            ' On a ModelValidationException its message is shown and the view gets an empty list,
            ' dropping any rows already built; other exceptions are not caught here.
            DisplayNotice(ex.Message)
            userRestrictedRightsList = New List(Of UserRestrictedRightsItem)
        End Try

        ' Rows are sorted by name with leading and trailing spaces ignored, so family and provider
        ' rows interleave. For example, a name stored as " Zeta" sorts as "Zeta", after "Alpha",
        ' rather than first because of its leading space.
        Return View("ListContent", userRestrictedRightsList.OrderBy(Function(e) Trim(e.Name)).ToList)
    End Function

    <HttpPost()>
    Public Overrides Function Create(ByVal form As System.Web.Mvc.FormCollection, Optional ByVal parentId As Integer = 0) As ActionResult

        Dim userRestrictedRightsItem As New UserRestrictedRightsItem
        ViewData("UserID") = parentId

        Try
            userRestrictedRightsItem = BindModel(userRestrictedRightsItem, form)
            If Not ModelState.IsValid Then
                ViewData("ErrorSummary") = String.Join(" ", ModelState.Values.SelectMany(Function(v) v.Errors).Select(Function(e) e.ErrorMessage))
                Return View("Add", userRestrictedRightsItem)
            End If
            ' The target object ID comes from the ObjectID form field, not from the bound ID, and
            ' a blank value becomes 0. Here it is set after the validity check, so an Add view
            ' shown for a ModelState error still has the bound ID.
            userRestrictedRightsItem.ID = Global.CAREWeb.Utilities.DefaultIfEmpty(form("ObjectID"), 0)

            If userRestrictedRightsItem.ObjectTypeID = 0 Then 'Family
                Dim familySecurity As New FamilySecurity With {.UserID = userRestrictedRightsItem.UserID, .FamilyID = userRestrictedRightsItem.ID, .Notes = userRestrictedRightsItem.Notes,
                                                                .CanAdd = userRestrictedRightsItem.CanAdd, .CanView = userRestrictedRightsItem.CanView,
                                                                .CanEdit = userRestrictedRightsItem.CanEdit, .CanDelete = userRestrictedRightsItem.CanDelete}

                ' The record returned by Create stays in this local only; the Show view is built
                ' from the item.
                familySecurity = FamilySecurityRepository.Create(familySecurity)
            Else
                Dim providerSecurity As New ProviderSecurity With {.UserID = userRestrictedRightsItem.UserID, .ProviderID = userRestrictedRightsItem.ID,
                                                                   .Notes = userRestrictedRightsItem.Notes,
                                                                   .CanAdd = userRestrictedRightsItem.CanAdd, .CanView = userRestrictedRightsItem.CanView,
                                                                   .CanEdit = userRestrictedRightsItem.CanEdit, .CanDelete = userRestrictedRightsItem.CanDelete}

                providerSecurity = ProviderSecurityRepository.Create(providerSecurity)
            End If

            Return View("Show", userRestrictedRightsItem)

        Catch ex As ModelValidation.ModelValidationException
            ' A ModelValidationException returns the Add form without calling ProcessSystemError;
            ' any other exception is passed to ProcessSystemError first.
            Return View("Add", userRestrictedRightsItem)

        Catch ex As Exception
            ProcessSystemError(ex)

            Return View("Add", userRestrictedRightsItem)
        End Try
    End Function

    ''' <summary>
    ''' id is the object's current ID and parentId is the user ID; together they find the record to
    ''' change.
    ''' </summary>
    <HttpPost()>
    Public Overrides Function Update(ByVal id As Integer, ByVal form As System.Web.Mvc.FormCollection, Optional ByVal parentId As Integer = 0) As ActionResult

        Dim userRestrictedRightsItem As New UserRestrictedRightsItem
        ViewData("UserID") = parentId

        Try
            userRestrictedRightsItem = BindModel(userRestrictedRightsItem, form)
            ' Unlike Create, ObjectID is read before the validity check, so an Edit view shown on
            ' error has the posted object ID.
            userRestrictedRightsItem.ID = Global.CAREWeb.Utilities.DefaultIfEmpty(form("ObjectID"), 0)
            If Not ModelState.IsValid Then
                ViewData("ErrorSummary") = String.Join(" ", ModelState.Values.SelectMany(Function(v) v.Errors).Select(Function(e) e.ErrorMessage))
                Return View("Edit", userRestrictedRightsItem)
            End If

            ' The branch follows the posted ObjectTypeID, so the store that is read depends on the
            ' form and not on the existing record.
            If userRestrictedRightsItem.ObjectTypeID = 0 Then 'Family
                Dim familySecurity As FamilySecurity = FamilySecurityRepository.FindByUser(id, parentId)

                ' The ObjectID form value replaces the stored object ID, so the record can move to
                ' another object. For example, id 5 with ObjectID 7 loads the record for family 5
                ' and saves it with FamilyID 7.
                familySecurity.FamilyID = userRestrictedRightsItem.ID
                familySecurity.Notes = userRestrictedRightsItem.Notes
                familySecurity.CanView = userRestrictedRightsItem.CanView
                familySecurity.CanAdd = userRestrictedRightsItem.CanAdd
                familySecurity.CanEdit = userRestrictedRightsItem.CanEdit
                familySecurity.CanDelete = userRestrictedRightsItem.CanDelete

                FamilySecurityRepository.Update(familySecurity)
            Else
                Dim providerSecurity As ProviderSecurity = ProviderSecurityRepository.FindByUser(id, parentId)

                providerSecurity.ProviderID = userRestrictedRightsItem.ID
                providerSecurity.Notes = userRestrictedRightsItem.Notes
                providerSecurity.CanView = userRestrictedRightsItem.CanView
                providerSecurity.CanAdd = userRestrictedRightsItem.CanAdd
                providerSecurity.CanEdit = userRestrictedRightsItem.CanEdit
                providerSecurity.CanDelete = userRestrictedRightsItem.CanDelete

                ProviderSecurityRepository.Update(providerSecurity)
            End If

            Return View("Show", userRestrictedRightsItem)

        Catch ex As ModelValidation.ModelValidationException

            Return View("Edit", userRestrictedRightsItem)

        Catch ex As Exception
            ' Errors split as in Create: only exceptions other than ModelValidationException reach
            ' ProcessSystemError.
            ProcessSystemError(ex)

            Return View("Edit", userRestrictedRightsItem)
        End Try
    End Function

    ''' <summary>
    ''' Looks the record up by object ID and user ID in the store chosen by ObjectTypeID, deletes
    ''' it, and answers with DeleteSuccessMessage as plain content rather than a view.
    ''' </summary>
    <HttpPost()>
    Function RightsDelete(ByVal UserID As Integer, ByVal ObjectTypeID As Integer, ByVal ID As Integer) As ActionResult

        If ObjectTypeID = 0 Then 'Family
            Dim familySecurity As FamilySecurity = FamilySecurityRepository.FindByUser(ID, UserID)

            FamilySecurityRepository.Delete(familySecurity)
        Else
            Dim providerSecurity As ProviderSecurity = ProviderSecurityRepository.FindByUser(ID, UserID)

            ProviderSecurityRepository.Delete(providerSecurity)
        End If

        ViewData("UserID") = UserID
        Return Content(DeleteSuccessMessage)
    End Function
End Class
End Namespace

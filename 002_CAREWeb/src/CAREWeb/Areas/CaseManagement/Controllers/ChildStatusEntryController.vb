' Sets up the generic list controller for a child's status entries. It scopes the repository to
' the parentId from the route or query string, then registers the ChildStatusForm custom
' properties, the validator and the messages before base processing. After every action it
' computes a red-flag status for that child and stores it in ViewData. BindModel copies five form
' fields, and for a record without a positive ID it assigns one from GetNextID("ChildStatusID").
Imports CAREData
Imports CAREWeb.Utilities

Namespace CAREWeb.Areas.CaseManagement.Controllers
	Public Class ChildStatusEntryController
        Inherits EntityListController(Of ChildStatusEntry)

        'declare repositories
        Private ChildRepository As ChildRepository
        Private ChildStatusEntryRepository As ChildStatusEntryRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

            'instatiate new instances of the repositories
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ' ChildRepository is kept in a field because OnActionExecuted uses it after the action
            ' has run.
            ChildRepository = CAREDataRepository.ChildRepository
            Dim ChildID As Integer = filterContext.RouteData.Values("parentId")
            If ChildID = 0 Then ChildID = filterContext.HttpContext.Request.QueryString("parentId")
            ChildStatusEntryRepository = CAREDataRepository.ChildStatusEntryRepository(ChildID)

            'prepare repositories for list
            SetPrimaryRepository(ChildStatusEntryRepository)
            CustomPropertyObjectName = "ChildStatusForm"
            AddValidator(ChildStatusEntryRepository.ChildStatusEntryValidator)
            CreateSuccessMessage = "The status entry was successfully created."
            DeleteSuccessMessage = "The status entry was successfully deleted."
            UpdateSuccessMessage = "The status entry was successfully updated."
            ' Base processing runs last, so its primary repository and validator are already set.
            MyBase.OnActionExecuting(filterContext)

        End Sub

        '  after load, set RedFlagStatus view data
        Protected Overrides Sub OnActionExecuted(filterContext As System.Web.Mvc.ActionExecutedContext)

            'calculate red flag status
            Dim ChildID As Integer = filterContext.RouteData.Values("parentId")
            ' The child ID is looked up again in the same way, because the one read before the
            ' action is a local variable.
            If ChildID = 0 Then ChildID = filterContext.HttpContext.Request.QueryString("parentId")
            ' When there is no positive ID, RedFlagStatus is set to False rather than left
            ' missing, so the view always finds a value.
            If ChildID > 0 Then
                ViewData("RedFlagStatus") = ChildRepository.RedFlagStatus(ChildID)
            Else
                ViewData("RedFlagStatus") = False
            End If

            'do normal processing
            MyBase.OnActionExecuted(filterContext)

        End Sub


        '  bind FormCollection to Child Status Entry
        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object

            'map form values to ChildStatusEntry
            Dim StatusEntry As ChildStatusEntry = entityRecord
            PropertyList.Add("ChildID")
            PropertyList.Add("StatusID")
            PropertyList.Add("StatusStartDate")
            PropertyList.Add("StatusStopDate")
            PropertyList.Add("StatusMemo")
            Dim success As Boolean = TryUpdateModel(StatusEntry, PropertyList.ToArray, form.ToValueProvider)

            'return updated model or original model if binding fails
            If success Then
                ' Only new records, meaning those with an ID of zero or less, get an ID from
                ' GetNextID; an existing ID such as 42 is left unchanged, and ID is never taken
                ' from the form.
                If StatusEntry.ID <= 0 Then StatusEntry.ID = GetNextID("ChildStatusID")
                Return StatusEntry
            Else
                Return entityRecord
            End If

        End Function

    End Class
End Namespace

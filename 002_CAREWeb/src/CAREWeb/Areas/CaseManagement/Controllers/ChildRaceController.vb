' Sets up a generic list controller for a child's race records. Before each action it builds a
' data repository for the signed-in user, scopes a race repository to the child ID found in the
' request, and registers that repository, its validator and the status messages on the base class.
' BindModel is then used to copy only the child and race IDs from a posted form onto the entity.
Imports CAREData

Namespace CAREWeb.Areas.CaseManagement.Controllers
    Public Class ChildRaceController
        Inherits EntityListController(Of ChildRace)

        'declare repositories
        Private ChildRaceRepository As ChildRaceRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

            'instatiate new instances of the repositories
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ' The child ID comes from the route value parentId; a missing value converts to 0, so
            ' the query string parentId is tried next, which lets both URL styles reach the same
            ' child.
            Dim ChildID As Integer = filterContext.RouteData.Values("parentId")
            If ChildID = 0 Then ChildID = filterContext.HttpContext.Request.QueryString("parentId")
            ChildRaceRepository = CAREDataRepository.ChildRaceRepository(ChildID)

            'prepare repositories for child list
            SetPrimaryRepository(ChildRaceRepository)
            CustomPropertyObjectName = "ChildForm"
            AddValidator(ChildRaceRepository.ChildRaceValidations)
            CreateSuccessMessage = "The race was successfully created."
            DeleteSuccessMessage = "The race was successfully deleted."
            UpdateSuccessMessage = "THe race was successfully updated."
            ' Base processing runs last, so the repository, validator and messages are already in
            ' place when it executes.
            MyBase.OnActionExecuting(filterContext)

        End Sub

        '  bind FormCollection to ChildRace
        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object

            'map form values to ChildRace
            Dim ChildRace As ChildRace = entityRecord
            ' Only the names in PropertyList are copied from the form, which limits the fields a
            ' post can change.
            PropertyList.Add("ChildID")
            PropertyList.Add("RaceID")
            Dim success As Boolean = TryUpdateModel(ChildRace, PropertyList.ToArray, form.ToValueProvider)

            'return updated model or original model if binding fails
            If success Then
                Return ChildRace
            Else
                ' On failure the record is returned as it was received, and TryUpdateModel leaves
                ' the binding errors in ModelState.
                Return entityRecord
            End If

        End Function
    End Class
End Namespace

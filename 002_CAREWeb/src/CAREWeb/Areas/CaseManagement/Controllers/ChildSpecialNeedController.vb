' Handles adding, listing, editing, updating and deleting a child's special needs.
' OnActionExecuting runs before every action and builds the repositories, scoping the special-need
' repository to a child ID read from the route or query string. The form actions first load the
' ChildForm custom properties and merge the special-need and custom-property client-side
' validations into ViewData for the view. Posted forms are bound to a fixed property list with
' TryUpdateModel and then saved through the repository. ModelValidationException goes to
' ProcessValidationErrors, and other exceptions go to ProcessSystemError or to the ErrorSummary
' view data.
Imports System.Web.Mvc
Imports CAREWeb.CAREWeb.Areas.CaseManagement.ViewModels
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.CaseManagement.Controllers
	Public Class ChildSpecialNeedController
        Inherits SecureController

        'declare repositories
        Private CAREDataRepository As CAREDataRepository
        Private ChildRepository As ChildRepository
        Private ChildSpecialNeedRepository As ChildSpecialNeedRepository
		
		Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            ' Base handling runs first here, before any repository exists.
            MyBase.OnActionExecuting(filterContext)

            'instatiate new instances of the repositories
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ChildRepository = CAREDataRepository.ChildRepository()
            ' Four sources are tried in turn until one gives a nonzero ID: route parentId, query
            ' parentId, route childID, query childID. For example, a request carrying only
            ' ?childID=7 gets 0 from the first three and 7 from the last.
            Dim ChildID As Integer = filterContext.RouteData.Values("parentId")
            If ChildID = 0 Then ChildID = filterContext.HttpContext.Request.QueryString("parentId")
            If ChildID = 0 Then ChildID = filterContext.RouteData.Values("childID")
            If ChildID = 0 Then ChildID = filterContext.HttpContext.Request.QueryString("childID")
            ' If all four sources give 0, the repository is scoped to child 0.
            ChildSpecialNeedRepository = CAREDataRepository.ChildSpecialNeedRepository(ChildID)

            'prepare repositories for child list
            SetPrimaryRepository(ChildSpecialNeedRepository)

        End Sub
		
        'add new special need
        <HttpGet()>
        Function Add(ByVal childID As Integer) As ActionResult

            'build validations
            ChildSpecialNeedRepository.CustomPropertiesValidations.GetCustomProperties("ChildForm", False)
            ' The custom-properties call above comes before these reads of
            ' CustomPropertiesValidations, and its return value is not used.
            Dim validations As New List(Of ModelValidation.ValidationBase)
            validations.AddRange(ChildSpecialNeedRepository.ChildSpecialNeedValidations.ClientSideValidations)
            validations.AddRange(ChildSpecialNeedRepository.CustomPropertiesValidations.ClientSideValidations)
            ' The view receives one combined list, with the special-need rules first and the
            ' custom-property rules after them.
            ViewData("ClientSideValidations") = validations
            ViewData("HiddenFields") = ChildSpecialNeedRepository.CustomPropertiesValidations.HiddenFields

            'get special need record
            Dim ChildSpecialNeed As ChildSpecialNeed
            ' When New raises ModelValidationException, the errors are recorded and an empty
            ' ChildSpecialNeed is used so the form still renders; any other failure sends the user
            ' back to the child's list.
            Try
                ChildSpecialNeed = ChildSpecialNeedRepository.[New]()
            Catch cvx As ModelValidationException
                ProcessValidationErrors(cvx, ChildSpecialNeedRepository)
                ChildSpecialNeed = New ChildSpecialNeed
            Catch ex As Exception
                ProcessSystemError(ex)
                Return RedirectToAction("List", New With {.childID = childID})
            End Try

            Return View(ChildSpecialNeed)

        End Function
		
		'create new ChildSpecialNeed
        <HttpPost()>
        Function Create(ByVal childID As Integer, form As System.Web.Mvc.FormCollection) As ActionResult

            'build validations
            ChildSpecialNeedRepository.CustomPropertiesValidations.GetCustomProperties("ChildForm", False)
            Dim validations As New List(Of ModelValidation.ValidationBase)
            validations.AddRange(ChildSpecialNeedRepository.ChildSpecialNeedValidations.ClientSideValidations)
            validations.AddRange(ChildSpecialNeedRepository.CustomPropertiesValidations.ClientSideValidations)
            ViewData("ClientSideValidations") = validations
            ViewData("HiddenFields") = ChildSpecialNeedRepository.CustomPropertiesValidations.HiddenFields
            ' ChildID is placed in ViewData so a re-rendered Add view still knows the child.
            ViewData("ChildID") = childID

            'instantiate record
            Dim ChildSpecialNeed As ChildSpecialNeed
            ' Unlike Add, a system error here does not redirect: an empty record is used and form
            ' binding still goes ahead.
            Try
                ChildSpecialNeed = ChildSpecialNeedRepository.[New]()
            Catch mvx As ModelValidationException
                ProcessValidationErrors(mvx, ChildSpecialNeedRepository)
                ChildSpecialNeed = New ChildSpecialNeed
            Catch ex As Exception
                ProcessSystemError(ex)
                ChildSpecialNeed = New ChildSpecialNeed
            End Try

            'try to update initialized special need instance using form values
            Dim success As Boolean = TryUpdateModel(ChildSpecialNeed, New String() {"SpecialNeedID", "StartDate", "StopDate"}, form.ToValueProvider)
            ' ChildID is set from the action argument after binding and is not in the bound list,
            ' so a posted ChildID cannot override it.
            ChildSpecialNeed.ChildID = childID

            If success Then
                Try

                    'save record
                    ChildSpecialNeed = ChildSpecialNeedRepository.Create(ChildSpecialNeed)
                    ViewData("ErrorSummary") = "The special need was successfully added."
                    ' On success the view shows the record returned by Create, not the bound copy,
                    ' with the message in ErrorSummary.
                    Return View("Show", ChildSpecialNeed)
                Catch mvx As ModelValidationException
                    ProcessValidationErrors(mvx, ChildSpecialNeedRepository)
                    ' Validation failures are recorded and also shown as a notice, and Add is
                    ' redisplayed with the bound values.
                    DisplayNotice(mvx.Message)
                    Return View("Add", ChildSpecialNeed)
                Catch ex As Exception
                    ' For other errors only the exception message reaches the view, through
                    ' ErrorSummary.
                    ViewData("ErrorSummary") = ex.Message
                    Return View("Add", ChildSpecialNeed)
                End Try
            Else
                ModelState.AddModelError("message", "There was an error adding the special need.  Please review the errors below.")
                ' A failed bind shows Add with a new empty record rather than the partly bound
                ' one, and the errors stay in ModelState.
                Return View("Add", New ChildSpecialNeed)
            End If

        End Function
		
		'delete a ChildSpecialNeed
		<HttpPost()>
		Function Delete(ByVal childID As Integer, ByVal childSpecialNeedID As Integer) As ActionResult

            'retrieve record
            Dim IVDrugUse As ChildSpecialNeed
            ' Only ModelValidationException is caught around Find and Delete; both failures return
            ' the Show view.
            Try
                IVDrugUse = ChildSpecialNeedRepository.Find(childSpecialNeedID)
            Catch mvx As ModelValidationException
                ProcessValidationErrors(mvx, ChildSpecialNeedRepository)
                Return View("Show", New ChildSpecialNeed)
            End Try

            'delete record
            Try
                ChildSpecialNeedRepository.Delete(IVDrugUse)
            Catch mvx As ModelValidationException
                ProcessValidationErrors(mvx, ChildSpecialNeedRepository)
                Return View("Show", IVDrugUse)
            End Try

            ' Success returns plain text content instead of a view.
            Return Content("The special need was successfully deleted.")

		End Function
		
        'edit special need record
        <HttpGet()>
        Function Edit(ByVal childID As Integer, ByVal childSpecialNeedID As Integer) As ActionResult

            'build validations
            ChildSpecialNeedRepository.CustomPropertiesValidations.GetCustomProperties("ChildForm", False)
            Dim validations As New List(Of ModelValidation.ValidationBase)
            validations.AddRange(ChildSpecialNeedRepository.ChildSpecialNeedValidations.ClientSideValidations)
            validations.AddRange(ChildSpecialNeedRepository.CustomPropertiesValidations.ClientSideValidations)
            ViewData("ClientSideValidations") = validations

            ' The record is read through ChildRepository rather than the scoped special-need
            ' repository, and the view's ChildID comes from the action argument.
            Dim model As ChildSpecialNeed = ChildRepository.ChildSpecialNeed(childSpecialNeedID)
            ViewData("ChildID") = childID
            ViewData("SpecialNeeds") = CAREDataRepository.SpecialNeeds.OrderBy(Function(n) n.Name)
            ' Taken holds the SpecialNeedIDs already recorded for this child, so needs 3 and 5
            ' give {3, 5}; it sits beside the list of needs sorted by name.
            ViewData("Taken") = ChildRepository.ChildSpecialNeeds(childID).Select(Function(c) c.SpecialNeedID).ToArray
            Return View(model)
        End Function
		
        'list special needs
        <HttpGet()>
        Function List(ByVal childID As Integer) As ActionResult
            ' The view gets ChildID through ViewData and is rendered without a model.
            ViewData("ChildID") = childID
            Try
                ChildSpecialNeedRepository.List(childID)
            Catch mvx As ModelValidationException
                ProcessValidationErrors(mvx, ChildSpecialNeedRepository)
                Dim model As New List(Of ChildSpecialNeed)
            Catch ex As Exception
                ProcessSystemError(ex)
                Dim model As New List(Of ChildSpecialNeed)
            End Try
            Return View()
        End Function
		
		 ' special needs for child
        <HttpGet()>
        Function ListContent(ByVal childID As Integer) As ActionResult
            ViewData("ChildID") = childID
            Dim ChildSpecialNeeds As List(Of ChildSpecialNeed)
            ' Any failure falls back to an empty list, so the view always gets a model.
            Try
                ChildSpecialNeeds = ChildSpecialNeedRepository.List(childID)
            Catch mvx As ModelValidationException
                ProcessValidationErrors(mvx, ChildSpecialNeedRepository)
                ChildSpecialNeeds = New List(Of ChildSpecialNeed)
            Catch ex As Exception
                ProcessSystemError(ex)
                ChildSpecialNeeds = New List(Of ChildSpecialNeed)
            End Try
            Return View(ChildSpecialNeeds)
        End Function

        'update special need record
        <HttpPost()>
        Function Update(ByVal childID As Integer, ByVal childSpecialNeedID As Integer, ByVal form As System.Web.Mvc.FormCollection) As ActionResult

            'build validations
            ChildSpecialNeedRepository.CustomPropertiesValidations.GetCustomProperties("ChildForm", False)
            Dim validations As New List(Of ModelValidation.ValidationBase)
            validations.AddRange(ChildSpecialNeedRepository.ChildSpecialNeedValidations.ClientSideValidations)
            validations.AddRange(ChildSpecialNeedRepository.CustomPropertiesValidations.ClientSideValidations)
            ViewData("ClientSideValidations") = validations
            ViewData("HiddenFields") = ChildSpecialNeedRepository.CustomPropertiesValidations.HiddenFields

            ' The Edit view's data is rebuilt here because every exit from this action renders
            ' either Edit or Show.
            ViewData("ChildID") = childID
            ViewData("SpecialNeeds") = CAREDataRepository.SpecialNeeds.OrderBy(Function(n) n.Name)
            ViewData("Taken") = ChildRepository.ChildSpecialNeeds(childID).Select(Function(c) c.SpecialNeedID).ToArray

            'get special need record
            Dim ChildSpecialNeed As ChildSpecialNeed
            Try
                ' A failed lookup shows Edit with an empty record, and nothing is saved.
                ChildSpecialNeed = ChildSpecialNeedRepository.Find(childSpecialNeedID)
            Catch mvx As ModelValidationException
                ProcessValidationErrors(mvx, ChildSpecialNeedRepository)
                Return View("Edit", New ChildSpecialNeed)
            Catch ex As Exception
                ProcessSystemError(ex)
                Return View("Edit", New ChildSpecialNeed)
            End Try

            ' Only SpecialNeedID, StartDate and StopDate are bound onto the stored record, so its
            ' ChildID and ID keep their saved values.
            Dim success As Boolean = TryUpdateModel(ChildSpecialNeed, New String() {"SpecialNeedID", "StartDate", "StopDate"}, form.ToValueProvider)

            If success Then
                Try

                    'save record
                    ChildSpecialNeed = ChildSpecialNeedRepository.Update(ChildSpecialNeed)
                    ViewData("ErrorSummary") = "The special need was successfully updated."
                    Return View("Show", ChildSpecialNeed)
                Catch mvx As ModelValidationException
                    ' The exception message goes into ErrorSummary before the errors are
                    ' processed, and Edit is shown with the user's changes.
                    ViewData("ErrorSummary") = mvx.Message
                    ProcessValidationErrors(mvx, ChildSpecialNeedRepository)
                    Return View("Edit", ChildSpecialNeed)
                Catch ex As Exception
                    ProcessSystemError(ex)
                    Return View("Edit", ChildSpecialNeed)
                End Try
            Else
                ModelState.AddModelError("message", "There was an error updating the special need.  Please review the errors below.")
                ' Unlike Create, a failed bind redisplays the found record with whatever values
                ' were already bound.
                Return View("Edit", ChildSpecialNeed)
            End If

        End Function
		
	End Class
End Namespace

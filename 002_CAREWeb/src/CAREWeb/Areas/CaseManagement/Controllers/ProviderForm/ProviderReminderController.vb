#Region "Imports"

Imports System.Collections.Generic
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

#End Region

Namespace CAREWeb.Areas.CaseManagement.Controllers.ProviderForm
    ''' <summary>
    ''' Reminders are scoped to one provider through the parentid value, which every action relies
    ''' on to find that provider.
    ''' </summary>
    Public Class ProviderReminderController
        Inherits EntityListController(Of CAREData.ProviderReminder)

#Region "Declarations"

        Private ProviderReminderRepository As ProviderReminderRepository
        Private ProviderComplianceTaskRepository As CAREData.ProviderComplianceTaskRepository
        Private ProviderRepository As ProviderRepository

#End Region

#Region "Initialize"

        ''' <summary>
        ''' Initialize Repositories and other stuff
        ''' </summary>
        ''' <param name="filterContext"></param>
        ''' <remarks></remarks>

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            'set CAREDataRepository
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            'if new journal entry, the parent id comes from Provider 
            Dim parentId As Integer = filterContext.RouteData.Values("parentid")
            ' A missing route value converts to 0, so the query string is tried next; if both are
            ' absent the repositories are built with parent 0.
            If parentId = 0 Then
                parentId = filterContext.HttpContext.Request.QueryString("parentid")
            End If

            'Initialize Repositories
            ProviderReminderRepository = CAREDataRepository.ProviderReminderRepository(parentId)
            ' The task repository takes no parent, so task lookups here are not limited to the
            ' current provider.
            ProviderComplianceTaskRepository = CAREDataRepository.ProviderComplianceTaskRepository
            ProviderRepository = CAREDataRepository.ProviderRepository(parentId)

            'set primary repository
            SetPrimaryRepository(ProviderReminderRepository)

            'set objectname for reading properties
            CustomPropertyObjectName = PrimaryRepository.ObjectName

            'add validator
            AddValidator(ProviderReminderRepository.ProviderReminderValidator)

            'set messaging
            CreateSuccessMessage = "The provider reminder was successfully created."
            DeleteSuccessMessage = "The provider reminder was successfully deleted."
            UpdateSuccessMessage = "The provider reminder was successfully updated."

            'execute normal onactionexcuting
            MyBase.OnActionExecuting(filterContext)

        End Sub

#End Region

        ''' <summary>
        ''' Bind the model according to list of field permission-properties
        ''' </summary>
        ''' <param name="entityRecord"></param>
        ''' <param name="form"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>

        Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
            ' Both branches return this same instance; a failed bind is reported through
            ' ModelState, not through a different return value.
            Dim dbProviderReminder As ProviderReminder = entityRecord
            'update model with form values
            'add form items to property list since custom values from display templates
            'were assigned to form field values
            PropertyList.Add("ProviderID")
            PropertyList.Add("DueDate")
            PropertyList.Add("SpecialistID")
            PropertyList.Add("CompletionDate")
            PropertyList.Add("Description")

            If TryUpdateModel(dbProviderReminder, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return dbProviderReminder
            Else
                Return entityRecord
            End If
        End Function

#Region "Add-Create"

        ''' <summary>
        ''' Add a New Provider Compliance Record using JQueryUI Dialog
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>

        Public Overrides Function Add(Optional ByVal parentId As Integer = 0) As ActionResult
            ' parentId must name an existing provider, because its ID and Name are read straight
            ' from the result.
            Dim provider As Provider = ProviderRepository.Find(parentId)
            ViewData("ProviderID") = provider.ID
            ViewData("ProviderName") = provider.Name
            ViewData("Mode") = "Add"
            ViewData("SelectTasks") = ""
            ViewData("ComplianceTaskError") = False
            ViewData("RequireDueDate") = ProviderReminderRepository.RequireDueDateOpt() 'configuration option that allows the Due Date to be optional

            Return MyBase.Add(parentId)
        End Function

        ''' <summary>
        ''' Create a new record with the submitted form values
        ''' </summary>
        ''' <param name="form"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>

        Public Overrides Function Create(form As System.Web.Mvc.FormCollection, Optional ByVal parentId As Integer = 0) As _
    ActionResult
            Dim provider As Provider = ProviderRepository.Find(parentId)
            ViewData("ProviderID") = provider.ID
            ViewData("ProviderName") = provider.Name
            ViewData("Mode") = "Add"
            ' The posted task selection is kept so it can travel to Edit as DocumentSelector after
            ' the redirect.
            ViewData("SelectTasks") = form("SelectTasks")
            ViewData("parentId") = parentId

            'set client side validation
            SetClientSideValidations()

            'create the object 
            Dim dbProviderReminder As ProviderReminder
            Dim entityRecord = New Object
            Try
                ' New can throw when security validations reject it; a blank record is still
                ' needed so the Add view can be redisplayed with the errors.
                dbProviderReminder = RepositoryInterface.New()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                'this mod validation is necessary since adding a record
                'causes the view to be returned with the entity record, not the form
                'and the validation messages are lost as soon as the Razor helpers are rendered.
                PrimaryRepository.SecurityValidations.CancelValidation = True
                dbProviderReminder = RepositoryInterface.New()
                ' Turned back on so later repository calls in this request are validated again.
                PrimaryRepository.SecurityValidations.CancelValidation = False
            End Try

            'update the model
            entityRecord = dbProviderReminder
            entityRecord = BindModel(entityRecord, form)
            ' ComplianceEntry is not in the bound property list, so it is read from the form
            ' directly.
            entityRecord.ComplianceEntry = CBool(form("ComplianceEntry"))

            ' If binding left ID at 0, the posted ID is copied in; And evaluates both sides.
            If entityRecord.ID IsNot Nothing And entityRecord.ID = 0 Then
                entityRecord.ID = form("ID")
            End If

            Try
                'save the new object to database
                entityRecord = ProviderReminderRepository.Create(entityRecord, form("SubmitFromAdd"))

                'if not rendering inline, return to the list page
                If (InlineStyleListing = False) Then
                    Me.DisplayNotice(CreateSuccessMessage)
                    ' DocumentSelector carries the task selection into Edit, which puts it back
                    ' into ViewData.
                    Return RedirectToAction("Edit", New With {.id = entityRecord.ID, .DocumentSelector = ViewData("SelectTasks"), .parentId = parentId})
                Else

                    'else show the edit page
                    Me.DisplayNotice(CreateSuccessMessage)
                    Return RedirectToAction("Edit", New With {.id = entityRecord.ID, .DocumentSelector = ViewData("SelectTasks"), .parentId = parentId})

                End If

            Catch ex As ModelValidationException
                ' The validation message is also placed in TempData so it shows as a notice.
                TempData("Notice") = ex.Message()
                ViewData("ComplianceTaskError") = True
                ProcessValidationErrors(ex, PrimaryRepository)
                ' The Add view is returned with the bound record, not a redirect, so the entered
                ' values stay on screen.
                Return View("Add", entityRecord)
            Catch ex As Exception
                ProcessSystemError(ex)
                ViewData("ComplianceTaskError") = True

                Return View("Add", entityRecord)
            End Try
        End Function

#End Region

#Region "Edit-Update"

        ''' <summary>
        ''' Edit a ProviderCompliance Record
        ''' </summary>
        ''' <param name="id"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides Function Edit(id As Integer, Optional ByVal parentId As Integer = 0, Optional ByVal DocumentSelector As String = _
    "") As ActionResult
            Dim provider As Provider = ProviderRepository.Find(parentId)
            ViewData("ProviderName") = provider.Name
            ViewData("Mode") = "Edit"
            ViewData("SelectTasks") = DocumentSelector
            ViewData("ComplianceTaskError") = False
            ViewData("RequireDueDate") = ProviderReminderRepository.RequireDueDateOpt() 'configuration option that allows the Due Date to be optional

            ' The selector has already been put into ViewData, so an empty one is passed to the
            ' base Edit.
            Return MyBase.Edit(id, parentId, "")

        End Function

        ''' <summary>
        ''' Update the a Provider Compliance Record that already exists
        ''' </summary>
        ''' <param name="id"></param>
        ''' <param name="form"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>

        Public Overrides Function Update(id As Integer, form As System.Web.Mvc.FormCollection, Optional ByVal parentId As Integer = _
    0) As ActionResult
            Dim provider As Provider = ProviderRepository.Find(parentId)
            ViewData("ProviderName") = provider.Name
            ViewData("Mode") = "Edit"
            ViewData("SelectTasks") = form("SelectTasks")
            ViewData("parentId") = parentId

            ' call this to create a viewdata object in order to
            ' set client side validation
            SetClientSideValidations()

            'by default, repositories include related objects specified in their model
            'in case they are needed

            'copy the view data into the temp data
            ViewData.CopyTo(TempData)

            'create the object 
            Dim dbProviderReminder As ProviderReminder
            Dim entityRecord = New Object

            ' Find can throw a validation exception when the record may not be loaded; the
            ' handlers below leave before the form is bound.
            Try
                'get the object to be updated by finding it in the repo.
                'define the related objects to be returned with the primary object here
                dbProviderReminder = RepositoryInterface.Find(id)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                'this mod validation is necessary since adding a record
                'causes the view to be returned with the entity record, not the form
                'and the validation messages are lost as soon as the Razor helpers are rendered.
                PrimaryRepository.SecurityValidations.CancelValidation = True
                dbProviderReminder = RepositoryInterface.New()
                PrimaryRepository.SecurityValidations.CancelValidation = False

                If (InlineStyleListing = False) Then
                    ' dbProviderReminder is a fresh record here, so the redirect uses the
                    ' requested id, not its ID.
                    Return RedirectToAction("Edit", New With {.id = id, .parentId = parentId})
                Else

                    Return View("Edit", dbProviderReminder)
                End If

            Catch ex As Exception
                ProcessSystemError(ex)

                ' Same pattern as Create: validations are suspended only for the blank record that
                ' the view needs.
                PrimaryRepository.SecurityValidations.CancelValidation = True
                dbProviderReminder = RepositoryInterface.New()
                PrimaryRepository.SecurityValidations.CancelValidation = False

                If (InlineStyleListing = False) Then
                    Return RedirectToAction("Edit", New With {.id = id, .parentId = parentId})
                Else

                    Return View("Edit", dbProviderReminder)
                End If

            End Try

            entityRecord = dbProviderReminder
            ' Form values are bound onto the loaded record, so properties not in the list keep
            ' their stored values.
            entityRecord = BindModel(entityRecord, form)

            Try
                'update the object with the form values and save to database
                entityRecord = ProviderReminderRepository.Update(entityRecord, form("SubmitFromAdd"))

                'if not rendering inline, return to the list page
                If (InlineStyleListing = False) Then
                    Me.DisplayNotice(UpdateSuccessMessage)
                    ' Redirecting after a successful post stops a browser refresh from submitting
                    ' the update again.
                    Return RedirectToAction("Edit", New With {.id = entityRecord.ID, .parentId = parentId})
                Else

                    Me.DisplayNotice(UpdateSuccessMessage)
                    Return View("Edit", entityRecord)
                End If

            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                TempData("Notice") = ex.Message()
                ViewData("ComplianceTaskError") = True

                If (InlineStyleListing = False) Then
                    ' ViewData, including ComplianceTaskError, does not survive this redirect; the
                    ' TempData notice does.
                    Return RedirectToAction("Edit", New With {.id = entityRecord.ID, .parentId = parentId})

                Else
                    Return View("Edit", entityRecord)

                End If

            Catch ex As Exception

                ProcessSystemError(ex)
                ViewData("ComplianceTaskError") = True

                If (InlineStyleListing = False) Then
                    Return RedirectToAction("Edit", New With {.id = entityRecord.ID, .parentId = parentId})
                Else

                    Return View("Edit", entityRecord)
                End If

            End Try
        End Function

#End Region

#Region "TaskSelector"

        ''' <summary>
        ''' Invokes the task selector component
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>

        <HttpGet()>
        Public Function TaskSelector(ByVal providerID As Integer, ByVal ProviderComplianceID As Integer?) As ActionResult

            'load data into the viewdata to send to the task selector component

            ViewData("providerID") = providerID
            ' The record's own tasks (when ProviderComplianceID is given) are offered ticked, so a
            ' save keeps them; the other tasks from ProviderComplianceTasks are offered unticked.
            ViewData("providerComplianceID") = ProviderComplianceID
            Dim assignedIDs = ProviderReminderRepository.FindComplianceTasks(ProviderComplianceID.GetValueOrDefault()).Select(Function(e) e.ComplianceTaskID).ToList()
            Dim complianceTasks = CAREDataRepository.ProviderComplianceTasks()
            ViewData("AssignedTasks") = complianceTasks.Where(Function(e) assignedIDs.Contains(e.ID)).ToList() 'tasks already assigned
            ViewData("UnassignedTasks") = complianceTasks.Where(Function(e) Not assignedIDs.Contains(e.ID)).ToList() 'tasks that can be assigned
            Return View()
        End Function

        ''' <summary>
        ''' Handles updates coming from the task selector component
        ''' </summary>
        ''' <param name="providerID"></param>
        ''' <param name="ProviderComplianceID"></param>
        ''' <param name="form"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>

        <HttpPost()>
        Public Function UpdateTasks(ByVal providerID As Integer, ByVal ProviderComplianceID As Integer, ByVal form As FormCollection) _
    As ActionResult
            'setup view data objects so taskselctor renders with data
            ViewData("providerID") = providerID
            ' The view data is rebuilt here so the returned TaskSelector view renders the lists
            ' as the GET action would after the save: the posted tasks ticked.
            ViewData("providerComplianceID") = ProviderComplianceID
            Dim postedIDs = If(form("assigned_tasks"), "").Split(","c)
            Dim complianceTasks = CAREDataRepository.ProviderComplianceTasks()
            ViewData("AssignedTasks") = complianceTasks.Where(Function(e) postedIDs.Contains(e.ID.ToString())).ToList() 'tasks assigned as posted
            ViewData("UnassignedTasks") = complianceTasks.Where(Function(e) Not postedIDs.Contains(e.ID.ToString())).ToList() 'tasks that can be assigned

            Dim model As ProviderReminder = New ProviderReminder()
            'get the array of tasks assigned from the form
            'note the form field name comes from the taskselector partial view
            Dim assignedTasks As String() = New String() {}
            ' If the field is absent, an empty array is passed on; a posted "7,12" becomes
            ' {"7","12"}, and an empty posted value becomes one empty string.
            If form("assigned_tasks") IsNot Nothing Then
                assignedTasks = form("assigned_tasks").Split(",")
            End If

            Try
                ' attempt to get the record
                'note: providerComplianceID is the PK of Provider Compliance. providerID is FK in ProviderReminder
                model = ProviderReminderRepository.Find(ProviderComplianceID)

                'update the tasks in the model
                ProviderReminderRepository.UpdateTasks(ProviderComplianceID, assignedTasks)

                Return View("TaskSelector")
            Catch ex As Exception
                ' Failures are shown inside the selector view through ErrorSummary instead of an
                ' error page.
                ViewData("ErrorSummary") = ex.Message
                Return View("TaskSelector")
            End Try

        End Function

#End Region

        ''' <summary>
        ''' Get most recent completionDate for a ProviderComplianceTaskID
        ''' </summary>
        ''' <param name="providerComplianceTaskID"></param>
        ''' <returns></returns>
        <HttpGet()>
        Public Function RequeryCompletionDate(ByVal providerComplianceTaskID As Integer) As JsonResult
            ' An empty string is returned when the task, its reminder or the completion date is
            ' missing.
            Dim result As String = ""
            Dim ct As ProviderComplianceTask = ProviderComplianceTaskRepository.Find(providerComplianceTaskID)
            If ct IsNot Nothing Then
                ' The date returned is the parent reminder's CompletionDate, found through the
                ' task's ProviderComplianceID, not a date stored on the task.
                Dim cm As ProviderReminder = ProviderReminderRepository.Find(ct.ProviderComplianceID)
                If cm IsNot Nothing Then
                    If cm.CompletionDate.HasValue Then
                        ' "d" is the short date pattern of the current culture.
                        result = cm.CompletionDate.Value.ToString("d")
                    End If
                End If
            End If
            ' AllowGet is required because this is a GET action; without it MVC refuses to return
            ' JSON to a GET request.
            Return Json(New With {.completionDate = result}, JsonRequestBehavior.AllowGet)
        End Function

    End Class
End Namespace

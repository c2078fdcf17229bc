' Two MVC controllers manage records that belong to a child: program schedules and transfers. Both
' build on the generic EntityListController. Before each action, OnActionExecuting builds a
' per-user CAREDataRepository and resolves the parent child id. It then registers the primary
' repository, the validators and the success messages that the base class's create, update and
' delete flows use. BindModel restricts form binding to a fixed property list. The schedule
' controller also has JSON and partial-view actions that count, list, choose and generate NOA
' templates for a child and an effective date.
Imports System.Web
Imports System.Web.Mvc
Imports CAREData
Imports CAREWeb.Utilities
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.CaseManagement.Controllers
    'ChildProgramSchedule
    Public Class ChildProgramScheduleController
        Inherits EntityListController(Of ChildProgramSchedule)

        Dim ChildProgramScheduleRepository As ChildProgramScheduleRepository
        Dim ChildRepository As ChildRepository

        ''' <summary>
        ''' The repositories and validators are all set before the base OnActionExecuting runs, so
        ''' this setup is in place when the base logic and the action execute.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext) 'Sets up the Repositories, Validation, and Object/Field Security

            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            Dim id As Integer = filterContext.RouteData.Values("parentId")
            ' The route value is tried first, and the query string is read only when the route
            ' gives 0. An absent value converts to 0, which then scopes both repositories to id 0.
            If id = 0 Then id = filterContext.HttpContext.Request.QueryString("parentId")
            ChildProgramScheduleRepository = CAREDataRepository.ChildProgramScheduleRepository(id)

            ChildRepository = CAREDataRepository.ChildRepository(id)

            SetPrimaryRepository(ChildProgramScheduleRepository)
            ' This name matches the one EditProgram passes to GetCustomProperties, so both use the
            ' same set of custom property records.
            CustomPropertyObjectName = "ChildProgramForm"
            AddValidator(ChildProgramScheduleRepository.ChildProgramValidations)

            CreateSuccessMessage = "The program was successfully created."
            DeleteSuccessMessage = "The program was successfully deleted."
            UpdateSuccessMessage = "The program was successfully updated."
            ChildRepository.Find(id)
            MyBase.OnActionExecuting(filterContext)

        End Sub

        ''' <summary>
        ''' The four schedule fields are appended to PropertyList, and only those are bound from the
        ''' form. ChildProgram is the same instance as entityRecord, so both returns give back the
        ''' same object; binding failures are left in ModelState.
        ''' </summary>
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object 'Binds the model to the form fields

            Dim ChildProgram As ChildProgramSchedule = entityRecord
            'check the UI object/field security
            PropertyList.Add("ChildID")
            PropertyList.Add("StartDate")
            PropertyList.Add("StopDate")
            PropertyList.Add("ProgramID")
            If TryUpdateModel(ChildProgram, PropertyList.ToArray(), form.ToValueProvider) Then Return ChildProgram

            Return entityRecord
        End Function

        ''' <summary>
        ''' Renders the Edit view for a record assembled purely from the request arguments, without
        ''' reading the repository. It is used to prefill the form from values the caller already
        ''' has.
        ''' </summary>
        Function EditProgram(ProgramID As Integer?, parentid As Integer, ScheduleId As Integer, ProviderName As String, StartDate As Date?, StopDate As Date?, WeeklyHours As Decimal?, PaymentType As String, ProgramName As String) As ActionResult

            'Builds the custom validations
            Dim clientsidevalidations As New List(Of CAREData.ModelValidation.ValidationBase) 'Create a list object for the items from the Custom properties table
            ChildProgramScheduleRepository.CustomPropertiesValidations.GetCustomProperties("ChildProgramForm") 'Load the child records from the custom properties table into a list object
            clientsidevalidations.AddRange(ChildProgramScheduleRepository.CustomPropertiesValidations.ClientSideValidations()) 'Returns a list of records to send the client side validations
            ' ViewData("ClientSideValidations") is used right after this call, so the call has to
            ' stay ahead of the AddRange below.
            SetClientSideValidations()

            'Setup validations on the front end
            ViewData("ClientSideValidations").AddRange(clientsidevalidations)

            'View Data
            ViewData("parentId") = parentid

            'Create a new record for the Child Program
            Dim ChildProgramScheduleEntity As New ChildProgramSchedule
            Try
                'Bind the model to the form fields
                ChildProgramScheduleEntity.ProgramID = ProgramID
                ChildProgramScheduleEntity.ScheduleID = ScheduleId
                ChildProgramScheduleEntity.ProviderName = ProviderName
                ChildProgramScheduleEntity.StartDate = StartDate
                ChildProgramScheduleEntity.StopDate = StopDate
                ChildProgramScheduleEntity.WeeklyHours = WeeklyHours
                ChildProgramScheduleEntity.PaymentType = PaymentType
                ChildProgramScheduleEntity.ProgramName = ProgramName

            Catch ex As Exception
                ' If assigning the values throws, the error is recorded and security validation is
                ' cancelled. A fresh record from RepositoryInterface.New() is rendered instead of
                ' the partly filled one.
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                ChildProgramScheduleEntity = RepositoryInterface.New()
            End Try

            Return View("Edit", ChildProgramScheduleEntity)

        End Function

        ''' <summary>
        ''' Falls back to a repository scoped to 0 when none was set. The child's DefaultProgramID
        ''' is then passed to the list view.
        ''' </summary>
        Public Overrides Function List(Optional parentId As Integer = 0) As System.Web.Mvc.ActionResult
            If ChildRepository Is Nothing Then ChildRepository = CAREDataRepository.ChildRepository(0)

            ViewData("DefaultProgram") = ChildRepository.Find(parentId).DefaultProgramID
            Return MyBase.List(parentId)
        End Function

        Public Overrides Function Update(id As Integer, form As FormCollection, Optional parentId As Integer = 0) As System.Web.Mvc.ActionResult 'Edits a record

            Dim EffectiveDate As DateTime
            ViewData("parentId") = parentId
            SetClientSideValidations()

            Dim ChildProgramScheduleEntity As New ChildProgramSchedule
            ' This is typed Object, so later reads of StartDate, StopDate and ID on it are
            ' late-bound. It holds the bound entity so the Edit view can show the submitted values
            ' if saving fails.
            Dim UpdatedCHildProgramSchedule = New Object

            'Updates the entity record from the form data and updates the model
            TryUpdateModel(ChildProgramScheduleEntity, _
               New String() {"ProgramID", "ScheduleId", "ProviderName", "StartDate", "StopDate", "WeeklyHours", "PaymentType", "ProgramName"}, form.ToValueProvider)
            UpdatedCHildProgramSchedule = ChildProgramScheduleEntity

            ' Picks the date used for the NOA template count. A start date wins. With no start
            ' date but a stop date, the stop date is used. With neither, today's date is used.
            If ChildProgramScheduleEntity.StartDate.HasValue Then
                EffectiveDate = UpdatedCHildProgramSchedule.StartDate
            ElseIf ChildProgramScheduleEntity.StopDate.HasValue Then
                EffectiveDate = UpdatedCHildProgramSchedule.StopDate
            Else : EffectiveDate = Today
            End If

            ViewData("EffectiveDate") = EffectiveDate
            ' Calls the NOATemplateCount action directly and reads the count member of its
            ' anonymous JSON payload. Category code "04" is passed as given.
            ViewData("NOATemplateCount") = NOATemplateCount(parentId, EffectiveDate, "04").Data.count

            ' Update receives the entity, the prior program id from form field ProgramIDCurrent
            ' (passed through DefaultIfEmpty with 0), and the child id. Its return value replaces
            ' the bound entity.
            Try 'Try to update the record

                'Copies the values from the Form collection to the Entity, validates it then updates it
                UpdatedCHildProgramSchedule = (ChildProgramScheduleRepository.Update(ChildProgramScheduleEntity, DefaultIfEmpty(form("ProgramIDCurrent"), 0), parentId))

                'Send back results
                If InlineStyleListing = False Then
                    ' In non-inline mode, the notice is queued and the browser is redirected to
                    ' Show with the saved record's ID. Inline mode renders the Show view directly.
                    DisplayNotice(UpdateSuccessMessage)
                    Return RedirectToAction("Show", New With {.id = UpdatedCHildProgramSchedule.ID, .parentId = parentId})
                Else
                    Return View("Show", UpdatedCHildProgramSchedule)
                End If

            Catch minorError As ModelValidationException 'Validation
                ' Validation errors are recorded against the primary repository. Non-inline mode
                ' redirects to Show for the original id, so the submitted values are not
                ' redisplayed there. Inline mode re-renders Edit with the bound entity.
                ProcessValidationErrors(minorError, PrimaryRepository)
                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
                Else
                    Return View("Edit", UpdatedCHildProgramSchedule)
                End If
            Catch ex As Exception
                ProcessSystemError(ex)
                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
                Else
                    Return View("Edit", UpdatedCHildProgramSchedule)
                End If
            End Try

        End Function

        ''' <summary>
        ''' Returns the repository's affected-record count as success. ProgramID is nullable, so a
        ''' null program can be passed through. GET requests are allowed.
        ''' </summary>
        Function UpdateDefaultProgram(ChildID As Integer, ProgramID As Integer?) As JsonResult

            Dim recordsImpacted As Integer = ChildProgramScheduleRepository.UpdateDefaultProgram(ChildID, ProgramID)
            Return Json(New With {.success = recordsImpacted}, JsonRequestBehavior.AllowGet)

        End Function

        ''' <summary>
        ''' Returns the repository's option value for a new program or for a program change,
        ''' depending on ProgramNew, under the JSON key "option".
        ''' </summary>
        Function GenerateNOAOption_NewProgram(ProgramNew As Boolean) As JsonResult

            Dim NOATemplateCount As Integer
            If ProgramNew Then
                NOATemplateCount = ChildProgramScheduleRepository.GenerateNewProgramNOA
            Else
                NOATemplateCount = ChildProgramScheduleRepository.GenerateChangeProgramNOA
            End If

            Return Json(New With {.[option] = NOATemplateCount}, JsonRequestBehavior.AllowGet)

        End Function

        ''' <summary>
        ''' Also called in-process by Update, which reads the count member of the returned Data.
        ''' </summary>
        Function NOATemplateCount(ChildID As Integer, EffectiveDate As Date, NOACategoryCode As String) As JsonResult

            Dim templateCount As Integer = ChildProgramScheduleRepository.NOATemplateCount(ChildID, EffectiveDate, NOACategoryCode)
            Return Json(New With {.count = templateCount}, JsonRequestBehavior.AllowGet)

        End Function

        ''' <summary>
        ''' Renders the template-selection partial with the template list. The child, date, option
        ''' and list size go into ViewData for the partial.
        ''' </summary>
        Function NOATemplateSelection(ChildID As Integer, EffectiveDate As Date, NOACategoryCode As String, GenerateNOAOption As Integer) As ActionResult

            ViewData("ChildID") = ChildID
            ViewData("EffectiveDate") = EffectiveDate
            ViewData("GenerateNOAOption") = GenerateNOAOption
            Dim NOATemplates As List(Of NOATemplateItem) = ChildProgramScheduleRepository.NOATemplateList(ChildID, EffectiveDate, NOACategoryCode)
            ViewData("Count") = NOATemplates.Count

            Return View("~/Areas/CaseManagement/Views/ChildProgramSchedule/NOATemplateSelection.ascx", NOATemplates)

        End Function

        Public Function GenerateNOA(ChildID As Integer, EffectiveDate As Date, NOACategoryCode As String, TemplateID As Integer) As JsonResult

            Dim newFamilyNoa As FamilyNOA

            ' TemplateID 0 means no template was chosen, so the repository looks one up for the
            ' child, date and category first. Both branches then generate with the resulting id.
            If TemplateID = 0 Then
                TemplateID = ChildProgramScheduleRepository.NOATemplateID(ChildID, EffectiveDate, NOACategoryCode)
                newFamilyNoa = ChildProgramScheduleRepository.GenerateNOA(ChildID, EffectiveDate, TemplateID)
            Else
                newFamilyNoa = ChildProgramScheduleRepository.GenerateNOA(ChildID, EffectiveDate, TemplateID)
            End If

            ' Returns the new NOA's ID and its FamilyID so the caller can open it.
            Return Json(New With {.NOAID = newFamilyNoa.ID, .familyID = newFamilyNoa.FamilyID}, JsonRequestBehavior.AllowGet)

        End Function

    End Class


    'ChildTransfer
    Public Class ChildTransferController
        Inherits EntityListController(Of ChildTransfer)

        Dim ChildTransferRepository As ChildTransferRepository

        ''' <summary>
        ''' Uses the same setup pattern as the schedule controller, scoping the transfer repository
        ''' to the parent child id and using custom property object name "ChildForm".
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext) 'Sets up the Repositories, Validation, and Object/Field Security

            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            Dim id As Integer = filterContext.RouteData.Values("parentId")
            If id = 0 Then id = filterContext.HttpContext.Request.QueryString("parentId")
            ChildTransferRepository = CAREDataRepository.ChildTransferRepository(id)

            SetPrimaryRepository(ChildTransferRepository)
            CustomPropertyObjectName = "ChildForm"
            AddValidator(ChildTransferRepository.ChildTransferValidations)

            CreateSuccessMessage = "The transfer was successfully created."
            DeleteSuccessMessage = "The transfer was successfully deleted."
            UpdateSuccessMessage = "THe transfer was successfully updated."
            MyBase.OnActionExecuting(filterContext)

        End Sub

        ''' <summary>
        ''' Binds only the child, from-family, to-family and transfer-date fields. The same instance
        ''' is returned whether or not binding succeeded.
        ''' </summary>
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object 'Binds the model to the form fields

            Dim ChildTransfer As ChildTransfer = entityRecord
            'check the UI object/field security
            PropertyList.Add("ChildID")
            PropertyList.Add("FamilyIDFrom")
            PropertyList.Add("FamilyIDTo")
            PropertyList.Add("TransferDate")
            If TryUpdateModel(ChildTransfer, PropertyList.ToArray(), form.ToValueProvider) Then Return ChildTransfer

            Return entityRecord
        End Function

        ''' <summary>
        ''' Asks the repository for a new transfer prefilled for the parent child. If that raises a
        ''' validation exception, the errors are recorded, security validation is cancelled, and a
        ''' blank record is rendered.
        ''' </summary>
        Public Overrides Function Add(Optional parentId As Integer = 0) As System.Web.Mvc.ActionResult

            SetClientSideValidations()
            ViewData("parentId") = parentId
            Dim newChildTransfer As ChildTransfer
            Try
                newChildTransfer = ChildTransferRepository.NewRecord(parentId)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                newChildTransfer = RepositoryInterface.New()
            End Try
            Return View(newChildTransfer)

        End Function
    End Class
End Namespace

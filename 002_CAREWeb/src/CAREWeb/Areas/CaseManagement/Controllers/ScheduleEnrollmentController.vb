' Serves the create, show, edit, update and delete screens for ScheduleDetailTemp rows that belong
' to one parent schedule, plus several JSON helpers used by those screens. OnActionExecuting runs
' before every action: it builds the data repository for the signed-in user, scopes the detail
' repository to the parent schedule ID, and loads the ViewData all screens share. Each screen
' action then looks up the schedule again, derives provider and child special-need flags, and
' hands persistence to the inherited RepositoryInterface. Validation failures go through
' ProcessValidationErrors and usually fall back to a fresh blank record, so the view always gets a
' model. SaveScheduleChanges writes the schedule's note fields and then calls MoveFromTemp for the
' parent schedule.
Imports CAREData
Imports System.Web.Mvc
Imports CAREWeb.Utilities
Imports log4net
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.CaseManagement.Controllers
    ''' <summary>
    ''' The base class supplies the generic plumbing used throughout: RepositoryInterface,
    ''' PrimaryRepository, PropertyList, InlineStyleListing, DisplayNotice and the error handlers.
    ''' The overrides here mostly add ViewData before doing or delegating the same work.
    ''' </summary>
    Public Class ScheduleEnrollmentController
        Inherits EntityListController(Of ScheduleDetailTemp)

        ''' <summary>
        ''' Not set in OnActionExecuting. Each action that needs it first checks for Nothing and
        ''' then takes it from CAREDataRepository.
        ''' </summary>
        Dim ScheduleRepository As ScheduleRepository
        ''' <summary>
        ''' Created in OnActionExecuting for the parent schedule ID of the current request. It is
        ''' also registered as the primary repository, so base-class operations act on it.
        ''' </summary>
        Dim ScheduleDetailTempRepository As ScheduleDetailTempRepository
        ''' <summary>
        ''' Fetched lazily, and only by RateBookDetailRate.
        ''' </summary>
        Dim RateBookRepository As RateBookRepository
        ''' <summary>
        ''' Set on every request; used only for the child special-need lookups.
        ''' </summary>
        Dim ChildRepository As ChildRepository
        ''' <summary>
        ''' Fetched lazily, and only by Show when the ProgramSource option is 1.
        ''' </summary>
        Dim ProgramRepository As ProgramRepository

        ''' <summary>
        ''' Runs before every action. The repositories and shared ViewData must exist before
        ''' MyBase.OnActionExecuting and before the action body runs, which is why the base call
        ''' comes last.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

            ' Tied to the current user's name so that later rights checks and changes are
            ' attributed to that user.
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            ' The parent schedule ID comes from the route value first. If the route gives 0, the
            ' query string value is used instead.
            Dim ParentID As Integer = filterContext.RouteData.Values("parentId")

            If ParentID = 0 Then
                ParentID = filterContext.HttpContext.Request.QueryString("parentId")
            End If
            ' Every later use of ScheduleDetailTempRepository in this request works against this
            ' parent ID. This includes List, Find, New, Create, Update and MoveFromTemp.
            ScheduleDetailTempRepository = CAREDataRepository.ScheduleDetailTempRepository(ParentID)
            ChildRepository = CAREDataRepository.ChildRepository()

            ' Makes PrimaryRepository and the inherited Delete use the detail repository, not some
            ' other repository.
            SetPrimaryRepository(ScheduleDetailTempRepository)
            ' This name matches one of the subform names checked for rights below.
            CustomPropertyObjectName = "Schedule_subDetailEditForm"
            ' Registers the repository's own rules with the base class, so they run alongside the
            ' base validations.
            AddValidator(ScheduleDetailTempRepository.ScheduleDetailTempValidations)

            ' The view receives a 1/0 flag, not the count. For example, three queued rows for this
            ' schedule give 1 and none give 0.
            Dim count = CAREDataRepository._8501QueueRepository.ListBySchedule(ParentID).Count
            ViewData("HasFamilyLockedBy8501") = If(count > 0, 1, 0)

            CreateSuccessMessage = "The schedule detail was successfully created."
            DeleteSuccessMessage = "The schedule detail was successfully deleted."
            UpdateSuccessMessage = "The schedule detail was successfully updated."

            ' All eight subform names are sent in one call, so the rights for every section of the
            ' schedule screen come back together.
            Dim Subforms As New List(Of String)

            Subforms.Add("ScheduleForm")
            Subforms.Add("ScheduleComplianceForm")
            Subforms.Add("ScheduleRates")
            Subforms.Add("ProviderOnScheduleForm")
            Subforms.Add("ScheduleClassroomForm")
            Subforms.Add("Schedule_subDetailEditForm")
            Subforms.Add("ScheduleCopyForm")
            Subforms.Add("Schedule_subInvoiceForm")

            ViewData("SubFormSecurity") = CAREDataRepository.SecurityRepository.FindAllObjectRights(Subforms)

            ' Stored as a string. Show re-reads the same option and compares it with 1 to decide
            ' where the family fee schedule comes from.
            ViewData("ProgramLevel") = CAREDataRepository.GetSystemOption("ProgramSource").ToString
            ViewData("AllowDailyWeeklyHoursChange") = CAREDataRepository.GetSystemOption("AllowModificationToDailyAndWeeklyTotalHours").ToString

            ViewData("Programs") = CAREDataRepository.Programs
            ViewData("RateTypes") = CAREDataRepository.RateTypes

            ViewData("IgnoreRateBookRateType") = CAREDataRepository.GetSystemOption("IgnoreRateBookRateType").ToString

            MyBase.OnActionExecuting(filterContext)
        End Sub

        ''' <summary>
        ''' Copies only the whitelisted properties from the posted form onto the record, so any
        ''' other posted field is ignored. TryUpdateModel changes detailToUpdate in place, and that
        ''' is the same object as entityRecord. Both branches therefore return the same instance,
        ''' and on failure the binding errors go to ModelState.
        ''' </summary>
        Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
            Dim detailToUpdate As ScheduleDetailTemp = CType(entityRecord, ScheduleDetailTemp)
            PropertyList.Add("ScheduleID")
            PropertyList.Add("Variable")
            PropertyList.Add("Sunday")
            PropertyList.Add("Monday")
            PropertyList.Add("Tuesday")
            PropertyList.Add("Wednesday")
            PropertyList.Add("Thursday")
            PropertyList.Add("Friday")
            PropertyList.Add("Saturday")
            PropertyList.Add("StartTime")
            PropertyList.Add("StopTime")
            PropertyList.Add("Hours")
            PropertyList.Add("WeeklyHours")
            PropertyList.Add("Evening")
            PropertyList.Add("Weekend")
            PropertyList.Add("RateTypeID")
            PropertyList.Add("FullTimeRate")
            PropertyList.Add("FullTimeCoPay")
            PropertyList.Add("RateBookDetailID")
            PropertyList.Add("FullFeeRateBookDetailID")
            PropertyList.Add("RateBook")
            PropertyList.Add("Breakfast")
            PropertyList.Add("Lunch")
            PropertyList.Add("Snack")
            PropertyList.Add("Dinner")
            PropertyList.Add("ProgramID")
            PropertyList.Add("PaymentTypeID")
            PropertyList.Add("PartTimeRate")
            PropertyList.Add("PartTimeCoPay")
            PropertyList.Add("FullFeeRate")
            PropertyList.Add("FixedFee")
            ' The success notice is queued here, during binding, before Create or Update tries to
            ' save. A later save failure adds its own notice.
            If TryUpdateModel(detailToUpdate, PropertyList.ToArray, form.ToValueProvider) Then
                DisplayNotice("The schedule was successfully updated!")
                Return detailToUpdate
            Else
                Return entityRecord
            End If

        End Function

        ''' <summary>
        ''' Prepares a blank detail row for the add form and the flags the form needs.
        ''' </summary>
        <HttpGet>
        Public Overrides Function Add(Optional parentId As Integer = 0) As ActionResult

            ' The payment type code comes from the route. Here it is used only to look up the
            ' matching payment type ID.
            Dim PaymentTypeCode As String = ControllerContext.RouteData.Values("paymentTypeCode")

            Dim CustomProperties As New List(Of ModelValidation.ValidationBase)

            ' Loads the custom property rules before they are turned into client-side rules on the
            ' next line.
            ScheduleDetailTempRepository.CustomPropertiesValidations.GetCustomProperties()

            CustomProperties.AddRange(CType(ScheduleDetailTempRepository.CustomPropertiesValidations, ModelValidation.ValidatorBase).ClientSideValidations())

            ' Must run before the agency-owned block below, which reads
            ' ViewData("ClientSideValidations") back and casts it to a list of ValidationBase.
            Me.SetClientSideValidations()

            If ScheduleRepository Is Nothing Then
                ScheduleRepository = CAREDataRepository.ScheduleRepository
            End If

            Dim Schedule As Schedule = ScheduleRepository.Find(parentId)

            ' A schedule without a provider is treated as not agency owned.
            Dim ProviderAgencyOwned As Boolean = If(Schedule.Provider IsNot Nothing, Schedule.Provider.AgencyOwnedCenter, False)


            ViewData("parentId") = parentId

            ViewData("ProviderID") = ScheduleDetailTempRepository.GetProviderID(parentId)
            ' Written to TempData, not ViewData, so the value is still there on the next request,
            ' for example the Create post that follows this form.
            TempData("ProviderAgencyOwned") = ProviderAgencyOwned
            ViewData("PaymentTypeCode") = PaymentTypeCode
            ViewData("ScheduleDetailView") = ControllerContext.RouteData.Values("ScheduleDetailView")

            ' FirstOrDefault gives 0 when no payment type has this code.
            ViewData("PaymentTypeID") = (From e In CAREDataRepository.Entities.PaymentTypes Where e.Code = PaymentTypeCode Select e.ID).FirstOrDefault

            ViewData("DefaultProgram") = If(Schedule Is Nothing, CType(Nothing, Integer?), Schedule.Child.DefaultProgramID)
            ' Falls back to 0 when the repository returns no child-level program.
            ViewData("ChildLevelProgramID") = Utilities.DefaultIfEmpty(ScheduleDetailTempRepository.GetChildProgram(parentId), 0)

            ViewData("AutoUpdateEveningWeekend") = ScheduleDetailTempRepository.AutoUpdateAfterHours_WeekendOption()

            ' The child is resolved from the parent schedule. Its special needs are then limited
            ' to the schedule's start and stop dates.
            Dim ChildID As Integer = ScheduleDetailTempRepository.GetChildID(parentId)

            'Get child exceptional/disabled need
            Dim ChildNeeds = ChildRepository.ChildSpecialNeedsBasedOnScheduleDate(ChildID, Schedule.StartDate, Schedule.StopDate)


            '26 /child without Special need
            Dim ChildNeedList = (From s In ChildNeeds Where s.SpecialNeed.Code <> "26").ToList

            ' The three special-need keys are set only when at least one need other than code "26"
            ' remains. Otherwise the view finds these keys missing, not False.
            If ChildNeedList.Count > 0 Then

                ViewData("SpecialNeeds") = True

                ' For example, needs with SpecialNeedID 2 and 5 give ExceptionalNeeds True and
                ' SeverelyHandicapped False.
                ViewData("ExceptionalNeeds") = (ChildNeedList.Exists(Function(e As ChildSpecialNeed) e.SpecialNeedID = 2))
                ViewData("SeverelyHandicapped") = (ChildNeedList.Exists(Function(e As ChildSpecialNeed) e.SpecialNeedID = 4))
            End If

            Dim ScheduleDetail As ScheduleDetailTemp

            ' New can raise a ModelValidationException. The handler records the errors, sets
            ' CancelValidation and calls New again so the form still gets a model. Here
            ' CancelValidation is left True for the rest of the request.
            Try

                ScheduleDetail = RepositoryInterface.[New]()

            Catch ex As ModelValidationException

                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                ScheduleDetail = RepositoryInterface.[New]()
            End Try
            ' For agency-owned providers the client-side RateTypeID rule is dropped. If no such
            ' rule exists, FirstOrDefault gives Nothing and Remove simply returns False.
            If ProviderAgencyOwned Then
                Dim p As List(Of ModelValidation.ValidationBase) = DirectCast(ViewData.Item("ClientSideValidations"), List(Of ModelValidation.ValidationBase))

                p.Remove(p.Where(Function(e) e.Field = "RateTypeID").FirstOrDefault)

                ViewData("ClientSideValidations") = p
            End If
            Return View(ScheduleDetail)
        End Function

        ''' <summary>
        ''' Builds a new row from the posted form and saves it. On failure it re-renders the Add
        ''' view with the values the user entered.
        ''' </summary>
        <HttpPost>
        Public Overrides Function Create(form As System.Web.Mvc.FormCollection, Optional parentId As Integer = 0) As System.Web.Mvc.ActionResult

            ViewData("parentId") = parentId

            ViewData("ProviderID") = ScheduleDetailTempRepository.GetProviderID(parentId)
            ViewData("PaymentTypeCode") = ControllerContext.RouteData.Values("paymentTypeCode")
            ViewData("ScheduleDetailView") = ControllerContext.RouteData.Values("ScheduleDetailView")

            If ScheduleRepository Is Nothing Then
                ScheduleRepository = CAREDataRepository.ScheduleRepository
            End If

            Dim Schedule As Schedule = ScheduleRepository.Find(parentId)

            'Get child exceptional/disabled need
            Dim ChildID As Integer = ScheduleDetailTempRepository.GetChildID(parentId)
            '26 /child without Special need

            Dim ChildNeeds = ChildRepository.ChildSpecialNeedsBasedOnScheduleDate(ChildID, Schedule.StartDate, Schedule.StopDate)

            Dim ChildNeedList = (From s In ChildNeeds Where s.SpecialNeed.Code <> "26").ToList

            If ChildNeedList.Count > 0 Then

                ViewData("SpecialNeeds") = True
                ViewData("ExceptionalNeeds") = (ChildNeedList.Exists(Function(e As ChildSpecialNeed) e.SpecialNeedID = 2))
                ViewData("SeverelyHandicapped") = (ChildNeedList.Exists(Function(e As ChildSpecialNeed) e.SpecialNeedID = 4))

            End If

            ' Only payment type code "02" turns this flag on. AdditionalScheduleDetailData then
            ' receives it together with the ScheduleDetailView route value.
            Dim ScheduleDetailFlag As Boolean = False

            If ViewData("PaymentTypeCode") = "02" Then ScheduleDetailFlag = True

            ViewData("ScheduleEdited") = True
            ' The ProgramID field is shown by default. A configured Visible custom property on
            ' frmSchedule_subDetailEdit overrides this with its converted value.
            Dim customFramePropURL = CAREDataRepository.CustomPropsObjectProp("frmSchedule_subDetailEdit", "ProgramID", "Visible")

            If customFramePropURL IsNot Nothing Then
                ViewData("ProgramVisibility_CustomProp") = CBool(customFramePropURL.Value)
            Else
                ViewData("ProgramVisibility_CustomProp") = True
            End If

            ' The rights checks are stored as 1 or 0, not as Boolean. The Cannot…Message
            ' properties are passed along with each check.
            ViewData("HasEditRights") = IIf(ScheduleDetailTempRepository.SecurityValidations.HasEditRights(ScheduleDetailTempRepository.CannotEditMessage), 1, 0)
            ViewData("HasDeleteRights") = IIf(ScheduleDetailTempRepository.SecurityValidations.HasDeleteRights(ScheduleDetailTempRepository.CannotDeleteMessage), 1, 0)

            ViewData("parentId") = parentId
            Me.SetClientSideValidations()

            Dim ScheduleDetail As ScheduleDetailTemp

            ' Declared as Object so that the late-bound ID access and the reassignment from
            ' BindModel and Create compile.
            Dim saveScheduleDetail As New Object

            Try

                'Get new Schedule Detail Record
                ScheduleDetail = RepositoryInterface.[New]()

            Catch ex As ModelValidationException

                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                ScheduleDetail = RepositoryInterface.[New]()
                ' Reset after the retry so the flag does not stay set when Create runs below.
                PrimaryRepository.SecurityValidations.CancelValidation = False

            End Try

            saveScheduleDetail = ScheduleDetail

            ' BindModel returns the same instance it receives, now filled from the whitelisted
            ' form fields.
            saveScheduleDetail = BindModel(saveScheduleDetail, form)

            ' When binding leaves ID at 0, the raw ID field from the form is copied in.
            If saveScheduleDetail.ID IsNot Nothing And saveScheduleDetail.ID = 0 Then
                saveScheduleDetail.ID = form.Item("ID")
            End If

            Try

                'Create new object
                saveScheduleDetail = RepositoryInterface.Create(saveScheduleDetail)

                ' Filled only after a successful Create, so the Show view gets the summary data as
                ' it stands after the insert.
                ViewData("ScheduleDetailInfo") = ScheduleDetailTempRepository.AdditionalScheduleDetailData(parentId, ScheduleDetailFlag, ViewData("ScheduleDetailView"))

                ' In non-inline mode the notice is queued and the browser is redirected to Show.
                ' In inline mode the Show view is rendered directly with the saved record.
                If InlineStyleListing = False Then
                    DisplayNotice(CreateSuccessMessage)

                    Dim parameters = New With {.id = saveScheduleDetail.[ID], .parentId = parentId}

                    Return RedirectToAction("Show", parameters)
                End If

                Return View("Show", saveScheduleDetail)

            Catch ex As ModelValidationException

                ' Validation failures show the exception message and return the Add view with the
                ' bound values, so the user's input is kept.
                ProcessValidationErrors(ex, PrimaryRepository)

                Dim errMessage As String = ex.Message

                DisplayNotice(errMessage)

                Return View("Add", saveScheduleDetail)

            Catch ex As Exception

                ' Any other failure is handed to ProcessSystemError. The Add view is still
                ' returned with the bound values.
                ProcessSystemError(ex)

                Return View("Add", saveScheduleDetail)

            End Try

        End Function

        ''' <summary>
        ''' Fills the same summary data as Create and Update before handing the delete to the base
        ''' class. PrimaryRepository points at the detail repository, so the base delete acts on it.
        ''' </summary>
        Public Overrides Function Delete(id As Integer, Optional parentId As Integer = 0) As ActionResult
            ViewData("ScheduleDetailView") = ControllerContext.RouteData.Values("ScheduleDetailView")
            ViewData("PaymentTypeCode") = ControllerContext.RouteData.Values("paymentTypeCode")

            Dim ScheduleDetailFlag As Boolean = False

            If ViewData("PaymentTypeCode") = "02" Then ScheduleDetailFlag = True

            ViewData("ScheduleDetailInfo") = ScheduleDetailTempRepository.AdditionalScheduleDetailData(parentId, ScheduleDetailFlag, ViewData("ScheduleDetailView"))

            ViewData("ScheduleEdited") = True

            Return MyBase.Delete(id, parentId)
        End Function

        ''' <summary>
        ''' Loads an existing row for editing. If the lookup fails, a new blank record takes its
        ''' place.
        ''' </summary>
        Public Overrides Function Edit(id As Integer, Optional parentId As Integer = 0, Optional url As String = "") As ActionResult

            Dim CustomProperties As New List(Of ModelValidation.ValidationBase)

            ' The second argument differs from Add, where GetCustomProperties is called with no
            ' arguments.
            ScheduleDetailTempRepository.CustomPropertiesValidations.GetCustomProperties(, False)

            CustomProperties.AddRange(CType(ScheduleDetailTempRepository.CustomPropertiesValidations, ModelValidation.ValidatorBase).ClientSideValidations())

            Me.SetClientSideValidations()

            If ScheduleRepository Is Nothing Then
                ScheduleRepository = CAREDataRepository.ScheduleRepository
            End If

            Dim ScheduleDetailFlag As Boolean = False

            Dim Schedule As Schedule = ScheduleRepository.Find(parentId)

            Dim ProviderAgencyOwned As Boolean = If(Schedule.Provider IsNot Nothing, Schedule.Provider.AgencyOwnedCenter, False)

            ViewData("parentId") = parentId

            ViewData("ProviderID") = ScheduleDetailTempRepository.GetProviderID(parentId)
            TempData("ProviderAgencyOwned") = ProviderAgencyOwned
            ViewData("PaymentTypeCode") = ControllerContext.RouteData.Values("paymentTypeCode")
            ViewData("ScheduleDetailView") = ControllerContext.RouteData.Values("ScheduleDetailView")

            If ViewData("PaymentTypeCode") = "02" Then ScheduleDetailFlag = True

            ViewData("ChildLevelProgramID") = Utilities.DefaultIfEmpty(ScheduleDetailTempRepository.GetChildProgram(parentId), 0)

            ViewData("IgnoreRateBookRateType") = CAREDataRepository.GetSystemOption("IgnoreRateBookRateType").ToString

            ViewData("AutoUpdateEveningWeekend") = ScheduleDetailTempRepository.AutoUpdateAfterHours_WeekendOption()

            Dim ChildID As Integer = ScheduleDetailTempRepository.GetChildID(parentId)

            'Get child exceptional/disabled need
            Dim ChildNeeds = ChildRepository.ChildSpecialNeedsBasedOnScheduleDate(ChildID, Schedule.StartDate, Schedule.StopDate)


            '26 /child without Special need
            Dim ChildNeedList = (From s In ChildNeeds Where s.SpecialNeed.Code <> "26").ToList

            If ChildNeedList.Count > 0 Then

                ViewData("SpecialNeeds") = True

                ViewData("ExceptionalNeeds") = (ChildNeedList.Exists(Function(e As ChildSpecialNeed) e.SpecialNeedID = 2))
                ViewData("SeverelyHandicapped") = (ChildNeedList.Exists(Function(e As ChildSpecialNeed) e.SpecialNeedID = 4))

            End If

            ' Fetched before the row lookup, so the summary is present even when the lookup fails.
            ViewData("ScheduleDetailInfo") = ScheduleDetailTempRepository.AdditionalScheduleDetailData(parentId, ScheduleDetailFlag, ViewData("ScheduleDetailView"))
            Dim ScheduleDetail As ScheduleDetailTemp

            ' Both handlers set CancelValidation and replace the row with a fresh New record. A
            ' validation failure is recorded as form errors, and any other exception goes through
            ' ProcessSystemError.
            Try

                'Get Schedule Detail ID Record
                ScheduleDetail = RepositoryInterface.Find(id)

            Catch ex As ModelValidationException

                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                ScheduleDetail = RepositoryInterface.[New]()

            Catch ex As Exception
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                ScheduleDetail = RepositoryInterface.[New]()
            End Try
            If ScheduleDetail IsNot Nothing Then
                ' Falls back to 0 when the row has no program.
                ViewData("ProgramFamilyFeeSchedule") = If(ScheduleDetail.Program IsNot Nothing, ScheduleDetail.Program.FamilyFeeSchedule, 0)
            End If

            ' If the row has no program, the null-conditional gives Nothing and the If yields
            ' False. The RateTypeID client rule is removed only for fee schedule 2 together with
            ' an agency-owned provider. For example, schedule 2 with a non-agency provider keeps
            ' the rule.
            If If(ScheduleDetail.Program?.FamilyFeeSchedule = 2, True, False) AndAlso ProviderAgencyOwned Then

                Dim p As List(Of ModelValidation.ValidationBase) = DirectCast(ViewData.Item("ClientSideValidations"), List(Of ModelValidation.ValidationBase))

                p.Remove(p.Where(Function(e) e.Field = "RateTypeID").FirstOrDefault)

                ViewData("ClientSideValidations") = p
            End If

            Return View(ScheduleDetail)
        End Function

        ''' <summary>
        ''' List View
        ''' </summary>
        ''' <param name="parentId">ID of parent record (optional)</param>
        <HttpGet>
        Public Overrides Function List(Optional parentId As Integer = 0) As ActionResult

            ' Client-side rules are set before the view renders the add and edit controls of the
            ' list.
            Me.SetClientSideValidations()

            CopyTo(TempData, ViewData)

            If ScheduleRepository Is Nothing Then
                ScheduleRepository = CAREDataRepository.ScheduleRepository
            End If

            ViewData("parentId") = parentId
            ViewData("paymentTypeCode") = ControllerContext.RouteData.Values("paymentTypeCode")

            ' ValidatePayments decides whether the view offers changes for this schedule.
            ViewData("AllowChange") = ScheduleRepository.ValidatePayments(parentId)

            ViewData("HasAddRights") = IIf(ScheduleDetailTempRepository.SecurityValidations.HasAddRights(ScheduleDetailTempRepository.CannotAddMessage), 1, 0)

            ' IsAutoSched is read from TempData, so it only has a value if an earlier request
            ' stored one.
            ViewData("IsAutoSched") = TempData("IsAutoSched")

            Return View()
        End Function

        <HttpGet>
        Function ScheduleDetailListContent(ByVal parentId As Integer, ByVal paymentTypeCode As String, ByVal ScheduleDetailView As Integer) As ActionResult

            Me.SetClientSideValidations()

            ViewData("parentId") = parentId
            ViewData("paymentTypeCode") = paymentTypeCode
            TempData("ScheduleDetailView") = ScheduleDetailView
            Dim ScheduleDetailList As List(Of ScheduleDetailTemp) = ScheduleDetailTempRepository.List(parentId, ViewData("paymentTypeCode"))

            Return View("ListContent", ScheduleDetailList)

        End Function

        ''' <summary>
        ''' Show View - Retrieves a single object based on the key ID passed, and displays in the view.
        ''' </summary>
        ''' <param name="id">primary key of item to be shown</param>
        <HttpGet>
        Public Overrides Function Show(id As Integer, Optional parentId As Integer = 0, Optional url As String = "") As System.Web.Mvc.ActionResult

            ' Read-only display of one row, with the rights flags and the fee schedule value the
            ' view needs.
            Dim ScheduleDetailFlag As Boolean = False

            CopyTo(TempData, ViewData)

            ' Client-side rules are built only in non-inline mode.
            If InlineStyleListing = False Then
                Me.SetClientSideValidations()
            End If

            If ScheduleRepository Is Nothing Then
                ScheduleRepository = CAREDataRepository.ScheduleRepository
            End If

            Dim Schedule As Schedule = ScheduleRepository.Find(parentId)

            Dim customFramePropURL = CAREDataRepository.CustomPropsObjectProp("frmSchedule_subDetailEdit", "ProgramID", "Visible")

            If customFramePropURL IsNot Nothing Then
                ViewData("ProgramVisibility_CustomProp") = CBool(customFramePropURL.Value)
            Else
                ViewData("ProgramVisibility_CustomProp") = True
            End If


            ViewData("parentId") = parentId

            ViewData("ProviderID") = ScheduleDetailTempRepository.GetProviderID(parentId)
            ' Written to TempData so that an Edit or Update request that follows can still read
            ' the value.
            TempData("ProviderAgencyOwned") = If(Schedule.Provider IsNot Nothing, Schedule.Provider.AgencyOwnedCenter, False)

            ViewData("AllowChange") = ScheduleRepository.ValidatePayments(parentId)

            ViewData("PaymentTypeCode") = ControllerContext.RouteData.Values("paymentTypeCode")

            If ViewData("PaymentTypeCode") = "02" Then ScheduleDetailFlag = True

            'Get child exceptional/disabled need
            Dim ChildID As Integer = ScheduleDetailTempRepository.GetChildID(parentId)
            '26 /child without Special need

            Dim ChildNeeds = ChildRepository.ChildSpecialNeedsBasedOnScheduleDate(ChildID, Schedule.StartDate, Schedule.StopDate)

            Dim ChildNeedList = (From s In ChildNeeds Where s.SpecialNeed.Code <> "26").ToList


            If ChildNeedList.Count > 0 Then

                ViewData("SpecialNeeds") = True
                ViewData("ExceptionalNeeds") = (ChildNeedList.Exists(Function(e As ChildSpecialNeed) e.SpecialNeedID = 2))
                ViewData("SeverelyHandicapped") = (ChildNeedList.Exists(Function(e As ChildSpecialNeed) e.SpecialNeedID = 4))

            End If

            Dim ScheduleDetail As ScheduleDetailTemp

            ' A failed lookup is replaced with a blank New record after the errors are recorded,
            ' so the Show view always receives a model.
            Try

                'Get Schedule Detail ID Record
                ScheduleDetail = RepositoryInterface.Find(id)

            Catch ex As ModelValidationException

                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                ScheduleDetail = RepositoryInterface.[New]()

            Catch ex As Exception
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                ScheduleDetail = RepositoryInterface.[New]()
            End Try
            If ScheduleDetail IsNot Nothing Then
                Dim pfsOption As String = CAREDataRepository.GetSystemOption("ProgramSource").ToString
                ' The child-level program ID is read on every call. It is used only in the
                ' ProgramSource branch below.
                Dim getProgramID As Integer = ScheduleDetailTempRepository.GetChildProgram(parentId)
                Dim programSource As Program
                Dim programFFSchedule As Integer
                programFFSchedule = 0

                ' When the ProgramSource option is 1, the fee schedule comes from the child-level
                ' program rather than from the row's own program. A missing program or fee schedule gives 0.
                If pfsOption = 1 Then
                    If ProgramRepository Is Nothing Then
                        ProgramRepository = CAREDataRepository.ProgramRepository()
                    End If
                    ' Looked up without a rights check, so the user's program rights do not block
                    ' reading the fee schedule.
                    programSource = ProgramRepository.FindWithoutRightsCheck(getProgramID)
                    programFFSchedule = If(programSource?.FamilyFeeSchedule, 0)
                Else
                    programFFSchedule = If(ScheduleDetail.Program?.FamilyFeeSchedule, 0)
                End If

                ViewData("ProgramFamilyFeeSchedule") = programFFSchedule
            Else
                ' With no row at all, the view gets 0.
                ViewData("ProgramFamilyFeeSchedule") = 0
            End If

            ViewData("ScheduleDetailInfo") = ScheduleDetailTempRepository.AdditionalScheduleDetailData(parentId, ScheduleDetailFlag, ViewData("ScheduleDetailView"))

            ViewData("HasEditRights") = IIf(ScheduleDetailTempRepository.SecurityValidations.HasEditRights(ScheduleDetailTempRepository.CannotEditMessage), 1, 0)

            ViewData("HasDeleteRights") = IIf(ScheduleDetailTempRepository.SecurityValidations.HasDeleteRights(ScheduleDetailTempRepository.CannotDeleteMessage), 1, 0)

            Return View("Show", ScheduleDetail)
        End Function


        ''' <summary>
        ''' Reloads the stored row, binds the posted form onto it, and saves it. Which view or
        ''' redirect follows depends on InlineStyleListing and on where the failure happened.
        ''' </summary>
        Public Overrides Function Update(ByVal id As Integer, form As System.Web.Mvc.FormCollection, Optional parentId As Integer = 0) As System.Web.Mvc.ActionResult

            Me.SetClientSideValidations()
            Dim ScheduleDetailFlag As Boolean = False

            ViewData("PaymentTypeCode") = ControllerContext.RouteData.Values("paymentTypeCode")
            ViewData("ScheduleDetailView") = ControllerContext.RouteData.Values("ScheduleDetailView")

            If ViewData("PaymentTypeCode") = "02" Then ScheduleDetailFlag = True

            If ScheduleRepository Is Nothing Then
                ScheduleRepository = CAREDataRepository.ScheduleRepository
            End If

            Dim Schedule As Schedule = ScheduleRepository.Find(parentId)

            'Get child exceptional/disabled need
            Dim ChildID As Integer = ScheduleDetailTempRepository.GetChildID(parentId)
            '26 /child without Special need

            Dim ChildNeeds = ChildRepository.ChildSpecialNeedsBasedOnScheduleDate(ChildID, Schedule.StartDate, Schedule.StopDate)

            Dim ChildNeedList = (From s In ChildNeeds Where s.SpecialNeed.Code <> "26").ToList

            If ChildNeedList.Count > 0 Then

                ViewData("SpecialNeeds") = True
                ViewData("ExceptionalNeeds") = (ChildNeedList.Exists(Function(e As ChildSpecialNeed) e.SpecialNeedID = 2))
                ViewData("SeverelyHandicapped") = (ChildNeedList.Exists(Function(e As ChildSpecialNeed) e.SpecialNeedID = 4))

            End If


            TempData("ProviderAgencyOwned") = If(Schedule.Provider IsNot Nothing, Schedule.Provider.AgencyOwnedCenter, False)

            ViewData("ScheduleEdited") = True
            Dim customFramePropURL = CAREDataRepository.CustomPropsObjectProp("frmSchedule_subDetailEdit", "ProgramID", "Visible")

            If customFramePropURL IsNot Nothing Then
                ViewData("ProgramVisibility_CustomProp") = CBool(customFramePropURL.Value)
            Else
                ViewData("ProgramVisibility_CustomProp") = True
            End If


            ViewData("HasEditRights") = IIf(ScheduleDetailTempRepository.SecurityValidations.HasEditRights(ScheduleDetailTempRepository.CannotEditMessage), 1, 0)
            ViewData("HasDeleteRights") = IIf(ScheduleDetailTempRepository.SecurityValidations.HasDeleteRights(ScheduleDetailTempRepository.CannotDeleteMessage), 1, 0)

            ViewData("parentId") = parentId
            Me.SetClientSideValidations()
            ' Copies values between ViewData and TempData after both have been filled above, so
            ' anything set earlier in this action is included.
            CopyTo(ViewData, TempData)

            Dim ScheduleDetail As ScheduleDetailTemp

            Dim saveScheduleDetail As New Object

            ' If the stored row cannot be loaded, nothing is saved. A validation failure redirects
            ' to Show in both modes. A system error redirects to Show in non-inline mode and to
            ' Edit in inline mode.
            Try

                'Get Schedule Detail ID Record
                ScheduleDetail = RepositoryInterface.Find(id)

            Catch ex As ModelValidationException

                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                ScheduleDetail = RepositoryInterface.[New]()
                PrimaryRepository.SecurityValidations.CancelValidation = False


                If InlineStyleListing = False Then

                    Dim parameters = New With {.id = id, .parentId = parentId}
                    Return RedirectToAction("Show", parameters)
                Else

                    Dim parameters = New With {.id = id, .parentId = parentId}

                    Return RedirectToAction("Show", parameters)

                End If

            Catch ex As Exception
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                ScheduleDetail = RepositoryInterface.[New]()
                PrimaryRepository.SecurityValidations.CancelValidation = False

                If InlineStyleListing = False Then

                    Dim parameters = New With {.id = id, .parentId = parentId}

                    Return RedirectToAction("Show", parameters)
                Else
                    Dim parameters = New With {.id = id, .parentId = parentId}
                    Return RedirectToAction("Edit", parameters)

                End If


            End Try


            ' The form is bound onto the record just loaded, so fields outside the BindModel
            ' whitelist keep their stored values.
            saveScheduleDetail = ScheduleDetail

            saveScheduleDetail = BindModel(saveScheduleDetail, form)

            Try

                'Update existing object
                saveScheduleDetail = RepositoryInterface.Update(saveScheduleDetail)

                ' Refreshed after the save so that the summary in the Show view reflects the
                ' update.
                ViewData("ScheduleDetailInfo") = ScheduleDetailTempRepository.AdditionalScheduleDetailData(parentId, ScheduleDetailFlag, ViewData("ScheduleDetailView"))

                If InlineStyleListing = False Then
                    DisplayNotice(UpdateSuccessMessage)

                    Dim parameters = New With {.id = saveScheduleDetail.[ID], .parentId = parentId}


                    Return RedirectToAction("Show", parameters)
                Else
                    Return View("Show", saveScheduleDetail)
                End If

            Catch ex As ModelValidationException

                ' On a validation failure the summary is rebuilt and the message is shown. Inline
                ' mode re-renders Edit with the user's values, and the other mode redirects to
                ' Show.
                ProcessValidationErrors(ex, PrimaryRepository)

                Dim errMessage As String = ex.Message

                DisplayNotice(errMessage)

                ViewData("ScheduleDetailInfo") = ScheduleDetailTempRepository.AdditionalScheduleDetailData(parentId, ScheduleDetailFlag, ViewData("ScheduleDetailView"))

                If InlineStyleListing = False Then

                    Dim parameters = New With {.id = saveScheduleDetail.[ID], .parentId = parentId}
                    Return RedirectToAction("Show", parameters)
                Else

                    Return View("Edit", saveScheduleDetail)

                End If


            Catch ex As Exception

                ProcessSystemError(ex)

                If InlineStyleListing = False Then

                    Dim parameters = New With {.id = saveScheduleDetail.[ID], .parentId = parentId}
                    Return RedirectToAction("Show", parameters)
                Else

                    Return View("Edit", saveScheduleDetail)

                End If

            End Try


        End Function

        ''' <summary>
        ''' Builds the criteria form for creating variable schedule rows. An ID above 0 loads that
        ''' row. Otherwise a new row starts with Monday to Friday checked and the child's default
        ''' program.
        ''' </summary>
        Function AutoVarScheduleCriteria(ByVal ID As Integer, ByVal scheduleID As Integer, ByVal PaymentTypeCode As String, ByVal ScheduleDetailView As Integer) As ActionResult
            ViewData("ScheduleID") = scheduleID
            ViewData("PaymentTypeCode") = PaymentTypeCode
            ViewData("ProviderID") = ScheduleDetailTempRepository.GetProviderID(scheduleID)
            ' A blank-named entry is placed first, so the dropdown starts empty. The other rate
            ' types follow, sorted by name in memory after loading.
            Dim listRT As New List(Of RateType)
            listRT.Add(New RateType With {.Name = ""})
            listRT.AddRange(
                    (From rt In CAREDataRepository.Entities.RateTypes
                     Select rt).ToList.OrderBy(Function(n) n.Name)
                    )
            ViewData("RateTypes_Criteria") = listRT

            If ScheduleRepository Is Nothing Then
                ScheduleRepository = CAREDataRepository.ScheduleRepository
            End If
            Dim Schedule As Schedule = ScheduleRepository.Find(scheduleID)
            Dim ScheduleDetail As ScheduleDetailTemp

            If ID > 0 Then
                ScheduleDetail = RepositoryInterface.Find(ID)
            Else
                ScheduleDetail = RepositoryInterface.[New]()

                ScheduleDetail.Monday = True
                ScheduleDetail.Tuesday = True
                ScheduleDetail.Wednesday = True
                ScheduleDetail.Thursday = True
                ScheduleDetail.Friday = True
                ' A missing schedule leaves ProgramID as Nothing, not 0.
                ScheduleDetail.ProgramID = If(Schedule Is Nothing, CType(Nothing, Integer?), Schedule.Child.DefaultProgramID)

            End If

            ViewData("DefaultProgram") = If(Schedule Is Nothing, CType(Nothing, Integer?), Schedule.Child.DefaultProgramID)


            ViewData("ScheduleDetailView") = ScheduleDetailView

            Return View("VariableScheduleCreation", ScheduleDetail)
        End Function

        ''' <summary>
        ''' Only passes the schedule ID to the auto-schedule criteria partial view.
        ''' </summary>
        Function AutoScheduleCriteria(ByVal scheduleID As Integer) As ActionResult
            ViewData("ScheduleID") = scheduleID
            Return View("_AutoSchedCriteria")
        End Function

        ''' <summary>
        ''' Returns the number of rows AutoGenerateSchedule produced as the JSON field result. GET
        ''' is allowed.
        ''' </summary>
        Function GenerateAutoSchedule(ByVal scheduleID As Integer) As JsonResult
            Dim Numberofrecords As Integer = ScheduleDetailTempRepository.AutoGenerateSchedule(scheduleID)
            Return Json(New With {.result = Numberofrecords}, JsonRequestBehavior.AllowGet)
        End Function

        <HttpPost>
        Function GenerateVarSchedule(ByVal form As System.Web.Mvc.FormCollection) As JsonResult
            Dim id As String = form.Item("ScheduleID")
            Dim ExceptionMessage As String = ""
            If ScheduleRepository Is Nothing Then
                ScheduleRepository = CAREDataRepository.ScheduleRepository
            End If
            Dim sch As Schedule = ScheduleRepository.Find(id)
            Try
                If form.Item("CreateScheduleAlerts") = 1 Then
                    ' Existing notes get a space and then the alert text. For example, "A" plus
                    ' alert "B" gives "A B". With no existing notes, the alert text alone is
                    ' stored, and an empty alert becomes "".
                    sch.ProviderPaymentNotes = If(sch.ProviderPaymentNotes IsNot Nothing, (sch.ProviderPaymentNotes + " " + Utilities.DefaultIfEmpty(form.Item("ScheduleAlerts"), "")), Utilities.DefaultIfEmpty(form.Item("ScheduleAlerts"), ""))
                    ScheduleRepository.UpdateCertificateNotes(sch)
                End If
            Catch ex As ModelValidationException
                ExceptionMessage = ex.Message
            Catch ex As Exception
                ExceptionMessage = ex.Message
            End Try

            Return Json(New With {.[error] = ExceptionMessage}, JsonRequestBehavior.AllowGet)
        End Function

        <System.Web.Mvc.HttpGet>
        Function GetChildSchoolHours(ByVal scheduleID As Integer) As JsonResult

            If ScheduleRepository Is Nothing Then
                ScheduleRepository = CAREDataRepository.ScheduleRepository
            End If

            ' The school-hours value for the schedule is returned as the JSON field schoolHoursID.
            Dim scheduleHours As Integer = ScheduleRepository.ChildSchoolHours(scheduleID)
            Return Json(New With {.schoolHoursID = scheduleHours}, JsonRequestBehavior.AllowGet)

        End Function

        ''' <summary>
        ''' Renders the rate book items that match the given criteria. The count and missing-data
        ''' flags tell the view how the lookup went.
        ''' </summary>
        <HttpGet>
        Function QuickPickScheduleRateBook(ScheduleID As Integer?, RateTypeID As Integer?, Payment As Boolean?, Weekend As Boolean?, Evening As Boolean?, SpecialNeeds As Boolean?, ProgramID As Integer?, PaymentTypeCode As String) As ActionResult

            Dim scheduleRateBookItems As List(Of ScheduleRateBookItem)

            scheduleRateBookItems = ScheduleDetailTempRepository.QuickPickScheduleRateBook(ScheduleID, RateTypeID, Payment, Weekend, Evening, SpecialNeeds, ProgramID, PaymentTypeCode)

            ' With exactly one item, the count comes from that item's RecordCount, not the list
            ' size. With any other number of items, the list size is used and both missing-data
            ' flags stay 0.
            ViewData("Count") = If(scheduleRateBookItems.Count = 1, scheduleRateBookItems(0).RecordCount, scheduleRateBookItems.Count)
            ' The key is spelled "MissingChilgAge", so the view must read that exact spelling.
            ViewData("MissingChilgAge") = If(scheduleRateBookItems.Count = 1, If(scheduleRateBookItems(0).MissingChildAge, 1, 0), 0)
            ViewData("MissingRateType") = If(scheduleRateBookItems.Count = 1, If(scheduleRateBookItems(0).MissingRateType, 1, 0), 0)
            ViewData("IsPaymentView") = Payment

            Return View(scheduleRateBookItems)

        End Function

        <System.Web.Mvc.HttpGet>
        Function RateBookDetailRate(ByVal RateBookDetailID As Integer, ByVal RatetypeID As Integer, ByVal StartAge As Decimal, ByVal StopAge As Decimal) As JsonResult

            If RateBookRepository Is Nothing Then
                RateBookRepository = CAREDataRepository.RateBookRepository
            End If

            Dim rateDetail As RateBookDetailRate = RateBookRepository.DetailRate(RateBookDetailID, RatetypeID, StartAge, StopAge)

            Return Json(New With {.RateTypeID = rateDetail.RateTypeID, .FullTimeRate = rateDetail.FullTimeRate, .PartTimeRate = rateDetail.PartTimeRate, .FullFeeRate = rateDetail.FullFeeRate, .RateBookDetailID = rateDetail.RateBookDetailID}, JsonRequestBehavior.AllowGet)

        End Function

        <HttpPost>
        Function SaveScheduleChanges(parentId As Integer?, ScheduleDetailView As Integer, RegularCertificateNotes As String, VacationCertificateNotes As String, ScheduleAlerts As String) As JsonResult
            Dim Err As String

            Try

                If ScheduleRepository Is Nothing Then

                    ScheduleRepository = CAREDataRepository.ScheduleRepository()

                End If

                Dim Schedule As Schedule = ScheduleRepository.Find(parentId)

                Schedule.CertificationNoteRegular = RegularCertificateNotes

                Schedule.CertificationNoteVacation = VacationCertificateNotes

                ' The alerts are appended on a new line after any existing notes. For example,
                ' notes "A" plus alerts "B" gives "A", a line break, then "B".
                Schedule.ProviderPaymentNotes = If(Schedule.ProviderPaymentNotes IsNot Nothing, (Schedule.ProviderPaymentNotes & Environment.NewLine & ScheduleAlerts), ScheduleAlerts)

                ScheduleRepository.UpdateCertificateNotes(Schedule)

                ' The detail rows are moved only after the note update call returns without an
                ' exception.
                ScheduleDetailTempRepository.MoveFromTemp(parentId)

                DisplayNotice("The schedule was successfully updated!")

                TempData("ScheduleException") = False

                Err = "The schedule was successfully updated!"

            Catch ex As ModelValidationException

                ProcessValidationErrors(ex, PrimaryRepository)

                Dim errMessage As String = ex.Message

                DisplayNotice(errMessage)

                TempData("ScheduleException") = True

                Err = ex.Message

            End Try

            Return Json(New With {.msg = Err}, System.Web.Mvc.JsonRequestBehavior.AllowGet)

        End Function

        ''' <summary>
        ''' Renders the variable schedule selection view with no model.
        ''' </summary>
        Function VariableScheduleSelection() As System.Web.Mvc.ActionResult

            Return View()

        End Function

        ''' <summary>
        ''' Returns the schedule's average weekly hours, the evening and weekend percentage, and the
        ''' RMR exceptions as JSON.
        ''' </summary>
        Function CalculateTotals(scheduleID As Integer, paymentTypeCode As String) As JsonResult
            If ScheduleRepository Is Nothing Then
                ScheduleRepository = CAREDataRepository.ScheduleRepository
            End If
            Dim AverageWeeklyHours As Decimal

            AverageWeeklyHours = ScheduleRepository.CalculateTotalWeeklyHours(scheduleID, paymentTypeCode, True)

            ' The same average is passed for both hour arguments. The result is a list from which
            ' one entry is chosen by payment type below.
            Dim EWPercent As List(Of Decimal) = ScheduleRepository.CalculateEveningWeekendPercentage(scheduleID, AverageWeeklyHours, AverageWeeklyHours, True)

            ' The string code is compared with 0 through VB's numeric conversion. For example, "0"
            ' selects EWPercent(0), and "02" converts to 2 and selects EWPercent(1).
            Dim EWP As Decimal = If(paymentTypeCode = 0,
                EWPercent(0),
                    EWPercent(1)
                    )
            ' Built directly over the same entity context, with the current user's name.
            Dim repoRMR As CAREData.ValidateRMR = New CAREData.ValidateRMR(CAREDataRepository.Entities, User.Identity.Name)
            Dim datarmr As List(Of CAREData.RMRException) = repoRMR.ValidateRMR(scheduleID, True)

            ' The array grows by one slot per exception through ReDim Preserve. When there are no
            ' exceptions it stays Nothing, and Exceptions serializes as null.
            Dim rmr() As Object
            Dim i As Byte = 0

            For Each rm In datarmr

                ReDim Preserve rmr(i)

                ' Only the detail ID, care time code and market rate of each exception are sent to
                ' the client.
                rmr(i) = New With {
                    .ScheduleDetailID = rm.ScheduleDetailID,
                    .CareTimeCode = rm.CareTimeCode,
                    .MarketRate = rm.MarketRate
                }

                i += 1

            Next


            ' Json is called without AllowGet, so MVC refuses to return this result for a GET
            ' request.
            Return Json(New With {
                .TotalWeeklyHours = AverageWeeklyHours,
                .EveningWeekendPercentage = EWP,
                .Exceptions = rmr
            })
        End Function

    End Class

End Namespace

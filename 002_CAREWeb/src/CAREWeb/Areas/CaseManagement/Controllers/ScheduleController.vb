' Drives the screens and AJAX calls for schedule records: the add, create, show and update forms,
' the dashboard and enrollment tabs, copying a schedule, and many JSON checks. OnActionExecuting
' runs before every action. It builds the data repository for the signed-in user, creates the
' schedule, provider and child repositories for the requested id, and fills the ViewData that all
' dashboard views share. Most actions then delegate to ScheduleRepository and wrap the result in a
' view or in JSON. Create hands an effective date, an NOA template count and a RedirectFromCreate
' flag through TempData to the Show or Dashboard request after the redirect, and
' SetPrimaryProvider runs there only when that flag is true. When Find or New throws a
' ModelValidationException, most actions set SecurityValidations.CancelValidation and build a
' blank Schedule, so a view still renders.
Imports CAREWeb.Utilities
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports log4net
Imports System.Data
Imports System.Data.Entity
Imports System.Data.Entity.Core.EntityClient
Imports System.IO
Imports CAREData.Utilities
Imports CAREData.GlobalizationConstants
Imports System.Web
Imports System.Web.Mvc
Imports CAREWeb.Validation

Namespace CAREWeb.Areas.CaseManagement.Controllers
    Public Class ScheduleController
        Inherits EntityController(Of Schedule)

        ''' <summary>
        ''' Rebuilt in OnActionExecuting for the id of the current request, so every action works
        ''' against that schedule's repository.
        ''' </summary>
        Dim ScheduleRepository As CAREData.ScheduleRepository
        Dim ProviderRepository As ProviderRepository
        Dim ProviderClassroomRepository As ProviderClassroomRepository
        Dim ChildRepository As ChildRepository
        ''' <summary>
        ''' Null until Add needs it; Add then creates it on first use instead of doing so in
        ''' OnActionExecuting.
        ''' </summary>
        Public ChildSpecialNeedRepository As ChildSpecialNeedRepository
        ''' <summary>
        ''' Created on first use by Enrollment or SaveAllDetail, the only actions that stage detail
        ''' rows in the temp table.
        ''' </summary>
        Dim ScheduleDetailTempRepository As ScheduleDetailTempRepository
        Private ProgramRepository As ProgramRepository


        ''' <summary>
        ''' Created once in the constructor. OnActionExecuting, CopySchedule and
        ''' CopyScheduleCriteria append rules to it, and its ClientSideValidations output goes to
        ''' the view.
        ''' </summary>
        Public Validator As CriteriaValidator


        ''' <summary>
        ''' Prepares the repositories, validators, messages and shared ViewData that every action on
        ''' this controller expects. It must finish before any action body runs. Exceptions from the
        ''' record lookups for an existing id are reported through ProcessValidationErrors or
        ''' ProcessSystemError instead of being thrown, so the action still runs.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)

            Me.CAREDataRepository = New CAREDataRepository(Me._CAREContext, Me.User.Identity.Name)

            ' A route id that is absent converts to 0, so the id is then read from the query
            ' string instead; a result of 0 means no existing schedule.
            Dim id As Integer = CType(filterContext.RouteData.Values("id"), Integer)

            If id = 0 Then
                id = CType(filterContext.HttpContext.Request.QueryString("id"), Integer)
            End If


            ' Only the schedule repository is bound to the requested id; the provider and child
            ' repositories are created with 0 and are used through Find.
            ScheduleRepository = CAREDataRepository.ScheduleRepository(id)
            ProviderRepository = CAREDataRepository.ProviderRepository(0)
            ChildRepository = CAREDataRepository.ChildRepository(0)


            ' Makes the schedule repository the base controller's primary repository, which the
            ' actions later reach through PrimaryRepository and RepositoryInterface.
            SetPrimaryRepository(ScheduleRepository)

            'Add all Entity Validators
            Me.AddValidator(ScheduleRepository.ScheduleValidator)

            Me.CreateSuccessMessage = "The schedule record was successfully created."
            Me.DeleteSuccessMessage = "The schedule record was successfully deleted."
            Me.UpdateSuccessMessage = "The schedule record was successfully updated."

            'Populate ViewData with security information for all views displayed within the 
            'Schedule Dashboard
            Dim SubFormList As New List(Of String)
            ' Names every sub-form and report shown inside the schedule dashboard, so the rights
            ' for all of them are loaded in one FindAllObjectRights call and handed to the views
            ' together.
            SubFormList.Add("ScheduleForm")
            SubFormList.Add("ScheduleComplianceForm")
            SubFormList.Add("ScheduleRates")
            SubFormList.Add("ProviderOnScheduleForm")
            SubFormList.Add("ScheduleClassroomForm")
            SubFormList.Add("Schedule_subDetailEditForm")
            SubFormList.Add("ScheduleCopyForm")
            SubFormList.Add("Schedule_subInvoiceForm")
            SubFormList.Add("ContractingDataReport")
            SubFormList.Add("AttendanceSheetReport")
            ' The views read these rights from ViewData("SubFormSecurity") to decide which
            ' sub-forms they may show or edit.
            Dim SubFormSecurity = CAREDataRepository.SecurityRepository.FindAllObjectRights(SubFormList)

            ViewData("SubFormSecurity") = SubFormSecurity

            ' Get Unsaved Data Warning option from the Database
            ViewData("UnsavedDataWarningOpt") = DefaultIfEmpty(New DatabaseUtilities(CType(ScheduleRepository.Entities.Connection, EntityConnection)).GetSystemOption("SaveDataNotification"), 0)

            'Add the client-side validations for the Schedule Form
            Validator.Validations.Add(New ValidateNotEmptyListItem("ScheduleID", "You must enter a schedule ID."))
            ' Together with the not-empty rule above, the schedule ID field must be present and
            ' must parse as an integer before the client submits the form.
            Validator.Validations.Add(New ValidateInteger("ScheduleID", "A valid schedule ID is required."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            ' Default to the (old) schedule detail view that shows classroom information.
            ViewData("ScheduleDetailView") = 0

            ' Record-specific ViewData is filled only for an existing schedule; for a new record
            ' (id 0) these keys stay unset, apart from the detail-view default of 0.
            If id > 0 Then
                Try
                    Dim schedule As Schedule = ScheduleRepository.Find(id)
                    ' When the schedule's provider is an agency-owned center, the dashboard
                    ' switches to detail view 1; otherwise it keeps the default of 0.
                    Dim theProvider As Provider = ProviderRepository.Find(schedule.ProviderID)
                    If theProvider.AgencyOwnedCenter Then
                        ViewData("ScheduleDetailView") = 1
                    End If
                    ' Set the notifications count (for display / access under the Data tab).
                    ViewData("ScheduleNotifications") = ScheduleRepository.Notifications(id)

                    ' Looks up the primary specialist for the family of the schedule's child,
                    ' going from schedule to child to FamilyID.
                    Dim primaryFamily = schedule.Child.FamilyID
                    Dim FamilyRep = CAREDataRepository.FamilyRepository(0)
                    Dim PrimarySpec = FamilyRep.FamilyPrimarySpecilaist(primaryFamily)
                    ViewData("Specialist") = PrimarySpec

                Catch ex As ModelValidationException
                    ProcessValidationErrors(ex, ScheduleRepository)
                    DisplayNotice(ex.Message)
                Catch ex As Exception
                    ProcessSystemError(ex)
                End Try

            End If

            ' The parentId route value is a child ID. When it is positive, that child is loaded;
            ' otherwise an empty Child is supplied so views can read its properties without a null
            ' check.
            Dim intParentId As Integer = CType(ControllerContext.RouteData.Values("parentId"), Integer)

            ViewData("parentId") = intParentId

            If intParentId > 0 Then
                ViewData("Child") = ChildRepository.Find(intParentId)
            Else
                ViewData("Child") = New Child
            End If

            ViewData("UserAgent") = Request.Headers("User-Agent")

            ' The base implementation runs only after all the repositories and ViewData above are
            ' in place.
            MyBase.OnActionExecuting(filterContext)

        End Sub

        ''' <summary>
        ''' The validator must exist before OnActionExecuting adds rules to it.
        ''' </summary>
        Public Sub New()
            Me.Validator = New CriteriaValidator
        End Sub

        ''' <summary>
        ''' Strips line breaks from the provider payment notes, then copies only the fields named in
        ''' PropertyList from the posted form onto the schedule. The form must include a
        ''' ProviderPaymentNotes field, because Replace is called on its value.
        ''' </summary>
        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object

            Dim editEntity As Schedule = CType(entityRecord, Schedule)

            '' We must remove the linebreaks before binding the data
            form("ProviderPaymentNotes") = form("ProviderPaymentNotes").Replace(vbCr, "").Replace(vbLf, "")
            ' Both the placeholder prompt text and an empty string become Nothing, so neither is
            ' saved as a note. For example, "Paid\r\nlate" is stored as "Paidlate", and the
            ' unchanged prompt is stored as no note at all.
            form("ProviderPaymentNotes") = If(form("ProviderPaymentNotes") = "[Enter notes for Provider Payment here...]", Nothing, DefaultIfEmpty(form("ProviderPaymentNotes"), Nothing))


            ' This list of allowed fields keeps every other posted value from being bound onto the
            ' schedule.
            PropertyList.Add("ChildID")
            PropertyList.Add("ProviderID")
            PropertyList.Add("StartDate")
            PropertyList.Add("StopDate")
            PropertyList.Add("ReferenceNumber")
            PropertyList.Add("AgeGroupID")
            PropertyList.Add("BillingCategoryID")
            PropertyList.Add("ClassroomID")
            PropertyList.Add("ScheduleStatusID")
            PropertyList.Add("Memo")
            PropertyList.Add("ProviderPaymentNotes")
            PropertyList.Add("Related")
            PropertyList.Add("PayEnrolled")
            PropertyList.Add("AgencyOwnedCenter")
            PropertyList.Add("SiblingDiscount")
            PropertyList.Add("PayActual")
            PropertyList.Add("UseCurrentDate")
            PropertyList.Add("PrimaryProvider")
            PropertyList.Add("PayFamily")
            PropertyList.Add("Premium")
            PropertyList.Add("IncludeInProjection")
            PropertyList.Add("IncludeInFamilyFee")
            PropertyList.Add("SpecialNeedsRMRMultiplier")
            PropertyList.Add("ProviderName")
            PropertyList.Add("AVS_ECCBReferralNo")

            ' editEntity and entityRecord refer to the same object, so both branches return that
            ' instance. The result of TryUpdateModel only decides whether the success notice is
            ' shown, and any model-state errors stay available to the view.
            If TryUpdateModel(editEntity, PropertyList.ToArray, form.ToValueProvider) Then

                'Return the model object
                Dim SuccessMessage As String = "The schedule was successfully updated!"
                DisplayNotice(SuccessMessage)

                Return editEntity
            Else
                Return entityRecord
            End If
        End Function

        ''' <summary>
        ''' New schedule IDs come from the next value of the ScheduleID sequence that the base
        ''' GetNextID reads.
        ''' </summary>
        Public Overrides Function GetNewID() As Integer
            Return GetNextID("ScheduleID")
        End Function

        ''' <summary>
        ''' Builds the empty Add form, optionally prefilled for a child. New schedules default to
        ''' being included in the family fee and in projections. The special-needs RMR multiplier is
        ''' switched on only when the system default option is on and the child has a recorded
        ''' special need.
        ''' </summary>
        Public Overrides Function Add() As ActionResult
            CustomPropertyObjectName = "ScheduleInformationForm"
            SetClientSideValidations()

            ' CInt of a missing route value gives 0, which selects the branch with no child.
            Dim parentId As Integer = CInt(Me.ControllerContext.RouteData.Values("parentId"))
            Dim specialNeedsRMRMultiplier As Boolean
            Dim defaultSpecialNeedOptionOn As Boolean = ScheduleRepository.DefaultSpecialNeedOptionOn

            ViewData("parentId") = parentId
            ViewData("UserID") = ScheduleRepository.UserID
            ViewData("SyncRateBookOption") = ScheduleRepository.SyncRateBookOption()
            ViewData("GAINEnhanceOption") = ScheduleRepository.GAINNumberEnhanceOption

            ViewData("HasStartDateLockedBy8501") = 0

            ' Created on first use; it is needed only to check the child's special needs.
            If ChildSpecialNeedRepository Is Nothing Then ChildSpecialNeedRepository = CAREDataRepository.ChildSpecialNeedRepository(0)

            Dim newView As Schedule

            'Prepopulate the Schedule's Child if a childId is given
            Try
                If parentId > 0 Then
                    ViewData("Child") = ChildRepository.Find(parentId)
                    ' ViewData holds an Object, so ID is read late-bound from the Child stored on
                    ' the line above.
                    specialNeedsRMRMultiplier = ChildSpecialNeedRepository.HasSpecialNeeds(ViewData("Child").ID)
                Else
                    ViewData("Child") = New Child
                End If

                ' Passing 0 as the schedule ID asks the repository whether a reference number is
                ' required for a new schedule for this child.
                ViewData("RequireRefNumber") = ScheduleRepository.RequireReferenceNumber(0, parentId)
                ViewData("ChildEnrolledSysOpt") = ScheduleRepository.RequireChildEnrolledDatePopulation()

                ' The two True defaults are set only on this path; the fallback entity created in
                ' the Catch block keeps whatever New gives it.
                newView = Me.RepositoryInterface.New()
                newView.IncludeInFamilyFee = True
                newView.IncludeInProjection = True

            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, Me.PrimaryRepository)

                'In normal operation, any call to New() will also call RefreshSecurityRights, which
                'performs security checks on the called record.  However, if the New() call fail
                'before it can execute the refresh step, we must call it here so that appropriate
                'record-level security can be applied to this record.
                Me.PrimaryRepository.SecurityValidations.CancelValidation = True
                ' With CancelValidation set, New is called again so that the view still receives a
                ' record; CancelValidation stays True for the rest of this request.
                newView = Me.RepositoryInterface.New()
            End Try

            ' specialNeedsRMRMultiplier is False unless a child was given and has special needs,
            ' so both conditions must hold.
            If defaultSpecialNeedOptionOn Then
                If specialNeedsRMRMultiplier Then
                    newView.SpecialNeedsRMRMultiplier = True
                End If
            End If

            Return View(newView)

        End Function

        'This should NOT be used when creating an Schedule record from MSBS Enrollment because of the Schedule-Family-TempTable.
        Public Overrides Function Create(ByVal form As FormCollection) As ActionResult
            ' Picks the NOA effective date from the posted StartDate, else the StopDate, else
            ' today. For example, an empty StartDate with a StopDate of 6/30 gives 6/30. The date
            ' goes into TempData so that Show or Dashboard can still read it after the redirect.
            ' The NOA template count for category "02" is computed by calling this controller's
            ' NOATemplateCount action and reading count from its JSON data.
            Const TempDataMinimumDateKeyName = "EffectiveDate"
            Dim tempDataMinimumDate As DateTime

            If form("StartDate") <> "" Then
                tempDataMinimumDate = CDate(form("StartDate"))

            ElseIf form("StopDate") <> "" Then
                tempDataMinimumDate = CDate(form("StopDate"))

            Else
                tempDataMinimumDate = DateTime.Today()
            End If
            TempData(TempDataMinimumDateKeyName) = tempDataMinimumDate

            ' This will redirect and provide an effective date for NOA generation during the create process for 
            ' New Enrollment Selection.

            TempData("NOATemplateCount") = NOATemplateCount(CInt(form("ChildID")), tempDataMinimumDate, "02").Data.count

            ' Get NOA Generation Option
            TempData("RedirectFromCreate") = True

            ' Set again here because a failed create redisplays the Add view, which reads this
            ' option.
            ViewData("SyncRateBookOption") = ScheduleRepository.SyncRateBookOption()

            CustomPropertyObjectName = "ScheduleInformationForm"
            SetClientSideValidations()

            Dim newEntity As Schedule
            Dim schedule As Schedule = New Schedule
            Dim newScheduleID As Integer

            ' Creating the blank entity runs security validation. If that validation throws, it is
            ' switched off for one retry and then switched back on, so the later Create call is
            ' still checked.
            Try
                newEntity = Me.RepositoryInterface.New()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, Me.PrimaryRepository)
                Me.PrimaryRepository.SecurityValidations.CancelValidation = True

                newEntity = Me.RepositoryInterface.New()
                Me.PrimaryRepository.SecurityValidations.CancelValidation = False
            End Try

            schedule = newEntity
            ' ProviderName is also in PropertyList, so BindModel may overwrite it with the same
            ' posted value.
            schedule.ProviderName = form("ProviderName")
            schedule = CType(BindModel(schedule, form), Schedule)

            newScheduleID = 0

            Try
                ' The repository returns the saved schedule, whose ID is then used for the
                ' redirect.
                schedule = Me.RepositoryInterface.Create(schedule)

                ' The posted flag is compared with 1 after VB converts the string, so the child's
                ' enrolled date is updated only after the schedule has been saved.
                If form("UpdateChildEnrolledDate") = 1 Then
                    ChildRepository.UpdateEnrolledDate(form("ChildID"))
                End If

                newScheduleID = schedule.ID
                DisplayNotice(CreateSuccessMessage)

                ' The TempData values set above survive this redirect into Show, which uses
                ' RedirectFromCreate to set the primary provider.
                Return RedirectToAction("Show", New With {.id = newScheduleID})

            Catch ex As ModelValidationException
                ' On a validation failure the Add view is shown again with the bound values. The
                ' provider and child are reloaded so the child, provider and GAIN pulldowns can
                ' render.
                ProcessValidationErrors(ex, Me.PrimaryRepository)
                DisplayNotice(ex.Message)

                Dim provider As Provider = ProviderRepository.Find(form("ProviderID"))

                'Set up child providers pulldown menu
                ViewData("Child") = ChildRepository.Find(form("ChildID"))
                ViewData("GAINEnhanceOption") = ScheduleRepository.GAINNumberEnhanceOption
                schedule.Provider = provider

                Return View("Add", schedule)

            Catch ex As Exception
                ' Any other error is shown as the summary on the Add view, without the child or
                ' provider lookups done for validation failures.
                ViewData("ErrorSummary") = ex.Message
                Return View("Add", schedule)
            End Try

        End Function


        ''' <summary>
        ''' Copies the Create values that were carried in TempData into ViewData, loads the option
        ''' flags the Show view needs, and sets the primary provider on the first Show after a
        ''' create. Any error shows a notice and a blank schedule with security validation turned
        ''' off.
        ''' </summary>
        Public Overrides Function Show(ByVal id As Integer) As ActionResult

            ViewData("EffectiveDate") = TempData("EffectiveDate")
            ViewData("NOATemplateCount") = TempData("NOATemplateCount")

            ViewData("RedirectFromCreate") = TempData("RedirectFromCreate")


            Try
                ViewData("UserID") = ScheduleRepository.UserID
                ViewData("GAINEnhanceOption") = ScheduleRepository.GAINNumberEnhanceOption
                ViewData("SyncRateBookOption") = ScheduleRepository.SyncRateBookOption()
                ViewData("RequireRefNumber") = ScheduleRepository.RequireReferenceNumber(id, 0)
                ViewData("ChildEnrolledSysOpt") = ScheduleRepository.RequireChildEnrolledDatePopulation()
                ' The flag returned here tells the view whether the start date is locked by a
                ' family-level rule for this schedule.
                ViewData("HasStartDateLockedBy8501") = ScheduleRepository.ValidateStartDateByFamily8501Lock(id)

                ' RedirectFromCreate is True only when this request follows Create, because Update
                ' writes False into TempData.
                If CBool(TempData("RedirectFromCreate")) Then
                    ScheduleRepository.SetPrimaryProvider(id)
                End If

                CustomPropertyObjectName = "ScheduleInformationForm"


                ' The base Show loads the record and renders it under the ScheduleInformationForm
                ' custom properties set just above.
                Return MyBase.Show(id)

            Catch ex As Exception
                DisplayNotice(ex.Message)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                Dim newview As Schedule = Me.RepositoryInterface.New()
                Return View("Show", newview)
            End Try

        End Function


        ''' <summary>
        ''' Loads the stored schedule, records its original child, family and provider on the
        ''' repository, and decides from the payment history how much of the form may be applied. It
        ''' then saves the schedule and redirects to Show. A payment notice replaces the success
        ''' message, and in that case the primary provider is not reset.
        ''' </summary>
        Public Overrides Function Update(ByVal id As Integer, ByVal form As FormCollection) As ActionResult

            CustomPropertyObjectName = "ScheduleInformationForm"
            SetClientSideValidations()

            ' Clearing this flag keeps the following Show from treating the request as a fresh
            ' create and calling SetPrimaryProvider a second time.
            TempData("RedirectFromCreate") = False
            ViewData("SyncRateBookOption") = ScheduleRepository.SyncRateBookOption()

            Dim updatedentity As Object = New Object
            Dim entity As Schedule

            Try
                entity = Me.RepositoryInterface.Find(id)


            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, Me.PrimaryRepository)
                Me.PrimaryRepository.SecurityValidations.CancelValidation = True

                entity = Me.RepositoryInterface.New()
                Me.PrimaryRepository.SecurityValidations.CancelValidation = False
                Return View("Show", entity)

            Catch ex As Exception
                ProcessSystemError(ex)
                Me.PrimaryRepository.SecurityValidations.CancelValidation = True

                entity = Me.RepositoryInterface.New()
                Me.PrimaryRepository.SecurityValidations.CancelValidation = False
                Return View("Show", entity)

            End Try

            updatedentity = entity


            ' The original values are stored before any form binding, so the repository still
            ' holds the pre-edit child, family and provider when Update runs.
            ScheduleRepository.OriginalChildID = entity.ChildID
            ScheduleRepository.OriginalFamilyID = entity.Child.FamilyID
            ScheduleRepository.OriginalProviderID = entity.ProviderID

            Dim PaymentSubmittedMsg As String = ""


            ''values of PaymentSubmitted indicate how the payment history will affect entry of the field.
            '' 0  no restrictions on field change
            '' 1 field may not be changed
            '' 2  field may be changed to a later date
            '' 3 field may be changed to a later date
            'Check stopdate against related payments
            Dim PaymentSubmitted As Integer = 0

            ' The payment check runs only when the PreventChangesPostPaymentSubmit system option
            ' is on; otherwise PaymentSubmitted stays 0 and every field is bound.
            If CBool(CAREDataRepository.GetSystemOption("PreventChangesPostPaymentSubmit")) Then
                ' With a posted stop date, the repository grades that date against the paid
                ' history and can return any code from 0 to 3. Without one, the result is just 1
                ' when payments exist and 0 when none do.
                If (Not (form("StopDate") Is Nothing)) And (form("StopDate") <> "") Then
                    PaymentSubmitted = ScheduleRepository.PaymentSubmittedForSched(entity.ID, CDate(DefaultIfEmpty(form("StopDate"), Nothing)))
                Else
                    PaymentSubmitted = IIf(ScheduleRepository.PaymentSubmitted(entity.ID), 1, 0)
                End If


                ' Only codes 1 and 3 produce a notice; codes 0 and 2 leave the message empty.
                Select Case PaymentSubmitted
                    Case 1
                        PaymentSubmittedMsg = PaymentSubmittedMsg & "Payments for this schedule have been submitted.  You cannot make any further edits except for the reference # and schedule stop date fields."
                    Case 3
                        PaymentSubmittedMsg = PaymentSubmittedMsg & "Stop date must be on or after the latest service date for all payments made for this schedule."
                    Case Else

                End Select
            End If

            ' Code 0 binds every allowed field, and code 1 applies only the stop date and
            ' reference number. Codes 2 and 3 apply nothing from the form. For example, a return
            ' of 3 saves the stored schedule unchanged and shows the stop-date notice instead of
            ' the success message.
            Select Case PaymentSubmitted
                Case 0
                    updatedentity = BindModel(entity, form)
                Case 1
                    ' updatedentity is typed Object, so these property sets are late-bound. An
                    ' empty stop date is stored as Nothing.
                    updatedentity.StopDate = If(form("StopDate") = "", Nothing, form("StopDate"))
                    ' The posted reference number is kept only when the posted provider matches
                    ' the stored one; otherwise the old reference number is kept.
                    updatedentity.ReferenceNumber = If(CDbl(form("ProviderID")) = entity.ProviderID, form("ReferenceNumber"), entity.ReferenceNumber) 'This line to store entry regardless of availability
            End Select

            Try
                ' The id is read from the route before saving, so the redirect goes back to the
                ' same schedule.
                Dim temp As Integer = CInt(Url.RequestContext.RouteData.Values("id"))
                updatedentity = Me.RepositoryInterface.Update(CType(updatedentity, Schedule))
                If form("UpdateChildEnrolledDate") = 1 Then
                    ChildRepository.UpdateEnrolledDate(form("ChildID"))
                End If

                If PaymentSubmittedMsg = "" Then
                    ' added to set primary provider 
                    ScheduleRepository.SetPrimaryProvider(id)
                    DisplayNotice(UpdateSuccessMessage)
                Else
                    DisplayNotice(PaymentSubmittedMsg)
                End If

                Return RedirectToAction("Show", New With {.id = temp})

            Catch ex As ModelValidationException
                ' On a validation failure the Show view receives the partly bound entity, so the
                ' user's entries are kept on screen.
                ViewData("ErrorSummary") = ex.Message

                ProcessValidationErrors(ex, Me.PrimaryRepository)
                DisplayNotice(ex.Message)

                ViewData("GAINEnhanceOption") = ScheduleRepository.GAINNumberEnhanceOption
                Return View("Show", updatedentity)

            Catch ex As Exception
                ProcessSystemError(ex)
                Return View("Show", updatedentity)
            End Try


        End Function

        ''' <summary>
        ''' Finds a schedule by ID and redirects to the tab the user came from, working out that tab
        ''' and a fallback id from the referrer URL's segments. If no schedule has that ID, a notice
        ''' is shown and the redirect uses the id parsed from the referrer instead.
        ''' </summary>
        <HttpPost>
        Public Function LookupID(ByVal scheduleID As Integer) As ActionResult
            Dim tabAction As String
            Dim parentID As Integer
            Dim urlSegmentArray() As String = Request.UrlReferrer.Segments

            'If the source is coming from Enrollment (MSBS):
            If urlSegmentArray.ToList.IndexOf("Enrollment/") >= 0 Then
                Dim enrollmentModuleLocation As Integer = urlSegmentArray.ToList.IndexOf("Enrollment/")
                tabAction = "Enrollment"
                If IsNumeric(urlSegmentArray(urlSegmentArray.Length - (enrollmentModuleLocation - 1)).Replace("/", "")) Then
                    parentID = urlSegmentArray(urlSegmentArray.Length - (enrollmentModuleLocation - 1)).Replace("/", "")
                End If
            Else
                ' For other referrers such as /CaseManagement/Schedule/Dashboard/15, the
                ' next-to-last segment gives the action "Dashboard" and a numeric last segment
                ' gives parentID 15.
                tabAction = urlSegmentArray(urlSegmentArray.Length - 2).Replace("/", "")
                If IsNumeric(urlSegmentArray(urlSegmentArray.Length - 1).Replace("/", "")) Then
                    parentID = urlSegmentArray(urlSegmentArray.Length - 1).Replace("/", "")
                End If
            End If

            ' Schedule and Add are not tabs that can show an existing record, so both redirect to
            ' Show.
            If tabAction = "Schedule" Or tabAction = "Add" Then
                tabAction = "Show"
            End If

            Try
                Dim sched As Schedule = ScheduleRepository.Find(scheduleID)
                ' The repository returns an entity with ID 0 when nothing matches, so the redirect
                ' falls back to the schedule from the referrer.
                If sched.ID = 0 Then
                    scheduleID = parentID
                    DisplayNotice("The schedule you searched for was not found.")
                End If


            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, ScheduleRepository)
            Catch ex As Exception
                ProcessSystemError(ex)
            End Try

            ' Enrollment also needs the detail view, which is taken from the referrer's last
            ' segment, and InitialLoad is set so Enrollment picks the view from the provider type.
            If urlSegmentArray.ToList.IndexOf("Enrollment/") >= 0 Then
                Return RedirectToAction(tabAction, New With {.id = scheduleID,
                                                             .ScheduleDetailView = urlSegmentArray(urlSegmentArray.Length - 1).Replace("/", ""),
                                                             .InitialLoad = True})
            Else
                Return RedirectToAction(tabAction, New With {.id = scheduleID})
            End If
        End Function

        <HttpGet>
        Function ShowSearch() As ActionResult
            Return View("_Search")
        End Function

        ''' <summary>
        ''' Either criterion may be left empty; the repository applies whichever ones are given.
        ''' </summary>
        <HttpGet>
        Function Search(ByVal scheduleID As Integer?, ByVal childName As String) As ActionResult
            Dim searchData As List(Of Schedule)
            searchData = ScheduleRepository.Search(scheduleID, childName)

            Return View("_SearchResults", searchData)
        End Function

        <HttpGet>
        Function Classrooms(ByVal providerID As Integer) As ActionResult
            Dim classroomList As IEnumerable(Of Object) = New List(Of Object)


            Try
                classroomList = (From e In Me.CAREDataRepository.Entities.Classrooms Where (e.ProviderID = providerID) AndAlso (e.Inactive = False OrElse e.Inactive = Nothing) Select New With {.id = e.ID, .name = e.Name}).ToList.OrderBy(Function(e) e.name).ToList
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, Me.PrimaryRepository)

            Catch ex As Exception
                ProcessSystemError(ex)

            End Try

            Return Json(classroomList, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Assembles everything the schedule dashboard needs: invoices, programs, family-fee
        ''' descriptions, pick-list words, weekly hours and evening/weekend percentages. It then
        ''' loads the schedule itself and decides the detail view. If the schedule cannot be found,
        ''' it falls back to a blank record with security validation cancelled.
        ''' </summary>
        Function Dashboard(ByVal id As Integer, ByVal ScheduleDetailView As Integer, Optional ByVal InitialLoad As Boolean = False) As ActionResult
            Dim FamilyFeeList As New List(Of FamilyFeeDescription)
            Dim FamilyFeeDescList As New Dictionary(Of Integer, String)

            'Get sub-dashboard information
            ViewData("EffectiveDate") = TempData("EffectiveDate")
            ViewData("NOATemplateCount") = TempData("NOATemplateCount")

            ViewData("RedirectFromCreate") = TempData("RedirectFromCreate")

            'Set ViewData properties
            ViewData("UserID") = ScheduleRepository.UserID
            ViewData("GAINEnhanceOption") = ScheduleRepository.GAINNumberEnhanceOption
            ViewData("SyncRateBookOption") = ScheduleRepository.SyncRateBookOption()

            ' Get invoice List and Count
            ViewData("InvoiceList") = ScheduleRepository.InvoiceList(id)
            ' The invoice list is fetched a second time here just to get its count.
            ViewData("Count") = ScheduleRepository.InvoiceList(id).Count
            TempData("ScheduleDetailView") = ScheduleDetailView

            ' AllowChange holds the result of the payment check and is carried to the view through
            ' TempData, together with the detail view.
            TempData("AllowChange") = ScheduleRepository.ValidatePayments(id)
            ViewData("ProgramInformation") = (From p In Me.CAREDataRepository.Entities.Programs Select p Order By p.Name).ToList

            'Get the list of all family fees.
            FamilyFeeList.AddRange((From s In CAREDataRepository.FamilyFeeDescriptions() Order By s.Name).ToList)
            ' Key 1 is added first as the private or full-fee choice. A stored description whose
            ' ID is also 1 would make Dictionary.Add throw an ArgumentException.
            FamilyFeeDescList.Add(1, "Private/Full Fee")
            For Each di As FamilyFeeDescription In FamilyFeeList
                FamilyFeeDescList.Add(di.ID, di.Name)
            Next
            ViewData("FamilyFeeDescription") = (From d In FamilyFeeDescList).ToList


            Dim YourSchedule As Schedule

            Try
                YourSchedule = Me.RepositoryInterface.Find(id)

            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, Me.PrimaryRepository)
                Me.PrimaryRepository.SecurityValidations.CancelValidation = True

                YourSchedule = Me.RepositoryInterface.New()

            Catch ex As Exception
                ProcessSystemError(ex)
                Me.PrimaryRepository.SecurityValidations.CancelValidation = True

                YourSchedule = Me.RepositoryInterface.New()
            End Try

            ViewData("PaymentType") = New String() {"regular and vacation", "regular", "vacation"}
            ViewData("NeedsCare") = New String() {"needs", "does not need"}
            ViewData("Frequency") = New String() {"every", "every other", "every third", "every fourth", "every fifth"}
            ViewData("TimePeriod") = New String() {"week", "month"}
            ' Item 0 of the returned list is the regular-schedule percentage and item 1 is the
            ' vacation one, matching payment-type codes "01" and "02" in the hour totals below.
            ' FormatPercent with two digits turns 0.125 into "12.50%".
            Dim percentages As List(Of Decimal) = ScheduleRepository.CalculateEveningWeekendPercentage(id, 0D, 0D, True)
            ViewData("WeeklyHoursRegular") = ScheduleRepository.CalculateTotalWeeklyHours(id, "01", True)
            ViewData("EveningWeekendPercentageRegular") = FormatPercent(percentages.Item(0), 2)
            ViewData("WeeklyHoursVacation") = ScheduleRepository.CalculateTotalWeeklyHours(id, "02", True)
            ViewData("EveningWeekendPercentageVacation") = FormatPercent(percentages.Item(1), 2)
            ViewData("ScheduleID") = YourSchedule.ID
            ViewData("ChildID") = YourSchedule.ChildID
            ViewData("ProviderID") = YourSchedule.ProviderID
            ' Uses the null-conditional operator, so a schedule without a provider gives Nothing
            ' instead of throwing.
            ViewData("ProviderTypeID") = YourSchedule.Provider?.ProviderTypeID
            ViewData("StartDate") = YourSchedule.StartDate
            ViewData("StopDate") = YourSchedule.StopDate
            ViewData("UseCurrentDate") = YourSchedule.UseCurrentDate

            ' On the first load the provider decides the detail view: 1 for an agency-owned
            ' center, else 0. This overrides the ScheduleDetailView argument stored above.
            If InitialLoad AndAlso YourSchedule.Provider IsNot Nothing Then
                If YourSchedule.Provider.AgencyOwnedCenter Then
                    TempData("ScheduleDetailView") = 1
                Else
                    TempData("ScheduleDetailView") = 0
                End If
            End If

            ' Runs after every TempData value is set, so the view finds all of them in ViewData.
            TempData.CopyTo(ViewData)

            ' As in Show, the primary provider is set only when this request follows a create.
            If CBool(TempData("RedirectFromCreate")) Then
                ScheduleRepository.SetPrimaryProvider(id)
            End If

            CustomPropertyObjectName = "ScheduleInformationForm"
            SetClientSideValidations()

            Return View("Dashboard", YourSchedule)
        End Function

        ''' <summary>
        ''' Renders its view without a model.
        ''' </summary>
        Function Details(ByVal id As Integer) As ActionResult
            Return View()
        End Function

        ''' <summary>
        ''' Function Enrollment
        ''' </summary>
        ''' <param name="id"></param>
        ''' <returns></returns>
        ''' <remarks>This function prepares the data needed for the Enrollment portion of the Schedule Dashboard.  This function
        ''' populates the ScheduleDetailTemp table from the existing data in the ScheduleDetail table.  It gathers values from
        ''' the ViewData and TempData variables and prepares the Schedule Payment form.</remarks>
        <HttpGet>
        Function Enrollment(ByVal id As Integer?, ByVal ScheduleDetailView As Integer, Optional ByVal InitialLoad As Boolean = False, Optional ByVal ReLoadTemp As Boolean = True) As ActionResult
            ' Created on first use. When ReLoadTemp is True, which is the default, the staging
            ' table is rebuilt from the saved detail rows. Passing False keeps pending staged
            ' edits. The id must have a value, because id.Value is read below.
            If ScheduleDetailTempRepository Is Nothing Then ScheduleDetailTempRepository = CAREDataRepository.ScheduleDetailTempRepository(0)

            If ReLoadTemp Then ScheduleDetailTempRepository.MoveToTemp(id)

            TempData("ScheduleDetailView") = ScheduleDetailView

            TempData("AllowChange") = ScheduleRepository.ValidatePayments(id.Value)
            ViewData("ProgramInformation") = (From p In Me.CAREDataRepository.Entities.Programs Select p Order By p.Name).ToList
            ViewData("AutoSchedRights") = CAREDataRepository.SecurityRepository.FindObjectRights("ScheduleEnrollment_ScheduleAutomation")
            ' True when the staging table already holds at least one detail row for this schedule.
            ViewData("SchedExistInSystem") = ScheduleDetailTempRepository.List(id.Value).Count > 0

            ' This sysop is used to display a message mentioning descrepancies between schedule services vs family need
            ViewData("ValidateScheduleWithFamilyNeed") = ScheduleRepository.ValidateScheduleWithFamilyNeed()

            'Add System Option to warn about discrepancies between entered hours and hours where approved provider offers care.
            ViewData("ValidateScheduleWithProviderHours") = ScheduleRepository.ValidateScheduleWithProviderHours()

            'Get the list of all family fees.
            Dim FamilyFeeDescriptionList As List(Of FamilyFeeDescription)
            Dim FamilyFeeList As New List(Of FamilyFeeDescription)
            Dim FamilyFeeDescList As New Dictionary(Of Integer, String)


            ' The cast requires FamilyFeeDescriptions to return a List(Of FamilyFeeDescription);
            ' any other type throws InvalidCastException here.
            FamilyFeeDescriptionList = CType(CAREDataRepository.FamilyFeeDescriptions(), List(Of FamilyFeeDescription))
            FamilyFeeList.AddRange((From s In FamilyFeeDescriptionList Order By s.Name).ToList)
            ' As in Dashboard, key 1 is reserved for the private or full-fee choice, and a stored
            ' description with ID 1 would make Add throw.
            FamilyFeeDescList.Add(1, "Private/Full Fee")
            For Each di As FamilyFeeDescription In FamilyFeeList
                FamilyFeeDescList.Add(di.ID, di.Name)
            Next
            ViewData("FamilyFeeDescription") = (From d In FamilyFeeDescList).ToList

            Dim YourSchedule As Schedule

            Try
                YourSchedule = ScheduleRepository.Find(id.Value)

                ViewData("PaymentType") = New String() {"regular and vacation", "regular", "vacation"}
                ViewData("NeedsCare") = New String() {"needs", "does not need"}
                ViewData("Frequency") = New String() {"every", "every other", "every third", "every fourth", "every fifth"}
                ViewData("TimePeriod") = New String() {"week", "month"}
                Dim percentages As List(Of Decimal) = ScheduleRepository.CalculateEveningWeekendPercentage(id.Value, 0D, 0D, True)
                ViewData("WeeklyHoursRegular") = ScheduleRepository.CalculateTotalWeeklyHours(id.Value, "01", True)
                ViewData("EveningWeekendPercentageRegular") = FormatPercent(percentages.Item(0), 2)
                ViewData("WeeklyHoursVacation") = ScheduleRepository.CalculateTotalWeeklyHours(id.Value, "02", True)
                ViewData("EveningWeekendPercentageVacation") = FormatPercent(percentages.Item(1), 2)
                ViewData("ScheduleID") = YourSchedule.ID
                ViewData("ChildID") = YourSchedule.ChildID
                ViewData("ProviderID") = YourSchedule.ProviderID
                ' Unlike Dashboard, this line reads Provider directly, so a schedule without a
                ' provider throws here and ends in the Catch block below.
                ViewData("ProviderTypeID") = YourSchedule.Provider.ProviderTypeID
                ViewData("StartDate") = YourSchedule.StartDate
                ViewData("StopDate") = YourSchedule.StopDate
                ViewData("UseCurrentDate") = YourSchedule.UseCurrentDate
                ' Missing certification notes become empty strings, so the view always receives
                ' text.
                ViewData("CertificationNoteRegular") = DefaultIfEmpty(YourSchedule.CertificationNoteRegular, "")
                ViewData("CertificationNoteVacation") = DefaultIfEmpty(YourSchedule.CertificationNoteVacation, "")

                If InitialLoad AndAlso YourSchedule.Provider IsNot Nothing Then
                    If YourSchedule.Provider.AgencyOwnedCenter Then
                        TempData("ScheduleDetailView") = 1
                    Else
                        TempData("ScheduleDetailView") = 0
                    End If
                End If

                ' The InitialLoad choice above is made before the copy, so the view receives the
                ' final detail view.
                TempData.CopyTo(ViewData)

            Catch ex As Exception
                ' Any failure in this block shows its message as a notice and renders the view
                ' with an empty Schedule.
                Dim InvalidSchedMsg As String = ex.Message
                DisplayNotice(InvalidSchedMsg)

                YourSchedule = New Schedule
            End Try

            Return View(YourSchedule)
        End Function
        ''' <summary>
        ''' Saves the staged detail rows back to the schedule, then returns to Enrollment with the
        ''' detail view posted by the form, or "0" when none was posted. A validation failure takes
        ''' the same redirect, and Enrollment's default ReLoadTemp then rebuilds the staging table
        ''' from the saved rows.
        ''' </summary>
        Function SaveAllDetail(ByVal id As Integer?) As ActionResult

            If ScheduleDetailTempRepository Is Nothing Then ScheduleDetailTempRepository = CAREDataRepository.ScheduleDetailTempRepository(0)

            Try
                ScheduleDetailTempRepository.MoveFromTemp(id)
                Return RedirectToAction("Enrollment", New With {.id = id, .ScheduleDetailView = If(Request.Form("ScheduleDetailView"), "0")})
            Catch e As CAREData.ModelValidation.ModelValidationException

                Return RedirectToAction("Enrollment", New With {.id = id, .ScheduleDetailView = If(Request.Form("ScheduleDetailView"), "0")})

            End Try
        End Function
        ''' <summary>
        ''' Each tab action from here to Compliance loads the schedule for its partial view. Any
        ''' failure, including a missing id, yields an empty Schedule so the tab still renders.
        ''' </summary>
        <HttpGet>
        Function Regular(ByVal id As Integer?) As ActionResult
            Dim q As Schedule
            Try
                q = ScheduleRepository.Find(id.Value)
            Catch ex As Exception
                q = New Schedule
            End Try

            Return View(q)
        End Function

        <HttpGet>
        Function Vacation(ByVal id As Integer?) As ActionResult
            Dim q As Schedule
            Try
                q = ScheduleRepository.Find(id.Value)
            Catch ex As Exception
                q = New Schedule
            End Try

            Return View(q)
        End Function

        <HttpGet>
        Function OtherRates(ByVal id As Integer?) As ActionResult
            Dim q As Schedule
            Try
                q = ScheduleRepository.Find(id.Value)
            Catch ex As Exception
                q = New Schedule
            End Try

            Return View(q)
        End Function

        <HttpGet>
        Function FixedFees(ByVal id As Integer?) As ActionResult
            Dim q As Schedule
            Try
                q = ScheduleRepository.Find(id.Value)
            Catch ex As Exception
                q = New Schedule
            End Try

            Return View(q)
        End Function

        <HttpGet>
        Function NOACertificate(ByVal id As Integer?) As ActionResult
            Dim q As Schedule
            Try
                q = ScheduleRepository.Find(id.Value)
            Catch ex As Exception
                q = New Schedule
            End Try

            Return View(q)
        End Function

        <HttpGet>
        Function Compliance(ByVal id As Integer?) As ActionResult
            Dim q As Schedule
            Try
                q = ScheduleRepository.Find(id.Value)
            Catch ex As Exception
                q = New Schedule
            End Try

            Return View(q)
        End Function

        ''' <summary>
        ''' Loads the invoices before the schedule. A validation failure is shown as a notice that
        ''' the invoice partial view displays, and the model is then an empty Schedule.
        ''' </summary>
        <HttpGet>
        Function Invoice(ByVal id As Integer?) As ActionResult
            Dim q As Schedule
            Try
                ViewData("InvoiceList") = ScheduleRepository.InvoiceList(id.Value)
                ViewData("Count") = ScheduleRepository.InvoiceList(id.Value).Count
                q = ScheduleRepository.Find(id.Value)
            Catch ex As ModelValidationException
                'A message is entered in a FormNotice and displayed in the InvoiceList partial view
                DisplayNotice(ex.Message)
                q = New Schedule
            Catch ex As Exception
                q = New Schedule
            End Try

            Return View(q)
        End Function

        ''' <summary>
        ''' Recomputes the same weekly-hour totals and evening/weekend percentages that Dashboard
        ''' shows, so the page can refresh them as JSON after a partial view changes.
        ''' </summary>
        Function UpdateHours_Percentage(ByVal ScheduleID As Integer) As JsonResult
            '' Updated to update hours and percentage upon partial view change
            Dim WeeklyHoursRegular = ScheduleRepository.CalculateTotalWeeklyHours(ScheduleID, "01", True)
            Dim percentages As List(Of Decimal) = ScheduleRepository.CalculateEveningWeekendPercentage(ScheduleID, 0D, 0D, True)
            Dim WeeklyHoursVacation = ScheduleRepository.CalculateTotalWeeklyHours(ScheduleID, "02", True)
            Dim EveningWeekendPercentageRegular = FormatPercent(percentages.Item(0), 2)
            Dim EveningWeekendPercentageVacation = FormatPercent(percentages.Item(1), 2)

            Return Json(New With {.regHrs = WeeklyHoursRegular,
                                  .regPct = EveningWeekendPercentageRegular,
                                  .vacHrs = WeeklyHoursVacation,
                                  .vacPct = EveningWeekendPercentageVacation},
                JsonRequestBehavior.AllowGet)
        End Function

        Function UpdatePaymentNotesStatus(ByVal statusID As Integer?, ByVal Read As Integer?) As JsonResult
            ' Any nonzero Read value marks the note as read. Read must have a value, because
            ' Read.Value is used.
            Dim NotificationCount = ScheduleRepository.updatePaymentNotesStatus(statusID, Read.Value <> 0)
            Return Json(New With {.result = NotificationCount}, JsonRequestBehavior.AllowGet)
        End Function
        ''' <summary>
        ''' Returns the family fee schedule of the program, or 0 when no program has that ID.
        ''' </summary>
        Function ProgramFamilyFeeSchedule(ByVal ProgramID As Integer?) As JsonResult
            Dim p = (From i In Me.ScheduleRepository.Entities.Programs Where i.ID = ProgramID).FirstOrDefault
            Dim returnValue As Integer? = If(p Is Nothing, 0, p.FamilyFeeSchedule)


            Return Json(New With {.familyFeeSchedule = returnValue}, JsonRequestBehavior.AllowGet)

        End Function
        ''' <summary>
        ''' Returns a provider's GAIN numbers as JSON, sorted and used as both id and name. The list
        ''' is filled only when the GAIN enhancement option is on, and is empty otherwise or after
        ''' an error.
        ''' </summary>
        Function ProviderGainNumbers(ByVal id As Integer) As ActionResult
            Dim gainNumberList As IEnumerable(Of Object) = New List(Of Object)
            Dim GAINNumberEnhanceOption = ScheduleRepository.GAINNumberEnhanceOption

            Try
                If GAINNumberEnhanceOption Then
                    gainNumberList = (From e In Me.CAREDataRepository.Entities.ProviderGAINs Where (e.ProviderID = id) Select New With {.id = e.GAINNumber, .name = e.GAINNumber}).ToList.OrderBy(Function(e) e.name).ToList
                End If
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, ScheduleRepository)

            Catch ex As Exception
                ProcessSystemError(ex)

            End Try

            Return Json(gainNumberList, JsonRequestBehavior.AllowGet)
        End Function
        <HttpGet>
        Function AgencyOwned(ByVal providerID As Integer) As JsonResult
            Dim isAgencyOwned As Boolean
            isAgencyOwned = ScheduleRepository.AgencyOwned(providerID)
            Return Json(New With {.agencyOwned = isAgencyOwned}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Passes the dates and check option straight to the repository and returns its integer
        ''' code as JSON.
        ''' </summary>
        <HttpGet>
        Function AttendanceHistoryDateConflict(ByVal ChildID As Integer, ByVal ProviderID As Integer, ByVal StartDate As Date?, ByVal StopDate As Date?, ByVal CheckOption As Int16) As JsonResult
            Dim returnCode As Integer

            returnCode = ScheduleRepository.AttendanceHistoryDateConflict(ChildID, ProviderID, StartDate, StopDate, CheckOption)


            Return Json(New With {.result = returnCode}, JsonRequestBehavior.AllowGet)
        End Function
        ''' <summary>
        ''' Copies a schedule for a new period, provider, child or classroom and renders the copy
        ''' form again with the result. The copy is refused only when the payment check returns 3,
        ''' meaning the old stop date falls before paid services. Every other result copies, and
        ''' newScheduleID stays 0 when no copy was made.
        ''' </summary>
        <HttpPost>
        <ValidateAntiForgeryToken()>
        Function CopySchedule(ByVal ScheduleID As Integer, ByVal OldSchedStopDate As Date?, ByVal NewStartDate As Date?, ByVal Newstopdate As Date?, ByVal NewProviderID As Integer?, ByVal NewChildID As Integer?, ByVal NewClassroomID As Integer?) As ActionResult
            Dim returnView As ActionResult

            'Add client side validation on the form
            Dim q As Schedule = ScheduleRepository.Find(ScheduleID)
            ' The new provider's name and type are shown back on the form under the OldSched keys
            ' the copy form reads.
            Dim provider As Provider = ProviderRepository.Find(NewProviderID)

            Validator.Validations.Add(New ValidateDate("NewStartDate", "You must enter a valid Start Date"))
            Validator.Validations.Add(New ValidateDate("NewStopDate", "You must enter a valid Stop Date"))
            Validator.Validations.Add(New ValidateDate("OldSchedStopDate", "You must enter a valid Stop Date"))

            Validator.Validations.Add(New ValidateDateRange("NewStartDate", "NewStopDate", "Stop date must be on or after start date."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
            ViewData("NewStartDate") = NewStartDate

            ViewData("NewStopDate") = Newstopdate
            ViewData("OldSchedProviderName") = provider.Name
            ViewData("OldSchedProviderTypeID") = provider.ProviderTypeID
            ViewData("OldSchedProviderID") = NewProviderID
            ViewData("OldSchedClassroomID") = NewClassroomID
            ViewData("UseCurrentDate") = q.UseCurrentDate

            Dim classrooms As New List(Of Classroom)
            ' The blank-named first entry gives the classroom pulldown an empty choice ahead of
            ' the provider's active classrooms.
            classrooms.Add(New Classroom With {.Name = ""})
            classrooms.AddRange((From e In Me.CAREDataRepository.Entities.Classrooms
                                 Where (e.ProviderID = NewProviderID) AndAlso (e.Inactive = False OrElse e.Inactive = Nothing) Select e).ToList)
            ViewData("Classrooms") = classrooms


            Dim newSchedID As Integer
            Try

                Dim PaymentSubmittedMsg As String

                Dim PaymentSubmitted = 0
                ' With a stop date for the old schedule, the repository grades it against the
                ' payment history; without one, any submitted payment counts as 1, which still
                ' allows the copy.
                If OldSchedStopDate.HasValue Then
                    PaymentSubmitted = ScheduleRepository.PaymentSubmittedForSched(ScheduleID, DefaultIfEmpty(OldSchedStopDate, Nothing))
                Else
                    PaymentSubmitted = If(ScheduleRepository.PaymentSubmitted(ScheduleID), 1, 0)
                End If

                If PaymentSubmitted = 0 Then
                    newSchedID = ScheduleRepository.CopySchedule(ScheduleID, OldSchedStopDate, NewStartDate, Newstopdate, NewProviderID, NewChildID, ReplaceValue(NewClassroomID, 0, Nothing))
                ElseIf PaymentSubmitted = 3 Then
                    PaymentSubmittedMsg = "Stop date must be greater than or equal to the max service date for all payments made for this schedule."
                    DisplayNotice(PaymentSubmittedMsg)
                Else
                    newSchedID = ScheduleRepository.CopySchedule(ScheduleID, OldSchedStopDate, NewStartDate, Newstopdate, NewProviderID, NewChildID, ReplaceValue(NewClassroomID, 0, Nothing))
                End If
                ViewData("newScheduleID") = newSchedID
                returnView = View("_CopyScheduleCriteria", q)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, Me.PrimaryRepository)
                Dim ErrorMsg As String = ex.Message
                DisplayNotice(ErrorMsg)
                returnView = View("_CopyScheduleCriteria", q)
            End Try

            Return returnView
        End Function

        ''' <summary>
        ''' Prepares the copy form for a schedule with no copy made yet. The new dates are either
        ''' today, when the CurrentDateForCopySchedSysOpt option is on, or the old schedule's own
        ''' dates. When no classroom is passed, the schedule's own classroom is preselected.
        ''' </summary>
        <HttpGet>
        Function CopyScheduleCriteria(ByVal ScheduleID As Integer, ByVal OldSchedProviderID As Integer?, ByVal OldSchedProviderName As String, ByVal OldSchedProviderTypeID As Integer?, ByVal OldSchedClassroomID As Integer?) As ActionResult

            'Add client side validation on the form
            Validator.Validations.Add(New ValidateDate("NewStartDate", "You must enter a valid Start Date"))
            Validator.Validations.Add(New ValidateDate("NewStopDate", "You must enter a valid Stop Date"))
            Validator.Validations.Add(New ValidateDate("OldSchedStopDate", "You must enter a valid Stop Date"))

            Validator.Validations.Add(New ValidateDateRange("NewStartDate", "NewStopDate", "Stop date must be on or after start date."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            ViewData("newScheduleID") = 0


            Dim q As Schedule = ScheduleRepository.Find(ScheduleID)
            Dim CopyScheduleDatesToCurrentSysOpt = ScheduleRepository.CurrentDateForCopySchedSysOpt()

            Dim classrooms As New List(Of Classroom)
            classrooms.Add(New Classroom With {.Name = ""})
            classrooms.AddRange((From e In Me.CAREDataRepository.Entities.Classrooms
                                 Where (e.ProviderID = OldSchedProviderID) AndAlso (e.Inactive = False OrElse e.Inactive = Nothing) Select e).ToList)
            ViewData("Classrooms") = classrooms

            ViewData("NewStartDate") = If(CopyScheduleDatesToCurrentSysOpt, DateTime.Today.ToShortDateString, q.StartDate)
            ViewData("NewStopDate") = If(CopyScheduleDatesToCurrentSysOpt, DateTime.Today.ToShortDateString, q.StopDate)
            ViewData("OldSchedProviderName") = OldSchedProviderName
            ViewData("OldSchedProviderTypeID") = OldSchedProviderTypeID
            ViewData("OldSchedProviderID") = OldSchedProviderID
            ViewData("OldSchedClassroomID") = If(OldSchedClassroomID Is Nothing, q.ClassroomID, OldSchedClassroomID)
            ViewData("UseCurrentDate") = q.UseCurrentDate

            Return View("_CopyScheduleCriteria", q)
        End Function


        ''' <summary>
        ''' Checks provider capacity for the child and, only when a nonzero provider and a classroom
        ''' are both given, classroom capacity as well. An unchecked classroom is reported as 0.
        ''' </summary>
        Function MaximumEnrollmentCheck(ByVal ChildID As Integer, ByVal ProviderID As Integer, ByVal ClassroomID As Integer?) As JsonResult
            Dim providerResponse As Integer
            Dim classroomResponse As Integer
            providerResponse = ScheduleRepository.MaxEnrollmentProvider(ProviderID, ChildID)
            If ProviderID <> 0 And ClassroomID.HasValue Then
                classroomResponse = ScheduleRepository.MaxEnrollmentClassrrom(ClassroomID.Value, ChildID)
            End If

            Return Json(New With {.MaxProvider = providerResponse, .MaxClassroom = classroomResponse}, JsonRequestBehavior.AllowGet)
        End Function
        <HttpGet>
        Function PrimaryProvider(ByVal childID As Integer, ByVal providerID As Integer) As JsonResult
            Dim primaryProviderResponse As Boolean
            primaryProviderResponse = ScheduleRepository.PrimaryProvider(childID, providerID)
            Return Json(New With {.primaryProvider = primaryProviderResponse}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Returns the repository result directly as the action result.
        ''' </summary>
        Function ValidateDivision(ByVal ScheduleId As Integer) As Boolean

            ValidateDivision = ScheduleRepository.ValidateDivision(ScheduleId)

        End Function

        Function ValidateProviderHoldPayments(ByVal ProviderId As Integer) As Boolean
            ValidateProviderHoldPayments = ScheduleRepository.ValidateProviderHoldPayments(ProviderId)

        End Function

        ''' <summary>
        ''' The InactiveProviderValidation option value is returned only when the repository
        ''' produced a message. For example, an empty message always gives invalidPVOption 0, and a
        ''' missing option value counts as 0.
        ''' </summary>
        Function ValidateInactiveProvider(ByVal ProviderID As Long, ByVal StartDate As Date?, ByVal StopDate As Date?, Optional ByVal IsCopy As Integer = 0) As JsonResult
            Dim retMsg As String = ScheduleRepository.ValidateInactiveProvider(ProviderID, StartDate, StopDate, IsCopy)
            Dim validationMsg As Int32 = If(Not retMsg = "", DefaultIfEmpty(CAREDataRepository.GetSystemOption("InactiveProviderValidation"), 0), 0)

            Return Json(New With {.invalidPvMsg = retMsg, .invalidPVOption = validationMsg}, JsonRequestBehavior.AllowGet)

        End Function

        ''' <summary>
        ''' Works out the child's age on the first available date (start date, else stop date, else
        ''' today) and asks the repository for the matching rate-book RMR. For example, with no
        ''' start date and a stop date of 6/30, both the age and the check date use 6/30.
        ''' OverrideRMR counts as True whenever it is nonzero.
        ''' </summary>
        Function ValidateRMRByScheduleSyncRateBook(ByVal ScheduleId As Integer, ByVal ChildID As Integer, ByVal StartDate As DateTime?, ByVal StopDate As DateTime?) As JsonResult

            Dim OverrideRMR As Boolean = (ScheduleRepository.OverrideRMR <> 0)
            Dim Age As Single = CalculateAge(ChildRepository.Find(ChildID).BirthDate, IIf(IsNothing(StartDate), IIf(IsNothing(StopDate), Date.Today, StopDate), StartDate))

            Dim StartDateCheck As DateTime
            If Not IsNothing(StartDate) Then
                StartDateCheck = StartDate
            Else
                If Not IsNothing(StopDate) Then
                    StartDateCheck = StopDate
                Else
                    StartDateCheck = Date.Today
                End If
            End If
            Dim RMRId As Integer

            RMRId = ScheduleRepository.ValidateRMRByScheduleSyncRateBook(ScheduleId, Age, StartDateCheck)

            Return Json(New With {.intRetVal = RMRId,
                                  .booRMROverride = OverrideRMR},
                                  JsonRequestBehavior.AllowGet)
        End Function
        ''' <summary>
        ''' Builds one message from the consolidated rates the repository returns. A rate that has a
        ''' market rate is reported as above the RMR and sets the warning flag, and a rate without
        ''' one gets a "No RMR has been entered" sentence. booRMRExist is True when at least one
        ''' item has a market rate.
        ''' </summary>
        Function ValidateRMRBySchedule(ByVal ScheduleId As Integer, ByVal ChildID As Integer, ByVal ProviderID As Integer, ByVal ProviderTypeID As Integer, ByVal StartDate As DateTime?, ByVal StopDate As DateTime?, ByVal UseCurrentDate As Boolean) As JsonResult

            Dim RMRMessage As String = Nothing
            Dim RMRWarning As Boolean = False

            Dim OverrideRMR As Integer = ScheduleRepository.OverrideRMR
            Dim RatesList As List(Of CAREData.Schedule_ValidateRMR_Item)

            ' Call function to return a list of consolidated rates that are compared against all market rates entered.
            RatesList = ScheduleRepository.ValidateRMRBySchedule(ScheduleId, ChildID, ProviderID, ProviderTypeID, StartDate, StopDate, 0, 0, UseCurrentDate, 1)
            For Each Item As CAREData.Schedule_ValidateRMR_Item In RatesList

                ' Both amounts are formatted as currency, so a rate of 250 appears as "$250.00"
                ' with the current culture.
                Dim ScheduleRateFormat As String = Format(Item.Rate, "Currency").ToString
                Dim RMRFormat As String = Format(Item.MarketRate, "Currency").ToString

                If Item.MarketRate.HasValue Then
                    ' Sentences are joined with no separator, so several items produce one run-on
                    ' string.
                    RMRMessage = RMRMessage & "The " & Item.PaymentType & " " & Item.CareTime & " " & Item.RateType & " rate of " & ScheduleRateFormat & " is above the RMR of " & RMRFormat & "."
                    RMRWarning = True
                Else
                    RMRMessage = RMRMessage & "No RMR has been entered to validate the " & Item.PaymentType & " " & Item.CareTime & " " & Item.RateType & " rate of " & ScheduleRateFormat & "."
                End If

            Next

            Dim listRMRExceededCount As Integer = (From r In RatesList Where (r.MarketRate IsNot Nothing)).Count

            Return Json(New With {.intRetVal = OverrideRMR,
                                  .booRMRExist = listRMRExceededCount > 0,
                                  .boolOverrideRMR = RMRWarning,
                                  .strMsg = RMRMessage
            }, JsonRequestBehavior.AllowGet)
        End Function

        Function ValidateRMRBySchedule_SetCoPay(ByVal ScheduleId As Integer, ByVal ChildID As Integer, ByVal ProviderID As Integer, ByVal ProviderTypeID As Integer, ByVal StartDate As DateTime?, ByVal StopDate As DateTime?, ByVal UseCurrentDate As Boolean) As JsonResult

            '' Set Copay when the provider is the primary provider and the schedule has abatement fee rates
            Dim CoPayValidated As Boolean = ScheduleRepository.ValidateRMRBySchedule_SetCoPay(ScheduleId, ChildID, ProviderID, ProviderTypeID, StartDate, StopDate, 0, 0, UseCurrentDate, 1)

            Return Json(New With {.result = CoPayValidated},
                    JsonRequestBehavior.AllowGet)
        End Function

        Function ValidateUniquePrograms(ByVal ScheduleId As Integer) As JsonResult
            Dim prg As Integer
            ' The repository's result is returned both as isValid, after conversion to Integer,
            ' and unchanged as strMsg.
            Dim returnId = ScheduleRepository.validateDistinctProgram(ScheduleId)
            prg = returnId
            Return Json(New With {.isValid = prg, .strMsg = returnId}, JsonRequestBehavior.AllowGet)


        End Function

        Function ValidateByFamilyNeed(ByVal ScheduleId As Integer) As JsonResult
            Dim msg As String = ScheduleRepository.validateByFamilyNeed(ScheduleId)

            ' An empty or missing message means the schedule matches the family need (isValid 1);
            ' any text gives 0 and is passed back for display.
            Return Json(New With {.isValid = If(msg Is Nothing Or msg = "", 1, 0), .strMsg = msg}, JsonRequestBehavior.AllowGet)
        End Function

        'Added 02/10/2022  for TFS 24591
        Function ValidateProviderHours(ByVal scheduleID As Integer) As JsonResult
            ' Each row the repository returns is a scheduled day whose hours do not fit the
            ' provider's hours. One row is enough to set isValid to False. Every row adds an HTML
            ' line such as "Regular Monday 7:30 AM - 6:00 PM: Provider hours 8:00 AM - 5:00 PM".
            Dim ProviderDayTimeList As List(Of CAREData.Schedule_ValidateProviderHours_Result) = ScheduleRepository.ValidateProviderHours(scheduleID)
            Dim Msg As String = "<p class='provider_hours_detail'>"
            Dim CanContinue As Boolean = True

            If ProviderDayTimeList.Count > 0 Then
                CanContinue = False
                For Each schedProviderHours As Schedule_ValidateProviderHours_Result In ProviderDayTimeList
                    Dim StartTime As String = ""
                    Dim StopTime As String = ""
                    ' Missing times are spelled out, so a row with no schedule start prints "No
                    ' start time entered".
                    If schedProviderHours.ScheduleStartTime.HasValue Then
                        StartTime = schedProviderHours.ScheduleStartTime.Value.ToString("h:mm tt")
                    Else
                        StartTime = "No start time entered"
                    End If

                    If schedProviderHours.ScheduleStopTime.HasValue Then
                        StopTime = schedProviderHours.ScheduleStopTime.Value.ToString("h:mm tt")
                    Else
                        StopTime = "No stop time entered"
                    End If

                    ' A ProviderOffersCare value of 1 means the provider's hours are listed; any
                    ' other value reports that the provider does not offer care that day.
                    If schedProviderHours.ProviderOffersCare = 1 Then
                        Dim HoursFrom As String = ""
                        Dim HoursTo As String = ""
                        If schedProviderHours.ProviderHoursFrom.HasValue Then
                            HoursFrom = schedProviderHours.ProviderHoursFrom.Value.ToString("h:mm tt")
                        Else
                            HoursFrom = "No start time entered"
                        End If

                        If schedProviderHours.ProviderHoursTo.HasValue Then
                            HoursTo = schedProviderHours.ProviderHoursTo.Value.ToString("h:mm tt")
                        Else
                            HoursTo = "No stop time entered"
                        End If
                        Msg &= $"{schedProviderHours.PaymentType} {schedProviderHours.DayString} {StartTime} - {StopTime}: Provider hours {HoursFrom} - {HoursTo}"
                    Else
                        Msg &= $"{schedProviderHours.PaymentType} {schedProviderHours.DayString} {StartTime} - {StopTime}: Provider does not offer care"
                    End If
                    Msg &= "<br />"

                Next

            End If
            ' With no rows, the reply is an empty paragraph and isValid stays True.
            Msg &= "</p>"

            Return Json(New With {.isValid = CanContinue, .strMsg = Msg}, JsonRequestBehavior.AllowGet)
        End Function

        Function GenerateNOAOption_NewSchedule() As JsonResult
            Dim NOAGenerationOptionValue As Integer = ScheduleRepository.NewScheduleNOAGenerationOption()

            ' The property name is bracketed because option is a reserved word in VB.
            Return Json(New With {.[option] = NOAGenerationOptionValue}, JsonRequestBehavior.AllowGet)
        End Function

        Function NOATemplateCount(ByVal ChildID As Integer, ByVal EffectiveDate As Date, ByVal NOACategoryCode As String) As JsonResult
            ' Counts the NOA templates available for this child, effective date and category.
            ' Create reads this action's JSON count when it stores the value in TempData.
            Dim TemplateCount As Integer = ScheduleRepository.NOATemplateCount(ChildID, EffectiveDate, NOACategoryCode)

            Return Json(New With {.count = TemplateCount}, JsonRequestBehavior.AllowGet)
        End Function

        Function NOATemplateSelection(ByVal ChildID As Integer, ByVal EffectiveDate As Date, ByVal NOACategoryCode As String, ByVal GenerateNOAOption As Integer) As ActionResult
            ViewData("ChildID") = ChildID
            ViewData("EffectiveDate") = EffectiveDate
            ViewData("GenerateNOAOption") = GenerateNOAOption
            ViewData("NOACategoryCode") = NOACategoryCode
            Dim NOATemplateList As List(Of CAREData.NOATemplateItem) = ScheduleRepository.NOATemplateList(ChildID, EffectiveDate, NOACategoryCode)

            ViewData("Count") = NOATemplateList.Count

            ' The selection view lives in the ChildProgramSchedule views folder, so its full path
            ' is given.
            Return View("~/Areas/CaseManagement/Views/ChildProgramSchedule/NOATemplateSelection.ascx", NOATemplateList)
        End Function

        Function GenerateNOA(ByVal ChildID As Integer, ByVal EffectiveDate As Date, ByVal NOACategoryCode As String, ByVal TemplateID As Integer) As JsonResult
            Dim GeneratedNOA As FamilyNOA
            ' A template ID of 0 means none was chosen, so the repository picks the template for
            ' this child, date and category before the NOA is generated.
            If TemplateID = 0 Then
                TemplateID = ScheduleRepository.NOATemplateID(ChildID, EffectiveDate, NOACategoryCode)
                GeneratedNOA = ScheduleRepository.GenerateNOA(ChildID, EffectiveDate, TemplateID)
            Else
                GeneratedNOA = ScheduleRepository.GenerateNOA(ChildID, EffectiveDate, TemplateID)
            End If

            Return Json(New With {.NOAID = GeneratedNOA.ID, .familyID = GeneratedNOA.FamilyID}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Runs a list of field validations against posted form data. The same list also supplies
        ''' the client-side rules that the actions place in ViewData.
        ''' </summary>
        Class CriteriaValidator
            Inherits ValidatorBase
            Implements ICustomEntityValidator(Of Object)

            Public FormData As Object

            ''' <summary>
            ''' Starts with an empty validation list that the actions fill before calling
            ''' ClientSideValidations.
            ''' </summary>
            Public Sub New()
                MyBase.Validations = New List(Of ValidationBase)

            End Sub
            ''' <summary>
            ''' Runs every validation even after one fails. IsValid is only ever set to False here,
            ''' so its starting value comes from ValidatorBase, and once it is False a later call
            ''' cannot set it back to True.
            ''' </summary>
            Public Function Validate(ByRef FormData As Object) As Boolean Implements ICustomEntityValidator(Of Object).Validate
                Me.FormData = FormData

                For Each v As ValidationBase In Me.Validations

                    If Not v.Validate(Me.FormData) Then
                        MyBase.IsValid = False
                    End If
                Next


                Return Me.IsValid
            End Function


        End Class

    End Class
End Namespace

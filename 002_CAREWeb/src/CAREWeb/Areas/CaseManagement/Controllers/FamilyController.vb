' Serves the family case-management pages. A single MVC controller loads a family record, fills
' ViewData with lookup lists, security rights and client-side validation rules, and then renders
' or saves a view. OnActionExecuting runs before every action and builds the state the actions
' depend on: the per-user data repository, a family repository scoped to the requested ID, the
' sub-form security rights and the base validation list. Read actions share one pattern: they find
' the family and fall back to an empty Family when the lookup throws. POST actions bind a
' whitelist of form fields with TryUpdateModel, save through the repository, and either redirect
' on success or redisplay the form on failure. Small JSON actions answer lookups made by page
' scripts.
Imports System.Web.Mvc
Imports CAREWeb.Extensions
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.CaseManagement.Controllers
''' <summary>
''' Calls such as SetPrimaryRepository, ProcessValidationErrors, ProcessSystemError and
''' DisplayNotice are made unqualified throughout and come from SecureController or its scope. Every
''' action assumes the fields below were filled by the OnActionExecuting override first.
''' </summary>
Public Class FamilyController
    Inherits SecureController

    ''' <summary>
    ''' Rebuilt on each request in OnActionExecuting with the signed-in user's name. Every other
    ''' repository field in this class is obtained from it.
    ''' </summary>
    Public CAREDataRepository As CAREDataRepository
    ''' <summary>
    ''' Scoped to the family ID read from the route or query string, and registered with
    ''' SetPrimaryRepository. Nearly every action reads and saves through it.
    ''' </summary>
    Public FamilyRepository As CAREData.FamilyRepository
    ''' <summary>
    ''' Stays Nothing until UpdateCaseInformation needs it to delete a primary specialist, where it
    ''' is filled on demand.
    ''' </summary>
    Public FamilySpecialistRepository As FamilySpecialistRepository
    ''' <summary>
    ''' Filled on demand by CheckForDuplicateSSN, which is the only member that reads it.
    ''' </summary>
    Private ProviderRepository As ProviderRepository
    ''' <summary>
    ''' Assigned only in Transfer, just before child transfers are listed for the family.
    ''' </summary>
    Private ChildTransferRepository As ChildTransferRepository
    ''' <summary>
    ''' Shared by OnActionExecuting, which adds the FamilyID rules, and by actions such as
    ''' ShowSearch, NineDataElements and PersonalRights. Those actions add their own rules and then
    ''' republish ClientSideValidations, so their pages carry the FamilyID rules as well.
    ''' </summary>
    Public Validator As New CriteriaValidator()

    ''' <summary>
    ''' Runs before every action. The actions and UpdateParentInformation read the repositories and
    ''' ViewData entries set here, so none of them works unless this completes first.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

        MyBase.OnActionExecuting(filterContext)

        'Setup the main repository.
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

        ' A missing route value converts to 0, which triggers the query-string fallback. A missing
        ' query-string value also converts to 0, so a page without any ID works against family 0.
        ' A non-numeric value fails the conversion.
        Dim FamilyID As Integer = filterContext.RouteData.Values("id")

        If FamilyID = 0 Then
            FamilyID = filterContext.HttpContext.Request.QueryString("id")
        End If

        ' The repository is built even when FamilyID is 0, so actions such as Add, Search and the
        ' JSON lookups still have one to call.
        FamilyRepository = CAREDataRepository.FamilyRepository(FamilyID)

        'Set up our primary repository for the controller
        SetPrimaryRepository(FamilyRepository)

        'Set up our security for each sub form in the page
        Dim lstSubFormSecurity = New List(Of String)

        ' Each name becomes a key in the rights returned below. UpdateParentInformation looks the
        ' result up by PrimaryDOB, PrimarySSN, PrimaryAttendanceCode and their Secondary
        ' counterparts, so those six names must stay in this list for parent saves to work.
        lstSubFormSecurity.Add("FamilyForm")
        lstSubFormSecurity.Add("FamilyCommunicationForm")
        lstSubFormSecurity.Add("FamilyComplianceForm")
        lstSubFormSecurity.Add("FamilyNotesForm")
        lstSubFormSecurity.Add("FamilyDocumentForm")
        lstSubFormSecurity.Add("FamilyLaserficheDocumentForm")
        lstSubFormSecurity.Add("FamilyEmploymentForm")
        lstSubFormSecurity.Add("FamilyIncomeFeeForm")
        lstSubFormSecurity.Add("FamilySchoolForm")
        lstSubFormSecurity.Add("FamilyStatusForm")
        lstSubFormSecurity.Add("Family_subCalWORKsForm")
        lstSubFormSecurity.Add("FamilyNeedStatusForm")
        lstSubFormSecurity.Add("FamilyServiceNeedForm")
        lstSubFormSecurity.Add("FamilyEligibilityForm")
        lstSubFormSecurity.Add("FamilyIntakeForm")
        lstSubFormSecurity.Add("FamilyReviewForm")
        lstSubFormSecurity.Add("FamilyFeeForm")
        ' These six entries are field-level rights rather than forms. They decide whether the
        ' matching parent fields may be bound when parent information is saved.
        lstSubFormSecurity.Add("PrimaryDOB")
        lstSubFormSecurity.Add("SecondaryDOB")
        lstSubFormSecurity.Add("PrimarySSN")
        lstSubFormSecurity.Add("SecondarySSN")
        lstSubFormSecurity.Add("PrimaryAttendanceCode")
        lstSubFormSecurity.Add("SecondaryAttendanceCode")
        lstSubFormSecurity.Add("FamilyPaymentPlanForm")
        lstSubFormSecurity.Add("FamilyDashboardForm")
        lstSubFormSecurity.Add("FamilyATSLoginForm")

        ' Fetches rights for every name above in one call and publishes them, keyed by name, for
        ' the views and for UpdateParentInformation.
        ViewData("SubFormSecurity") = CAREDataRepository.SecurityRepository.FindAllObjectRights(lstSubFormSecurity)

        ' Reads the option through a DatabaseUtilities object built on the connection behind the
        ' family repository's entities, so those entities must be an ObjectContext or the CType
        ' fails. An empty option value becomes 0.
        ViewData("UnsavedDataWarningOpt") = Utilities.DefaultIfEmpty(New DatabaseUtilities(CType(FamilyRepository.Entities, System.Data.Entity.Core.Objects.ObjectContext).Connection).GetSystemOption("SaveDataNotification"), 0)

        'Retrieve the family division history option
        ViewData("FamilyDivisionHistory") = CBool(CAREDataRepository.GetSystemOption("FamilyDivisionHistory"))

        ' These FamilyID rules are added on every request. Actions either append to the published
        ' list or republish from this same Validator, so the FamilyID rules appear in every page's
        ' client-side rule set.
        Validator.Validations.Add(New ValidateNotEmptyListItem("FamilyID", "You must enter a family ID"))
        Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))

        ' Many actions later call AddRange on this entry through late binding, so it must hold a
        ' list type that has AddRange.
        ViewData("ClientSideValidations") = Validator.ClientSideValidations

        ' The family-specific indicators load only for a real ID. For ID 0, RedFlagStatus stays
        ' unset, and in Show's red-flag test an unset value compares as False.
        If FamilyID > 0 Then
            ViewData("RedFlagStatus") = FamilyRepository.RedFlagStatus(FamilyID)
            ViewData("FamilyNotifications") = FamilyRepository.Notifications(FamilyID)

            Dim FamilyPrimarySpecialist As Specialist = Nothing

            FamilyPrimarySpecialist = FamilyRepository.FamilyPrimarySpecilaist(FamilyID)

            ' Only the number of queue entries matters, because it is collapsed into a 0/1 flag
            ' below. Three entries and one entry both give 1; none gives 0.
            Dim Family9200LockedBySpecialist = CAREDataRepository._8501QueueRepository.List(FamilyID).Count

            ViewData("Specialist") = FamilyPrimarySpecialist
            ViewData("HasFamilyLockedBy8501") = If(Family9200LockedBySpecialist <= 0, 0, 1)

        End If

        ' The raw User-Agent header is published for the views alongside the user name.
        ViewData("UserAgent") = Request.Headers("User-Agent")

        ViewData("UserName") = User.Identity.Name

    End Sub

    ''' <summary>
    ''' Prepares a blank family for the Add form. It loads custom properties, appends the parent and
    ''' custom-property client rules to the list from OnActionExecuting, and asks the repository for
    ''' a new Family. A validation failure still renders the form with an empty Family; any other
    ''' failure redirects to Show.
    ''' </summary>
    <HttpGet()> _
    Public Function Add() As ActionResult

        Dim _Family As Family

        ' Called before CustomPropertiesValidations is read below. Every action that uses those
        ' rules keeps the same order: load the custom properties first, then read the rules or
        ' hidden fields.
        FamilyRepository.CustomPropertiesValidations.GetCustomProperties()

        'Get all of the hidden fields
        Dim ValidationsList = New List(Of ValidationBase)

        ValidationsList.AddRange(FamilyRepository.ParentInfoValidations.ClientSideValidations)
        ValidationsList.AddRange(FamilyRepository.CustomPropertiesValidations.ClientSideValidations)

        ViewData("ClientSideValidations").AddRange(ValidationsList)

        'Get all of the hidden fields
        ViewData("HiddenFields") = FamilyRepository.CustomPropertiesValidations.HiddenFields()
        ViewData("Mode") = "Add"

        Try
            _Family = FamilyRepository.[New]()
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            Return RedirectToAction("Show")
        End Try

        PopulateParentInformationLists()

        Return View(_Family)

    End Function

    ''' <summary>
    ''' Handles the Add form post. It rebuilds the same view state as Add so a failed save can
    ''' redisplay the form, creates a fresh Family, binds only the whitelisted parent fields onto
    ''' it, and saves through FamilyRepository.Create. On success the notice goes into TempData,
    ''' which survives the redirect to Show for the new ID.
    ''' </summary>
    <HttpPost()> _
    Public Function Create(ByVal familyData As FormCollection) As ActionResult

        Dim _Family As Family

        'Get all of the custom properties and validations
        FamilyRepository.CustomPropertiesValidations.GetCustomProperties("FamilyParentInformationForm")


        Dim ValidationsList = New List(Of ValidationBase)
        ValidationsList.AddRange(FamilyRepository.ParentInfoValidations.ClientSideValidations)
        ValidationsList.AddRange(FamilyRepository.CustomPropertiesValidations.ClientSideValidations)

        ViewData("ClientSideValidations").AddRange(ValidationsList)

        ViewData("Mode") = "Add"

        ' The lists are filled before anything can fail, so every return of the Add view below has
        ' its dropdown data.
        PopulateParentInformationLists()

        'If the parent information security category cannot be adjusted...
        Try
            _Family = FamilyRepository.[New]()
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, FamilyRepository)
            Return View("Add", New Family)
        Catch ex As Exception
            ProcessSystemError(ex)
            Return RedirectToAction("Show")
        End Try

        'Assign the values to the unmapped variables
        familyData("PreferredContactType") = If(familyData("PreferredContactType") Is Nothing, familyData("PreferredContactType"), CBool(familyData("PreferredContactType")))
        ' Both contact-type values are rewritten as Boolean text before binding: a posted "1"
        ' becomes "True" and "0" becomes "False". An absent key stays Nothing and is left alone. A
        ' value that is neither numeric nor Boolean text makes CBool throw at this point.
        familyData("SecondaryPreferredContactType") = If(familyData("SecondaryPreferredContactType") Is Nothing, familyData("SecondaryPreferredContactType"), CBool(familyData("SecondaryPreferredContactType")))

        'Update the family ...
        If UpdateParentInformation(familyData, _Family) Then
            Try
                ' Create returns the saved entity, and its newly assigned ID drives the redirect.
                _Family = FamilyRepository.Create(_Family)

                TempData("notice") = "The family was successfully created!"

                Return RedirectToAction("Show", New With {.id = _Family.ID})

            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, FamilyRepository)

                Return View("Add", _Family)

            Catch ex As Exception
                ProcessSystemError(ex)

                Return View("Add", _Family)
            End Try
        End If

        ' Reached only when binding fails. TryUpdateModel has already put the field errors in
        ' ModelState, and this summary heads the redisplayed form.
        ViewData("ErrorSummary") = "There was an error adding the family. Please review the errors below."

        Return View("Add", _Family)

    End Function

    ''' <summary>
    ''' Deletes the family named by id. A failed lookup redisplays Show with an empty Family. A
    ''' validation failure during the delete puts its message in TempData and redisplays the family.
    ''' Any other failure stores a generic notice and redirects back to the same family. On success
    ''' it redirects to Show with id 0, so the next OnActionExecuting skips the family-specific
    ''' indicators.
    ''' </summary>
    <HttpPost()> _
    Public Function Delete(ByVal id As Integer) As ActionResult

        Dim _Family As Family

        PopulateParentInformationLists()

        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, FamilyRepository)
            Return View("Show", New Family)
        Catch ex As Exception
            ProcessSystemError(ex)
            Return View("Show", New Family)
        End Try

        Try
            FamilyRepository.Delete(_Family)

            TempData("notice") = "The family was successfully deleted."
            Return RedirectToAction("Show", New With {.id = 0})

        Catch ex As ModelValidationException
            TempData("notice") = ex.Message
            ProcessValidationErrors(ex, FamilyRepository)

            Return View("Show", _Family)
        Catch ex As Exception
            TempData("notice") = "There was a problem when deleting this family. Please contact VelneZo support for assitance."

            Return RedirectToAction("Show", New With {.id = id})
        End Try

    End Function

    ''' <summary>
    ''' Renders the parent-information page in Edit mode, but first decides where the user should
    ''' land. When no PreviousController is in session, or the family is red-flagged and the user
    ''' came from Home, it redirects to StatusEntry for the same id instead. In that case the family
    ''' and lists loaded above are discarded.
    ''' </summary>
    Function Show(ByVal id As Integer?) As ActionResult
        Dim _Family As Family

        'Get all of the custom properties and validations used by the parent
        FamilyRepository.CustomPropertiesValidations.GetCustomProperties()

        'Get all of the hidden fields
        Dim ValidationsList = New List(Of ValidationBase)

        ValidationsList.AddRange(FamilyRepository.ParentInfoValidations.ClientSideValidations)
        ValidationsList.AddRange(FamilyRepository.CustomPropertiesValidations.ClientSideValidations)

        ViewData("ClientSideValidations").AddRange(ValidationsList)

        ViewData("HiddenFields") = FamilyRepository.CustomPropertiesValidations.HiddenFields()

        ViewData("Mode") = "Edit"

        PopulateParentInformationLists()

        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            ' ProcessValidationErrors handles the field errors, and DisplayNotice also shows the
            ' exception's own message.
            DisplayNotice(ex.Message)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        ' Nothing here means no earlier controller has been recorded in the session, which sends
        ' the user to StatusEntry.
        Dim previousController As String = Session("PreviousController")
        If previousController Is Nothing Then
            Return RedirectToAction("StatusEntry", "Family", New With {.id = id})
        ElseIf ViewData("RedFlagStatus") = True And previousController.Equals("Home") Then
            Return RedirectToAction("StatusEntry", "Family", New With {.id = id})
        Else

            Return View(_Family)
        End If

    End Function

    ''' <summary>
    ''' Builds the family dashboard: balances from the invoice list, dropdown options for the
    ''' application questions, and summary lists from several repositories. All of it sits inside
    ''' one Try, so a failure leaves the later ViewData entries unset and renders an empty Family.
    ''' The same PreviousController and red-flag redirect rules as Show are applied afterwards.
    ''' </summary>
    Function Dashboard(ByVal id As Integer?) As ActionResult
        Dim _Family As Family

        Try
            _Family = FamilyRepository.Find(id)

            Dim HMItem, PPItem As Dictionary(Of Integer, String)

            'Set the options for the dropdowns on the X questions
            HMItem = New Dictionary(Of Integer, String)
            PPItem = New Dictionary(Of Integer, String)

            Dim _TotalBalance As Decimal
            Dim _PPBalance As Decimal
            Dim _ThirtyDayBalance As Decimal

            ' The invoice list feeds three figures. For example, invoices with debits and credits
            ' of 100/40 and 50/0 give a TotalBalance of 110.
            Dim lstFamilyInvoices = FamilyRepository.FamilyFees_Invoice(id)

            For Each item In lstFamilyInvoices
                _TotalBalance += item.Debits - item.Credits
                ' This assigns rather than adds, so the figure shown is the PPBalance of the last
                ' invoice in list order. It is 0 when that value is empty or there are no
                ' invoices.
                _PPBalance = Utilities.DefaultIfEmpty(item.PPBalance, 0)

                ' TimeSpan.Days counts whole days, so an invoice 29 days and 23 hours old does not
                ' count yet. An invoice dated 45 days ago with a Balance of 20 adds 20; its own
                ' Balance is used, not debits minus credits.
                If DateTime.Now().Subtract(item.InvoiceDate).Days >= 30 Then
                    _ThirtyDayBalance += item.Balance
                End If

            Next


            ' Keys 0 to 2 are the values the select lists post back. The SelectList calls below
            ' pre-select 0, "None".
            HMItem.Add(0, "None")
            HMItem.Add(1, "Initial")
            HMItem.Add(2, "Recertification")

            PPItem.Add(0, "None")
            PPItem.Add(1, "Accepted")
            PPItem.Add(2, "Denied")

            ' The option must hold a number for CInt. A non-numeric value throws here, and the
            ' general catch turns that into an empty dashboard.
            ViewData("DefaultFamilyAddress") = CInt(CAREDataRepository.GetSystemOption("MELRATIA9600FamilyAddress"))
            ViewData("ApplicationType") = New SelectList(HMItem.ToArray, "Key", "Value", 0)
            ViewData("SectionVIIEligibilityStatus") = New SelectList(PPItem.ToArray, "Key", "Value", 0)
            ViewData("NeedStatus") = CAREDataRepository.FamilyServiceNeedRepository().NeedStatusList(id)
            ViewData("ParentID") = id
            ViewData("Eligibility") = CAREDataRepository.FamilyEligibilityRepository().DashboardList(id)
            ViewData("Children") = FamilyRepository.Children(id)
            ViewData("ChildrenSchedule") = CAREDataRepository.ScheduleRepository().ChildrenSchedule(id, Date.Today)
            ViewData("Reminder") = CAREDataRepository.FamilyReminderRepository().OpenReminders(id)
            ' Take(1) keeps only the first income-fee history row, in the order that List returns
            ' them.
            ViewData("Income") = CAREDataRepository.FamilyIncomeFeeHistoryRepository().List(id).Take(1)
            ViewData("RedFlagStatus") = FamilyRepository.RedFlagStatus(id)
            ' An empty invoice list is published as Nothing rather than as an empty list.
            ViewData("Invoices") = IIf(lstFamilyInvoices.Count > 0, lstFamilyInvoices, Nothing)
            ViewData("TotalBalance") = _TotalBalance
            ViewData("PPTotalBalance") = _PPBalance
            ViewData("OverDue30Days") = _ThirtyDayBalance

        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            DisplayNotice(ex.Message)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        ' This is the same routing rule as in Show. Here RedFlagStatus was refreshed inside the
        ' Try above, unless that Try failed before reaching it.
        Dim previousController As String = Session("PreviousController")

        If previousController Is Nothing Then
            Return RedirectToAction("StatusEntry", "Family", New With {.id = id})
        ElseIf ViewData("RedFlagStatus") = True And previousController.Equals("Home") Then
            Return RedirectToAction("StatusEntry", "Family", New With {.id = id})
        Else
            Return View("Dashboard", _Family)
        End If


    End Function

    ''' <summary>
    ''' Returns the school partial for the dashboard. Its model is whatever was stored in
    ''' ViewData("School"), the most recent school service need. When the lookups throw, the partial
    ''' therefore receives no model; the local _School is never passed to the view.
    ''' </summary>
    Function Dashboard_School(ByVal id As Integer?) As ActionResult
        Dim _School As FamilySchool

        Try
            Dim _FamilySchool As FamilyServiceNeed = CAREDataRepository.FamilyServiceNeedRepository.FindRecentSchool(id)
            Dim _SchoolSchedule As List(Of FamilySchool_FamilyDashboardItem) = CAREDataRepository.FamilyServiceNeedRepository.List_SchoolFamilyDashboard(id)

            ViewData("School") = _FamilySchool
            ViewData("SchoolSchedule") = _SchoolSchedule

        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            DisplayNotice(ex.Message)
            _School = New FamilySchool
        Catch ex As Exception
            ProcessSystemError(ex)
            _School = New FamilySchool
        End Try

        Return View("_School_Dashboard", ViewData("School"))

    End Function

    ''' <summary>
    ''' Employment counterpart of Dashboard_School. The partial's model is ViewData("Employment"),
    ''' and the employment schedule rows are published beside it.
    ''' </summary>
    Function Dashboard_Employment(ByVal id As Integer?) As ActionResult
        Dim _Employment As FamilyEmployment

        Try
            Dim _FamilyEmployment As FamilyServiceNeed = CAREDataRepository.FamilyServiceNeedRepository.FindRecentEmployment(id)
            Dim _EmploymentSchedule As List(Of FamilyEmployment_FamilyDashboardItem) = CAREDataRepository.FamilyServiceNeedRepository.List_EmploymentFamilyDashboard(id)

            ViewData("EmploymentSchedule") = _EmploymentSchedule
            ViewData("Employment") = _FamilyEmployment

        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            DisplayNotice(ex.Message)
            _Employment = New FamilyEmployment
        Catch ex As Exception
            ProcessSystemError(ex)
            _Employment = New FamilyEmployment
        End Try

        Return View("_Employment_Dashboard", ViewData("Employment"))

    End Function

    ''' <summary>
    ''' Lists the family's NOAs newest first. The tab-format option picks the sort key: NOADate when
    ''' it is 0, and EffectiveDate for any other value. The format is also published alongside the
    ''' sorted list.
    ''' </summary>
    Function Dashboard_NOA(ByVal id As Integer?) As ActionResult
        Dim _NOA As List(Of FamilyNOA)
        Dim _School As FamilySchool

        Try
            Dim fetchedNOA As List(Of FamilyNOA) = FamilyRepository.FamilyNOAs(id)
            Dim noaFormat As Integer = CAREDataRepository.FamilyNOARepository.GetNOATabFormat()
            If (noaFormat = 0) Then
                _NOA = fetchedNOA.OrderByDescending(Function(noa) noa.NOADate).ToList()
            Else
                _NOA = fetchedNOA.OrderByDescending(Function(noa) noa.EffectiveDate).ToList()
            End If

            ViewData("NOA") = _NOA
            ViewData("FamilyNOAFormat") = noaFormat

        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            DisplayNotice(ex.Message)
            _School = New FamilySchool
        Catch ex As Exception
            ProcessSystemError(ex)
            _School = New FamilySchool
        End Try

        Return View("_NOA_Dashboard", ViewData("NOA"))

    End Function

    ''' <summary>
    ''' Saves parent information for an existing family. It rebuilds Edit-mode view state, finds the
    ''' family by ID, normalises the contact-type values, binds the whitelisted fields and saves.
    ''' Success redirects to Show. A lookup failure shows an empty Family, and save failures
    ''' redisplay Show with the bound family, so the user's input is kept.
    ''' </summary>
    Public Function Update(ByVal ID As Long, ByVal familyData As FormCollection) As ActionResult
        Dim _Family As Family

        'Get all of the custom properties and validations
        FamilyRepository.CustomPropertiesValidations.GetCustomProperties("FamilyParentInformationForm")

        Dim ValidationsList = New List(Of ValidationBase)
        ValidationsList.AddRange(FamilyRepository.ParentInfoValidations.ClientSideValidations)
        ValidationsList.AddRange(FamilyRepository.CustomPropertiesValidations.ClientSideValidations)

        ViewData("ClientSideValidations").AddRange(ValidationsList)

        ViewData("Mode") = "Edit"

        PopulateParentInformationLists()

        'If the parent information security category cannot be adjusted...
        Try
            'Find out who's the account
            _Family = FamilyRepository.Find(ID)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            Return View("Show", New Family)
        Catch ex As Exception
            ProcessSystemError(ex)
            Return View("Show", New Family)
        End Try

        'Assign the values to the unmapped variables
        familyData("PreferredContactType") = If(familyData("PreferredContactType") Is Nothing, familyData("PreferredContactType"), CBool(familyData("PreferredContactType")))
        ' Applies the same Boolean rewriting as Create, so both paths bind the contact types the
        ' same way.
        familyData("SecondaryPreferredContactType") = If(familyData("SecondaryPreferredContactType") Is Nothing, familyData("SecondaryPreferredContactType"), CBool(familyData("SecondaryPreferredContactType")))

        'Update the family ...
        If UpdateParentInformation(familyData, _Family) Then
            Try
                'Update the date
                FamilyRepository.Update(_Family)

                'Display sucessful message
                DisplayNotice("The family was successfully updated!")

                Return RedirectToAction("Show", New With {.id = _Family.ID})

            Catch ex As ModelValidationException
                'Display validation problems
                ProcessValidationErrors(ex, FamilyRepository)
                DisplayNotice(ex.Message)
                Return View("Show", _Family)

            Catch ex As Exception
                ProcessSystemError(ex)

                Return View("Show", _Family)
            End Try
        End If
        ' Binding failed. This error is added under the key "message" alongside the per-field
        ' errors TryUpdateModel recorded.
        ModelState.AddModelError("message", "There was an error updating the family information.  Please review the errors below.")
        Return View("Show", _Family)
    End Function
    ''' <summary>
    ''' Renders a family document list. Its validation rules come from the document repository
    ''' obtained at the top, while custom properties are loaded on FamilyRepository first, as in the
    ''' other actions.
    ''' </summary>
    Function LaserficheDocuments(ByVal id As Integer?, Optional ByVal query As String = Nothing) As ActionResult
        Dim _documentRepository As FamilyLaserficheDocumentRepository = CAREDataRepository.FamilyLaserficheDocumentRepository()

        FamilyRepository.CustomPropertiesValidations.GetCustomProperties()

        Dim ValidationsList = New List(Of ValidationBase)
        ValidationsList.AddRange(_documentRepository.FamilyDocumentValidator.ClientSideValidations)
        ValidationsList.AddRange(_documentRepository.CustomPropertiesValidations.ClientSideValidations)

        ViewData("ClientSideValidations").AddRange(ValidationsList)

        '        lstDocumentTab: 0 = Document Name; 1 = Document Type; 2 = Date Provided; 3 = Note selected to this function will override
        If Not query = "" Then
            ' The query is a comma-separated filter, so "Report,3," splits into {"Report", "3",
            ' ""}. VB treats a Nothing query as equal to "", so both Nothing and an empty string
            ' give the three blank defaults.
            ViewData("query") = query.Split(",")
        Else
            ViewData("query") = {"", "", ""}
        End If

        ' parentId is the raw nullable id, and it is published even when the family lookup below
        ' fails.
        ViewData("parentId") = id

        'Get a blank family record
        Dim _family As Family

        Try
            _family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _family = New Family
        End Try

        Return View(_family)
    End Function
    ''' <summary>
    ''' Jumps from a family-ID search box to the same page for another family. The referring URL
    ''' decides which action opens: its second-to-last segment is taken as the action name, and a
    ''' numeric last segment as the family being left. For example, a referrer ending in
    ''' /Family/Contact/42 gives action Contact and old ID 42, and a search for 57 redirects to
    ''' Contact/57.
    ''' </summary>
    <HttpPost>
    Function LookupID(ByVal familyID As Integer) As ActionResult

        Dim controllerName As String
        Dim oldUrl As String
        ' Segments keep their trailing slash, such as "Contact/", which is why it is removed
        ' before the value is used as an action name.
        Dim urlSegments As String() = Request.UrlReferrer.Segments
        oldUrl = urlSegments(urlSegments.Length - 2)
        controllerName = oldUrl.Replace("/", "")
        Dim securityRight = CAREDataRepository.SecurityRepository.FindObjectRights("FamilyDashboardForm")
        ' When the second-to-last segment is the controller name or Add, no family tab is known.
        ' The user then lands on Dashboard when allowed to view it, and on Show otherwise.
        If controllerName = "Family" Or controllerName = "Add" Then
            If securityRight.CanView Then
                controllerName = "Dashboard"
            Else
                controllerName = "Show"
            End If
        End If
        Dim oldFamilyID As Integer = 0
        Dim lastRequestUrl As String = urlSegments(urlSegments.Length - 1).Replace("/", "")
        ' Only a numeric last segment counts as a family ID. A referrer such as /Family/Add leaves
        ' the old ID at 0.
        If IsNumeric(lastRequestUrl) Then
            oldFamilyID = lastRequestUrl
        End If

        Try
            Dim Family As Family = FamilyRepository.Find(familyID)

            ' A Find result with ID 0 means no match. The redirect then goes back to the family
            ' being left, with a notice.
            If Family.ID = 0 Then
                familyID = oldFamilyID
                DisplayNotice("The family you searched for was not found.")
            End If

            Dim staus As Boolean = FamilyRepository.RedFlagStatus(Family.ID)
            ' Red-flagged families are routed to StatusEntry, except when the user searched for
            ' the family already open; re-entering the current ID keeps the current tab. When no
            ' family was found, the check runs for ID 0.
            If staus = True And Not oldFamilyID = Family.ID Then
                controllerName = "StatusEntry"
            End If
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            DisplayNotice(ex.Message)
        Catch ex As Exception
            ProcessSystemError(ex)
        End Try

        ' Exceptions are reported but still fall through to this redirect, using whatever action
        ' and ID had been chosen when they occurred.
        Return RedirectToAction(controllerName, New With {.id = familyID})

    End Function

    ''' <summary>
    ''' Returns the primary parent's name as JSON, read directly from the entity set rather than
    ''' through FamilyRepository. First and last names are joined by one space.
    ''' </summary>
    <HttpGet>
    Function LookupName(ByVal id As Integer) As JsonResult
        Dim _Family As Family = (From e In CAREDataRepository.Entities.Families
                                 Where e.ID = id
                                 Select e).FirstOrDefault()

        Return Json(New With {.name = _Family.PrimaryFirstName & " " & _Family.PrimaryLastName}, JsonRequestBehavior.AllowGet)
    End Function

    ''' <summary>
    ''' Runs the family search for the results partial. The placeholder text "Search By Last Name"
    ''' is treated as no name, so an untouched search box does not filter by name. The remaining
    ''' positional arguments are fixed values passed along with the current user's ID.
    ''' </summary>
    <HttpGet>
    Function Search(ByVal familyID As Integer?, ByVal familyName As String, ByVal PrimarySecondary As Int16, ByVal caseNumber As String, ByVal SSN As String,
                    ByVal phoneNumber As String, ByVal CellPhoneNumber As String, ByVal Email As String, ByVal streetAddress As String, ByVal city As String, ByVal state As String, ByVal zipCode As String,
                    ByVal showTerminated As Int16, ByVal termDateFrom As Date?, ByVal termDateTo As Date?) As ActionResult

        Dim searchResults As List(Of SearchFamilyResult) = FamilyRepository.Search(familyID, If(familyName = "Search By Last Name", Nothing, familyName), PrimarySecondary, caseNumber, SSN, phoneNumber, CellPhoneNumber, Email, streetAddress, city, state, zipCode, showTerminated, termDateFrom, termDateTo, Nothing, True, True, False, False, False, False, False, False, False, False, False, FamilyRepository.UserID).ToList

        Return View("_SearchResults", searchResults)
    End Function

    ''' <summary>
    ''' Employer search for the employer results partial. Both criteria are passed through
    ''' unchanged.
    ''' </summary>
    <HttpGet>
    Function SearchEmployer(ByVal EmployerID As Integer?, ByVal EmployerName As String) As ActionResult

        Dim searchResults As List(Of SearchEmployerResult) = FamilyRepository.SearchEmployer(EmployerID, EmployerName).ToList

        Return View("_SearchResults_Employer", searchResults)
    End Function

    ''' <summary>
    ''' Adds the search-form rules to the Validator, which already holds the FamilyID rules from
    ''' OnActionExecuting. It then republishes all its rules, so the search form checks zip code,
    ''' both phones and both term dates on the client.
    ''' </summary>
    <HttpGet()> _
    Function ShowSearch() As ActionResult
        Validator.Validations.Add(New ValidateZipCode("CriteriaZipCode_Family", "You must enter a 5 or 9 digit zipcode."))
        Validator.Validations.Add(New ValidatePhone("CriteriaPhoneNumber_Family", "You must enter a valid phone number."))
        Validator.Validations.Add(New ValidatePhone("CriteriaCellPhoneNumber_Family", "You must enter a valid cell phone number."))
        Validator.Validations.Add(New ValidateDate("CriteriaTermDateFrom_Family", "A valid beginning Term Date is required."))
        Validator.Validations.Add(New ValidateDate("CriteriaTermDateTo_Family", "A valid ending Term Date is required."))

        ViewData("ClientSideValidations") = Validator.ClientSideValidations

        Return View("_Search")
    End Function

    ''' <summary>
    ''' Same approach for the employer search form, with a numeric check on EmployerID.
    ''' </summary>
    <HttpGet()> _
    Function ShowEmployerSearch() As ActionResult
        Validator.Validations.Add(New ValidateNumeric("EmployerID", "Employer ID requires a numeric value."))

        ViewData("ClientSideValidations") = Validator.ClientSideValidations

        Return View("_SearchEmployer")
    End Function

    ''' <summary>
    ''' Loads the family for the ATSLogins view, falling back to an empty Family on any failure. No
    ''' other data is prepared.
    ''' </summary>
    Function ATSLogins(ByVal id As Integer?) As ActionResult
        Dim _Family As Family

        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        Return View(_Family)
    End Function
    ''' <summary>
    ''' Prepares the CalWORKs tab. It loads the CalWorks form's custom properties and rules, and
    ''' publishes the repository's IneligibilityMonthAfterCashAidTerm value. The JSON action
    ''' CalWORKs_IneligibilityMonthAfterCashAidTerm returns that same value.
    ''' </summary>
    Function CalWORKs(ByVal id As Integer?) As ActionResult
        Dim _Family As Family

        FamilyRepository.CustomPropertiesValidations.GetCustomProperties("FamilyCalWorksForm")

        Dim ValidationsList = New List(Of ValidationBase)

        ValidationsList.AddRange(FamilyRepository.CalWorksValidations.ClientSideValidations)
        ValidationsList.AddRange(FamilyRepository.CustomPropertiesValidations.ClientSideValidations)

        ViewData("ClientSideValidations").AddRange(ValidationsList)

        ViewData("IneligibilityDateMonthOption") = FamilyRepository.IneligibilityMonthAfterCashAidTerm()

        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        Return View(_Family)
    End Function
    ''' <summary>
    ''' History view that needs only the family record itself.
    ''' </summary>
    Function CalWORKsHistory(ByVal id As Integer?) As ActionResult
        Dim _Family As Family

        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        Return View(_Family)
    End Function
    ''' <summary>
    ''' The contact view uses the family record alone; no lookup lists are filled here.
    ''' </summary>
    Function Contact(ByVal id As Integer?) As ActionResult
        Dim _Family As Family

        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        Return View(_Family)
    End Function
    ''' <summary>
    ''' Builds the case-information page: specialists, specialist-form rights, the division-admin
    ''' flag, case-information and custom-property rules, languages, and the division, county,
    ''' termination and specialist lists. Specialist data is read outside the Try that guards the
    ''' family lookup. UpdateCaseInformation repeats that specialist setup on each failure path, so
    ''' its redisplay shows the same data.
    ''' </summary>
    Function CaseInformation(ByVal id As Integer) As ActionResult
        Dim _Family As Family

        Dim _PrimarySpecialist As FamilySpecialist
        Dim _FamilySpecialists As List(Of FamilySpecialist)

        _PrimarySpecialist = FamilyRepository.PrimarySpecialist(id)
        _FamilySpecialists = FamilyRepository.FamilySpecialists(id)

        'ADD security settings
        Dim _SecurityRights_Specialists As SecurityRight = CAREDataRepository.SecurityRepository.FindObjectRights("FamilySpecialistForm")

        'ADD to store how many specialist on this family
        ViewData("NumberOfSpecialist") = _FamilySpecialists.Count
        ViewData("SecurityRights_Specialists") = _SecurityRights_Specialists
        ViewData("ISDivAdmin") = FamilyRepository.AllowDivisionChange()

        If _PrimarySpecialist Is Nothing Then
            ViewData("PrimarySpecialistID") = Nothing
        Else
            ViewData("PrimarySpecialistID") = _PrimarySpecialist.SpecialistID
        End If

        FamilyRepository.CustomPropertiesValidations.GetCustomProperties()

        Dim ValidationsList = New List(Of ValidationBase)
        ValidationsList.AddRange(FamilyRepository.CaseInformationValidations.ClientSideValidations)
        ValidationsList.AddRange(FamilyRepository.CustomPropertiesValidations.ClientSideValidations)

        ViewData("ClientSideValidations").AddRange(ValidationsList)
        ' NativeLanguages is called with False here, unlike PopulateParentInformationLists, which
        ' passes True.
        ViewData("NativeLanguages") = (From e In CAREDataRepository.NativeLanguages(False) Order By e.Name)

        ViewData("FamilyDisableNotificationOfCopyMainAddress") = CAREDataRepository.GetSystemOption("FamilyDisableNotificationOfCopyMainAddress")

        Try
            _Family = FamilyRepository.Find(id)

        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        ' The lists are filled after the lookup, so they are present whether or not the lookup
        ' failed.
        PopulateCaseInformationLists()

        Return View(_Family)
    End Function

    ''' <summary>
    ''' Returns the division transfer date partial, with required and date-format rules on
    ''' TransferDate added to the shared Validator.
    ''' </summary>
    <HttpGet()> _
    Function DivisionTransferDate(ByVal id As Integer) As ActionResult

        Validator.Validations.Add(New ValidateNotEmpty("TransferDate", "You must enter a date."))
        Validator.Validations.Add(New ValidateDate("TransferDate", "A valid date is required."))

        ViewData("ClientSideValidations") = Validator.ClientSideValidations

        Return View("_CaseInformation_DivisionTransferDate")
    End Function

    ''' <summary>
    ''' Lets scripts ask whether FamilyDivisionHistory is on. The option converts implicitly to
    ''' Boolean, so it must hold Boolean text or a number.
    ''' </summary>
    <HttpGet()> _
    Function DivisionTransferDateOption() As JsonResult
        Dim result As Boolean = CAREDataRepository.GetSystemOption("FamilyDivisionHistory")
        Return Json(New With {.result = result}, JsonRequestBehavior.AllowGet)
    End Function

    ''' <summary>
    ''' GET-only view of the family's case number, using the usual Find-or-empty fallback.
    ''' </summary>
    <HttpGet()> _
    Function CaseNumber(ByVal id As Integer) As ActionResult
        Dim _Family As Family

        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        Return View(_Family)
    End Function
    ''' <summary>
    ''' The notes filter has two positions, so the empty default is two blank strings. A posted
    ''' query is split on commas as it is, into however many parts it has.
    ''' </summary>
    Function CaseNotes(ByVal id As Integer?, Optional ByVal query As String = Nothing) As ActionResult
        Dim _Family As Family


        If Not query = "" Then
            ViewData("query") = query.Split(",")
        Else
            ViewData("query") = {"", ""}
        End If

        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        PopulateParentInformationLists()

        Return View(_Family)
    End Function

    ''' <summary>
    ''' Renders the essential-worker application partial with the MELRATIA9600 rules and the same
    ''' application-type and Section VII status options as MELRATIA9600. It uses id.Value, so a
    ''' request without an id throws inside the Try and lands in the general catch with an empty
    ''' Family.
    ''' </summary>
    <HttpGet()> _
    Function EssentialWorkerApplication(ByVal id As Integer?) As ActionResult
        FamilyRepository.CustomPropertiesValidations.GetCustomProperties()

        Dim ValidationsList = New List(Of ValidationBase)
        ValidationsList.AddRange(FamilyRepository.MELRATIA9600Validations.ClientSideValidations)
        ValidationsList.AddRange(FamilyRepository.CustomPropertiesValidations.ClientSideValidations)

        ViewData("ClientSideValidations").AddRange(ValidationsList)

        Dim _Family As Family

        Try
            _Family = FamilyRepository.Find(id.Value)
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        ' Keys 0, 1 and 2 are the posted values, and 0 ("None") is pre-selected.
        Dim _ApplicationTypes As Dictionary(Of Integer, String) = New Dictionary(Of Integer, String)
        Dim _SectionVIIApplicationStatus As Dictionary(Of Integer, String) = New Dictionary(Of Integer, String)

        _ApplicationTypes.Add(0, "None")
        _ApplicationTypes.Add(1, "Initial")
        _ApplicationTypes.Add(2, "Recertification")

        _SectionVIIApplicationStatus.Add(0, "None")
        _SectionVIIApplicationStatus.Add(1, "Accepted")
        _SectionVIIApplicationStatus.Add(2, "Denied")

        ' The option is converted with CInt, so it must hold a number.
        ViewData("DefaultFamilyAddress") = CInt(CAREDataRepository.GetSystemOption("MELRATIA9600FamilyAddress"))
        ViewData("ApplicationType") = New SelectList(_ApplicationTypes.ToArray, "Key", "Value", 0)
        ViewData("SectionVIIEligibilityStatus") = New SelectList(_SectionVIIApplicationStatus.ToArray, "Key", "Value", 0)

        Return View("_EssentialWorkerApp", _Family)
    End Function
    ''' <summary>
    ''' Same preparation as EssentialWorkerApplication for the MELRATIA9600 partial. It also
    ''' publishes the Disable9600Signature flag and the raw Enable9600FamilyFeeProjection option,
    ''' which FamilyFeeProjectionResult reads as well.
    ''' </summary>
    <HttpGet()> _
    Function MELRATIA9600(ByVal id As Integer?) As ActionResult
        FamilyRepository.CustomPropertiesValidations.GetCustomProperties()

        Dim ValidationsList = New List(Of ValidationBase)
        ValidationsList.AddRange(FamilyRepository.MELRATIA9600Validations.ClientSideValidations)
        ValidationsList.AddRange(FamilyRepository.CustomPropertiesValidations.ClientSideValidations)

        ViewData("ClientSideValidations").AddRange(ValidationsList)
        Dim _Family As Family

        Try
            _Family = FamilyRepository.Find(id.Value)
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        Dim _ApplicationTypes As Dictionary(Of Integer, String) = New Dictionary(Of Integer, String)
        Dim _SectionVIIApplicationStatus As Dictionary(Of Integer, String) = New Dictionary(Of Integer, String)

        ' Kept as an Object and published unchanged. FamilyFeeProjectionResult compares the same
        ' option with 1.
        Dim enable9600FeeProjection As Object = CAREDataRepository.GetSystemOption("Enable9600FamilyFeeProjection")

        _ApplicationTypes.Add(0, "None")
        _ApplicationTypes.Add(1, "Initial")
        _ApplicationTypes.Add(2, "Recertification")

        _SectionVIIApplicationStatus.Add(0, "None")
        _SectionVIIApplicationStatus.Add(1, "Accepted")
        _SectionVIIApplicationStatus.Add(2, "Denied")

        ViewData("DefaultFamilyAddress") = CInt(CAREDataRepository.GetSystemOption("MELRATIA9600FamilyAddress"))
        ViewData("DisableSignature") = CInt(CAREDataRepository.GetSystemOption("Disable9600Signature"))
        ViewData("ApplicationType") = New SelectList(_ApplicationTypes.ToArray, "Key", "Value", 0)
        ViewData("SectionVIIEligibilityStatus") = New SelectList(_SectionVIIApplicationStatus.ToArray, "Key", "Value", 0)
        ViewData("Enable9600FamilyFeeProjection") = enable9600FeeProjection

        Return View("_MELRATIA9600", _Family)
    End Function


    ''' <summary>
    ''' Loads the family for the MELRATIA9600Queue view, which is named explicitly.
    ''' </summary>
    <HttpGet()> _
    Function MELRATIA9600Queue(ByVal id As Integer?) As ActionResult
        Dim _Family As Family
        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try
        Return View("MELRATIA9600Queue", _Family)
    End Function

    ''' <summary>
    ''' Shows projected fees for the year that starts at the effective month. When the projection
    ''' option equals 1, fees are recalculated first, so the listing below reads fresh rows.
    ''' Otherwise it lists whatever projection rows already exist for that range.
    ''' </summary>
    Function FamilyFeeProjectionResult(ByVal FamilyID As Integer, ByVal EffectiveDate As Date?, ByVal CalledByNOA As Integer) As ActionResult
        Dim enable9600FeeProjection As Object = CAREDataRepository.GetSystemOption("Enable9600FamilyFeeProjection")

        ' The comparison is late-bound on the option object, so a stored 1 or "1" both match.
        If enable9600FeeProjection = 1 Then
            CAREDataRepository.FamilyFeeEntryRepository.CalculateProjectedFees_9600(FamilyID, EffectiveDate)
        End If

        ' EffectiveDate must have a value, or .Value throws. The window is twelve calendar months
        ' from the first of the effective month. An effective date anywhere in March gives the 1st
        ' of March to the last day of the following February, and one in April the 1st of April to
        ' the 31st of the following March.
        Dim calendarStartDate As Date = New DateTime(EffectiveDate.Value.Year, EffectiveDate.Value.Month, 1)
        Dim calendarStopDate As Date = calendarStartDate.AddMonths(12).AddDays(-1)

        Dim projectedFees As List(Of FamilyFeeProjectionResult) = CAREDataRepository.FamilyFeeProjectionResultRepository.ListByDateRange(FamilyID, calendarStartDate, calendarStopDate)

        ViewData("FamilyID") = FamilyID
        ViewData("StartDate") = calendarStartDate
        ViewData("StopDate") = calendarStopDate
        ViewData("Enable9600FamilyFeeProjection") = enable9600FeeProjection
        ViewData("CalledByNOA") = CalledByNOA
        ' HasProjection holds the row count, not a Boolean; 0 means no projected fee fell inside
        ' the window.
        ViewData("HasProjection") = projectedFees.Count

        Return View("_FamilyFeeProjectionResult")
    End Function

    ''' <summary>
    ''' Prepares the NineDataElements partial. EffectiveDate must be chosen and valid, and the
    ''' numeric NineDataElementsFormat option is published as ReportFormat.
    ''' </summary>
    <HttpGet()> _
    Function NineDataElements(ByVal id As Integer?) As ActionResult

        Validator.Validations.Add(New ValidateNotEmptyListItem("EffectiveDate", "You must enter an Effective Date."))
        Validator.Validations.Add(New ValidateDate("EffectiveDate", "A valid Effective Date is required."))

        ViewData("ClientSideValidations") = Validator.ClientSideValidations
        ViewData("ReportFormat") = CInt(CAREDataRepository.GetSystemOption("NineDataElementsFormat"))

        Dim _Family As Family
        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try
        Return View("_NineDataElements", _Family)
    End Function
    ''' <summary>
    ''' Loads the family and its children in separate Try blocks. A failure while listing children
    ''' leaves an empty child list but the family still renders, and a failed family lookup does not
    ''' stop the children lookup. Child security rights are published before either.
    ''' </summary>
    Function Children(ByVal id As Integer?) As ActionResult

        Dim _Family As Family

        ViewData("ChildSecurityRights") = FamilyRepository.ChildSecurityValidations.SecurityRights

        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        Try
            ViewData("Children") = FamilyRepository.Children(id)
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, FamilyRepository)

            ViewData("Children") = New List(Of Child)
        Catch ex As Exception
            ProcessSystemError(ex)

            ViewData("Children") = New List(Of Child)
        End Try


        PopulateParentInformationLists()

        Return View(_Family)
    End Function

    ''' <summary>
    ''' GET-only compliance view built from the family record alone.
    ''' </summary>
    <HttpGet()> _
    Function Compliance(ByVal id As Integer?) As ActionResult
        Dim _Family As Family
        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try
        Return View(_Family)
    End Function

    ''' <summary>
    ''' Division history view. Rows are written by UpdateCaseInformation when the
    ''' FamilyDivisionHistory option is on.
    ''' </summary>
    Function DivisionHistory(ByVal id As Integer?) As ActionResult
        Dim _Family As Family

        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        Return View(_Family)
    End Function

    ''' <summary>
    ''' Document rules come from FamilyDocumentRepository. The query string splits on commas into
    ''' the three filter positions and defaults to three blanks when empty or Nothing.
    ''' </summary>
    Function Documents(ByVal id As Integer?, Optional ByVal query As String = Nothing) As ActionResult
        Dim _documentRepository As FamilyDocumentRepository = CAREDataRepository.FamilyDocumentRepository()

        FamilyRepository.CustomPropertiesValidations.GetCustomProperties()

        Dim ValidationsList = New List(Of ValidationBase)
        ValidationsList.AddRange(_documentRepository.FamilyDocumentValidator.ClientSideValidations)
        ValidationsList.AddRange(_documentRepository.CustomPropertiesValidations.ClientSideValidations)

        ViewData("ClientSideValidations").AddRange(ValidationsList)

        '        lstDocumentTab: 0 = Document Name; 1 = Document Type; 2 = Date Provided; 3 = Note selected to this function will override
        If Not query = "" Then
            ViewData("query") = query.Split(",")
        Else
            ViewData("query") = {"", "", ""}
        End If

        ViewData("parentId") = id

        'Get a blank family record
        Dim _family As Family

        Try
            _family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _family = New Family
        End Try

        Return View(_family)
    End Function

    ''' <summary>
    ''' Eligibility view built from the family record alone.
    ''' </summary>
    Function Eligibility(ByVal id As Integer?) As ActionResult
        Dim _Family As Family
        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try
        Return View(_Family)
    End Function

    ''' <summary>
    ''' Employment rows are read inside the same Try as the family, so if either read fails,
    ''' FamilyEmployments stays unset.
    ''' </summary>
    Function Employment(ByVal id As Integer?) As ActionResult
        Dim _Family As Family

        Try
            _Family = FamilyRepository.Find(id)

            ViewData("FamilyEmployments") = FamilyRepository.FamilyEmployments(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        PopulateParentInformationLists()

        Return View(_Family)
    End Function

    ''' <summary>
    ''' Adds only a required-EffectiveDate rule, on top of the FamilyID rules already in the
    ''' Validator.
    ''' </summary>
    Function Enrollment(ByVal id As Integer?) As ActionResult
        Validator.Validations.Add(New ValidateNotEmptyListItem("EffectiveDate", "You must enter an Effective Date."))

        ViewData("ClientSideValidations") = Validator.ClientSideValidations

        Dim _Family As Family
        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try
        PopulateParentInformationLists()
        Return View("_Enrollment", _Family)

    End Function

    ''' <summary>
    ''' Fee tab. It computes the same three balances as Dashboard from the invoice list, publishes
    ''' the fee, full-fee and invoice lists as Nothing when empty, and adds the family-fee and
    ''' custom-property rules. The balances are computed before the family lookup, so they appear
    ''' even when that lookup fails.
    ''' </summary>
    Public Function FamilyFee(ByVal id As Integer?) As ActionResult
        Dim _Family As Family
        Dim TotalBalance As Decimal
        Dim PPTotalBalance As Decimal
        Dim ThirtyDayBalance As Decimal

        Dim lstFeeList = FamilyRepository.FamilyFees_FeeList(id)
        Dim lstFullFees = FamilyRepository.FamilyFees_FullFees(id)
        Dim lstFamilyInvoices = FamilyRepository.FamilyFees_Invoice(id)

        For Each item In lstFamilyInvoices
            TotalBalance += item.Debits - item.Credits
            ' As on the dashboard, this keeps the last invoice's PPBalance rather than a sum.
            PPTotalBalance = Utilities.DefaultIfEmpty(item.PPBalance, 0)

            If DateTime.Now().Subtract(item.InvoiceDate).Days >= 30 Then
                ThirtyDayBalance += item.Balance
            End If

        Next


        FamilyRepository.CustomPropertiesValidations.GetCustomProperties()
        Dim validationsList = New List(Of ValidationBase)

        validationsList.AddRange(FamilyRepository.FamilyFeeValidations.ClientSideValidations)
        validationsList.AddRange(FamilyRepository.CustomPropertiesValidations.ClientSideValidations)

        ViewData("ClientSideValidations").AddRange(validationsList)

        ViewData("FeeList") = IIf(lstFeeList.Count > 0, lstFeeList, Nothing)
        ViewData("FullFees") = IIf(lstFullFees.Count > 0, lstFullFees, Nothing)
        ViewData("Invoices") = IIf(lstFamilyInvoices.Count > 0, lstFamilyInvoices, Nothing)
        ViewData("TotalBalance") = TotalBalance
        ViewData("PPTotalBalance") = PPTotalBalance
        ViewData("OverDue30Days") = ThirtyDayBalance

        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        Return View("FamilyFee", _Family)
    End Function

    ''' <summary>
    ''' Passes the repository's string-to-string projection dictionary straight to the partial as
    ''' its model.
    ''' </summary>
    Function ProjectedFees(ByVal FamilyID As Integer) As ActionResult
        Dim result As Dictionary(Of String, String) = CAREDataRepository.FamilyFeeEntryRepository.ProjectedFees(FamilyID)

        Return View("_FamilyFee_Projected", result)
    End Function

    ''' <summary>
    ''' Sets up the report-criteria partial. ReportName and CalledForm identify the report and the
    ''' calling page, and the rules cover division, the three IDs, and a required, valid effective
    ''' date.
    ''' </summary>
    <HttpGet()> _
    Function FoodProgramApplication(ByVal id As Integer?) As ActionResult
        Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
        Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
        Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
        Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
        Validator.Validations.Add(New ValidateDate("EffectiveDate", "A valid effective date is required."))
        Validator.Validations.Add(New ValidateNotEmpty("EffectiveDate", "You must enter an effective date."))

        ViewData("ClientSideValidations") = Validator.ClientSideValidations

        ViewData("ReportName") = "FoodProgramApplicationReport"
        ViewData("CalledForm") = "Family"
        Dim _Family As Family
        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try
        Return View("_FoodProgramApplication", _Family)
    End Function

    ''' <summary>
    ''' Income and fee view built from the family record alone.
    ''' </summary>
    Function IncomeFee(ByVal id As Integer?) As ActionResult
        Dim _Family As Family
        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try
        Return View(_Family)
    End Function
    ''' <summary>
    ''' Need-status view built from the family record alone.
    ''' </summary>
    Function NeedStatus(ByVal id As Integer?) As ActionResult
        Dim _Family As Family
        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try
        Return View(_Family)
    End Function
    ''' <summary>
    ''' Service-need view built from the family record alone.
    ''' </summary>
    Function ServiceNeed(ByVal id As Integer?) As ActionResult
        Dim _Family As Family
        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try
        Return View(_Family)
    End Function

    ''' <summary>
    ''' Unlike Dashboard_NOA, this publishes FamilyNOAs unsorted, in the order the repository
    ''' returns them.
    ''' </summary>
    <HttpGet()> _
    Function NOA(ByVal id As Integer?) As ActionResult
        Dim _Family As Family

        Try
            _Family = FamilyRepository.Find(id)

            ViewData("FamilyNOAs") = FamilyRepository.FamilyNOAs(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        PopulateParentInformationLists()

        Return View(_Family)
    End Function

    ''' <summary>
    ''' Payment plan view, with the parent lists filled after the lookup.
    ''' </summary>
    Function PaymentPlan(ByVal id As Integer?) As ActionResult
        Dim _Family As Family

        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        PopulateParentInformationLists()

        Return View("PaymentPlan", _Family)
    End Function

    ''' <summary>
    ''' Payment plan queue view, prepared the same way as PaymentPlan.
    ''' </summary>
    Function PaymentPlanQueue(ByVal id As Integer?) As ActionResult
        Dim _Family As Family

        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        PopulateParentInformationLists()

        Return View("PaymentPlanQueue", _Family)
    End Function


    ''' <summary>
    ''' Besides the per-field checks, ValidateDateRange ties StartDate and StopDate together, so a
    ''' stop date earlier than the start date fails on the client.
    ''' </summary>
    Function PersonalRights(ByVal id As Integer?) As ActionResult
        Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
        Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
        Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
        Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
        Validator.Validations.Add(New ValidateNotEmptyListItem("AgencyOwnedCenter", "You must select an agency owned center filter."))
        Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
        Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
        Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The stop date cannot occur earlier than the start date."))
        Validator.Validations.Add(New ValidatePhone("PhoneNumber", "A valid phone number is required."))

        ViewData("ClientSideValidations") = Validator.ClientSideValidations

        Dim _Family As Family
        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try
        PopulateParentInformationLists()

        Return View("_PersonalRights", _Family)
    End Function
    ''' <summary>
    ''' Reminders view, with the parent lists filled after the lookup.
    ''' </summary>
    Function Reminders(ByVal id As Integer?) As ActionResult
        Dim _Family As Family
        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        PopulateParentInformationLists()

        Return View(_Family)
    End Function
    ''' <summary>
    ''' School rows are read in the same Try as the family, so if either read fails, FamilySchools
    ''' stays unset.
    ''' </summary>
    Function School(ByVal id As Integer?) As ActionResult
        Dim _Family As Family

        Try
            _Family = FamilyRepository.Find(id)

            ViewData("FamilySchools") = FamilyRepository.FamilySchools(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        PopulateParentInformationLists()

        Return View(_Family)
    End Function

    ''' <summary>
    ''' When the family has no social worker record, a new unsaved one linked to the family is
    ''' published so the form can still render. On a general failure an empty one is published. On a
    ''' validation failure, FamilySocialWorker is left unset.
    ''' </summary>
    Function SocialWorker(ByVal id As Integer?) As ActionResult
        Dim _Family As Family
        Dim _FamilySocialWorker As FamilySocialWorker

        FamilyRepository.CustomPropertiesValidations.GetCustomProperties("FamilySocialWorkerForm")

        Dim ValidationsList = New List(Of ValidationBase)
        ValidationsList.AddRange(FamilyRepository.SocialWorkerValidations.ClientSideValidations)
        ValidationsList.AddRange(FamilyRepository.CustomPropertiesValidations.ClientSideValidations)

        ViewData("ClientSideValidations").AddRange(ValidationsList)

        Try
            _Family = FamilyRepository.Find(id)
            _FamilySocialWorker = FamilyRepository.FamilySocialWorker(id)

            ViewData("FamilySocialWorker") = If(_FamilySocialWorker Is Nothing, New FamilySocialWorker With {.Family = _Family}, _FamilySocialWorker)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family

            ViewData("FamilySocialWorker") = New FamilySocialWorker
        End Try

        Return View(_Family)
    End Function

    ''' <summary>
    ''' The specialist-status choices come from ReturnSpecialistStatuses and are published
    ''' regardless of the lookup result.
    ''' </summary>
    <HttpGet()> _
    Function Specialists(ByVal id As Integer) As ActionResult
        Dim _Family As Family

        Try
            _Family = FamilyRepository.Find(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        ViewData("SpecialistStatuses") = ReturnSpecialistStatuses()

        Return View(_Family)
    End Function

    ''' <summary>
    ''' Target of the red-flag redirects in Show, Dashboard and LookupID. It loads the family's
    ''' status entries for the page.
    ''' </summary>
    Function StatusEntry(ByVal id As Integer?) As ActionResult
        Dim _Family As Family

        Try
            _Family = FamilyRepository.Find(id)

            ViewData("FamilyStatuses") = FamilyRepository.FamilyStatusEntries(id)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        PopulateParentInformationLists()

        Return View(_Family)
    End Function
    ''' <summary>
    ''' Creates ChildTransferRepository on demand and lists the family's child transfers, passing
    ''' Nothing as the second argument.
    ''' </summary>
    Function Transfer(ByVal id As Integer?) As ActionResult
        ChildTransferRepository = CAREDataRepository.ChildTransferRepository()
        Dim _Family As Family
        Try
            _Family = FamilyRepository.Find(id)
            ViewData("lstTransferChildren") = ChildTransferRepository.ListByFamily(id, Nothing)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            _Family = New Family
        End Try

        PopulateParentInformationLists()

        Return View(_Family)
    End Function

    ''' <summary>
    ''' Saves the CalWORKs tab. It rebuilds the tab's rules and case lists so every return path can
    ''' redisplay CalWorks, binds only the listed stage, aid and activity fields, and saves through
    ''' UpdateCalWorksInformation. Success redirects back to CalWorks for the same family.
    ''' </summary>
    <HttpPost()> _
    Function UpdateCalWorks(ByVal ID As Integer, ByVal form As FormCollection) As ActionResult
        Dim _Family As Family

        FamilyRepository.CustomPropertiesValidations.GetCustomProperties("FamilyCalWorksForm")

        Dim ValidationsList = New List(Of ValidationBase)
        ValidationsList.AddRange(FamilyRepository.CalWorksValidations.ClientSideValidations)
        ValidationsList.AddRange(FamilyRepository.CustomPropertiesValidations.ClientSideValidations)

        ViewData("ClientSideValidations").AddRange(ValidationsList)

        ' PopulateCaseInformationLists also moves any pending ReminderSpecialistUpdated flag from
        ' TempData into ViewData.
        PopulateCaseInformationLists()

        'If the parent information security category cannot be adjusted...
        Try
            'Find out who's the account
            _Family = FamilyRepository.Find(ID)
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            Return View("CalWorks", New Family)
        Catch ex As Exception
            ProcessSystemError(ex)
            Return View("CalWorks", New Family)
        End Try

        ' Only these eighteen fields can be set from the post; anything else in the form is
        ' ignored.
        If TryUpdateModel(_Family, New String() {"Stage1Date", "Stage2Date", "Stage3Date", "Stage1Stop", "Stage2Stop", "Stage3Stop", "CashAidTermDate", "IneligibilityDate",
                                                 "DiversionDate", "OnAid", "NoLongerOnAid", "TwoParent",
                                                    "ActivityP", "ActivityS", "ActivityC", "DiversionP", "DiversionS", "DiversionC"}, form.ToValueProvider()) Then
            Try

                'Update the data
                FamilyRepository.UpdateCalWorksInformation(_Family)


                'Display sucessful message
                DisplayNotice("The CalWORKs information was successfully updated!")

                Return RedirectToAction("CalWorks", New With {.id = _Family.ID})

            Catch ex As ModelValidationException
                'Display validation problems
                ProcessValidationErrors(ex, FamilyRepository)
                DisplayNotice(ex.Message)
                Return View("CalWorks", _Family)

            Catch ex As Exception
                ProcessSystemError(ex)

                Return View("CalWorks", _Family)
            End Try
        End If

        ModelState.AddModelError("message", "There was an error updating the family information.  Please review the errors below.")
        Return View("CalWorks", _Family)
    End Function

    ''' <summary>
    ''' Saves the case-information tab and the primary specialist. The division before binding is
    ''' kept so a change can be detected and passed to UpdateCaseInformation. The whitelisted fields
    ''' are then bound, division history is written if needed, the case is saved, and the primary
    ''' specialist is added, replaced or removed. Every failure path reloads the specialist data so
    ''' CaseInformation can redisplay.
    ''' </summary>
    <HttpPost()> _
    Function UpdateCaseInformation(ByVal ID As Integer, ByVal form As FormCollection) As ActionResult
        Dim _Family As Family
        Dim OldDivision As Integer

        FamilyRepository.CustomPropertiesValidations.GetCustomProperties("FamilyCaseInformationForm")

        Dim ValidationsList = New List(Of ValidationBase)
        ValidationsList.AddRange(FamilyRepository.CaseInformationValidations.ClientSideValidations)
        ValidationsList.AddRange(FamilyRepository.CustomPropertiesValidations.ClientSideValidations)

        ViewData("ClientSideValidations").AddRAnge(ValidationsList)

        ViewData("PrimarySpecialistID") = Nothing
        ViewData("NativeLanguages") = (From e In CAREDataRepository.NativeLanguages(False) Order By e.Name)

        ' Created at most once per controller instance, and used only to delete a specialist
        ' below.
        If FamilySpecialistRepository Is Nothing Then
            FamilySpecialistRepository = CAREDataRepository.FamilySpecialistRepository
        End If

        PopulateCaseInformationLists()

        'If the parent information security category cannot be adjusted...
        Try
            'Find out who's the account
            _Family = FamilyRepository.Find(ID)
            ' Captured before TryUpdateModel overwrites DivisionID; it is the only record of the
            ' previous division.
            OldDivision = _Family.DivisionID
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            Return View("Show", New Family)
        Catch ex As Exception
            ' On a general failure, the case page is rebuilt with specialist data for the posted
            ' ID and shown with an empty Family.
            ProcessSystemError(ex)

            Dim _PrimarySpecialist As FamilySpecialist = FamilyRepository.PrimarySpecialist(ID)
            Dim _FamilySpecialists As List(Of FamilySpecialist) = FamilyRepository.FamilySpecialists(ID)

            'ADD security settings
            Dim _SecurityRights_Specialists As SecurityRight = CAREDataRepository.SecurityRepository.FindObjectRights("FamilySpecialistForm")

            'ADD to store how many specialist on this family
            ViewData("NumberOfSpecialist") = _FamilySpecialists.Count
            ViewData("SecurityRights_Specialists") = _SecurityRights_Specialists
            ViewData("ISDivAdmin") = FamilyRepository.AllowDivisionChange()
            If _PrimarySpecialist Is Nothing Then
                ViewData("PrimarySpecialistID") = Nothing
            Else
                ViewData("PrimarySpecialistID") = _PrimarySpecialist.SpecialistID
            End If
            Return View("CaseInformation", New Family)
        End Try

        ' The whitelist limits binding to these case, address and contact fields. Specialists are
        ' handled separately, from raw form values.
        If TryUpdateModel(_Family, New String() {"DivisionID", "SingleParent", "ExcludeFromFoodProgram", "TwoParent", "SSNConsent", "DocumentLanguageID", "Certified", "WaiveFee",
                                                 "CertStartDate", "CertStopDate",
                                                 "FirstServedDate", "TermDate", "TerminationReasonID", "CaseNumber", "FoodProgramCaseNumber", "PID", "CalWORKsID", "FDPIRID", "KINGAPID", "PaymentPlanDate",
                                                 "Address1", "Address2", "City", "State", "ZipCode", "CountyID",
                                                 "MailAddress1", "MailAddress2", "MailCity", "MailState", "MailZipCode",
                                                 "Paperless", "ReceiveTextMessages"}, form.ToValueProvider()) Then
            ' A changed division writes a history row before the main save, but only when
            ' FamilyDivisionHistory is on; the row is dated by the posted DivisionTransferDate. A
            ' missing or unparseable date makes CType throw, and the general catch below reports
            ' it.
            Try

                'Check if the family's division was changed.
                'If the family's division was changed...
                If _Family.DivisionID <> OldDivision Then
                    'If the system option for creating a division history record is turned on...
                    If CAREDataRepository.GetSystemOption("FamilyDivisionHistory") Then
                        'Create a new division history record.
                        FamilyRepository.CreateDivisionHistory(_Family.ID, CType(form("DivisionTransferDate"), Date))
                    End If
                End If

                'Update the data
                FamilyRepository.UpdateCaseInformation(_Family, OldDivision)

                'Begin code for saving primary/additional specialist
                Dim NewSpecialist As New FamilySpecialist
                ' Read after the case save. Its count decides which specialist branch runs below
                ' and is also published for the view.
                Dim lstSpecialist As List(Of FamilySpecialist) = FamilyRepository.FamilySpecialists(_Family.ID)
                ' The result is used below only as a flag: 1 enables the reminder check.
                Dim _8501PendingResult As Integer = FamilyRepository.UpdateComplianceSpecialist()

                ViewData("NumberOfSpecialist") = lstSpecialist.Count


                '----Start Save Specialist----
                If Len(form("PrimarySpecialistID")) > 0 Then

                    'Special code to remove a specialist on EditSpecialist View
                    If lstSpecialist.Count = 1 Then
                        ' With exactly one specialist, the existing primary record is edited in
                        ' place instead of the blank NewSpecialist.
                        NewSpecialist = FamilyRepository.PrimarySpecialist(_Family.ID)
                    End If

                    NewSpecialist.SpecialistID = form("PrimarySpecialistID")
                    NewSpecialist.PrimarySpecialist = True


                    'Add NEW Primary Specialist
                    If lstSpecialist.Count = 0 Then
                        ' With no specialists yet, the posted one is added as primary. With one,
                        ' the record is updated, passing the previous ID from OldSpecialistID (0
                        ' when blank). With two or more, no specialist is written here.
                        NewSpecialist = FamilyRepository.AddSpecialist(_Family, NewSpecialist)

                        'Update from Previous to NEW PrimarySpecialist
                    ElseIf lstSpecialist.Count = 1 Then
                        Dim oldSpecialistID = If(form("OldSpecialistID") = "", 0, CInt(form("OldSpecialistID")))
                        FamilyRepository.UpdateSpecialist(NewSpecialist, oldSpecialistID)
                    End If

                    ' Re-reads the primary after the save so the view gets the stored value.
                    ViewData("PrimarySpecialistID") = FamilyRepository.PrimarySpecialist(_Family.ID).SpecialistID

                    'Special code to remove a specialist on EditSpecialist View
                ElseIf lstSpecialist.Count = 1 Then
                    ' A blank PrimarySpecialistID with exactly one specialist removes the primary
                    ' record, if one exists.
                    Dim _FamilySpecialist1 As FamilySpecialist = FamilyRepository.PrimarySpecialist(_Family.ID)
                    If _FamilySpecialist1 IsNot Nothing Then
                        FamilySpecialistRepository.Delete(_FamilySpecialist1)
                    End If
                End If

                ' The reminder flag is set only when an old specialist was posted, the pending
                ' result is 1 and the new ID differs. For example, old 12 and new 15 sets it,
                ' while old 12 and new 12 does not. The outer And evaluates every operand, but
                ' CInt runs only in the inner If, after the blank check has passed.
                If form("OldSpecialistID") IsNot Nothing And Not form("OldSpecialistID") = "" And _8501PendingResult = 1 Then
                    If NewSpecialist.SpecialistID <> CInt(form("OldSpecialistID")) Then
                        ' TempData survives the redirect, after which PopulateCaseInformationLists
                        ' copies the flag into ViewData.
                        TempData("ReminderSpecialistUpdated") = True
                    End If
                End If


                DisplayNotice("The family case information was successfully updated!")

                Return RedirectToAction("CaseInformation", New With {.id = _Family.ID})

            Catch ex As ModelValidationException
                'Display validation problems
                ProcessValidationErrors(ex, FamilyRepository)
                DisplayNotice(ex.Message)
                Dim _PrimarySpecialist As FamilySpecialist = FamilyRepository.PrimarySpecialist(ID)
                Dim _FamilySpecialists As List(Of FamilySpecialist) = FamilyRepository.FamilySpecialists(ID)

                'ADD security settings
                Dim _SecurityRights_Specialists As SecurityRight = CAREDataRepository.SecurityRepository.FindObjectRights("FamilySpecialistForm")

                'ADD to store how many specialist on this family
                ViewData("NumberOfSpecialist") = _FamilySpecialists.Count
                ViewData("SecurityRights_Specialists") = _SecurityRights_Specialists
                ViewData("ISDivAdmin") = FamilyRepository.AllowDivisionChange()

                If _PrimarySpecialist Is Nothing Then
                    ViewData("PrimarySpecialistID") = Nothing
                Else
                    ViewData("PrimarySpecialistID") = _PrimarySpecialist.SpecialistID
                End If

                Return View("CaseInformation", _Family)

            Catch ex As Exception
                ProcessSystemError(ex)

                Dim _PrimarySpecialist As FamilySpecialist = FamilyRepository.PrimarySpecialist(ID)
                Dim _FamilySpecialists As List(Of FamilySpecialist) = FamilyRepository.FamilySpecialists(ID)

                'ADD security settings
                Dim _SecurityRights_Specialists As SecurityRight = CAREDataRepository.SecurityRepository.FindObjectRights("FamilySpecialistForm")

                'ADD to store how many specialist on this family
                ViewData("NumberOfSpecialist") = _FamilySpecialists.Count
                ViewData("SecurityRights_Specialists") = _SecurityRights_Specialists
                ViewData("ISDivAdmin") = FamilyRepository.AllowDivisionChange()

                If _PrimarySpecialist Is Nothing Then
                    ViewData("PrimarySpecialistID") = Nothing
                Else
                    ViewData("PrimarySpecialistID") = _PrimarySpecialist.SpecialistID
                End If

                Return View("CaseInformation", _Family)
            End Try
        End If

        ' Binding failed, so the case page is redisplayed with the bound family and freshly read
        ' specialist data.
        ModelState.AddModelError("message", "There was an error updating the family information.  Please review the errors below.")

        Dim _PrimarySpecialist2 As FamilySpecialist = FamilyRepository.PrimarySpecialist(ID)
        Dim _FamilySpecialists2 As List(Of FamilySpecialist) = FamilyRepository.FamilySpecialists(ID)

        'ADD security settings
        Dim _SecurityRights_Specialists2 As SecurityRight = CAREDataRepository.SecurityRepository.FindObjectRights("FamilySpecialistForm")

        'ADD to store how many specialist on this family
        ViewData("NumberOfSpecialist") = _FamilySpecialists2.Count
        ViewData("SecurityRights_Specialists") = _SecurityRights_Specialists2
        ViewData("ISDivAdmin") = FamilyRepository.AllowDivisionChange()

        If _PrimarySpecialist2 Is Nothing Then
            ViewData("PrimarySpecialistID") = Nothing
        Else
            ViewData("PrimarySpecialistID") = _PrimarySpecialist2.SpecialistID
        End If
        Return View("CaseInformation", _Family)
    End Function


    ''' <summary>
    ''' Saves the payment-plan date from the fee tab. Fee lists and balances are rebuilt first for
    ''' any redisplay. Then only PaymentPlanDate changes, and the family is saved through
    ''' UpdateCaseInformation with its own current division, so no division change is seen.
    ''' </summary>
    <HttpPost()> _
    Function UpdateFamilyFee(ByVal ID As Long, ByVal familyFee As FormCollection) As ActionResult
        Dim _Family As Family

        Dim validationsList = New List(Of ValidationBase)
        validationsList.AddRange(FamilyRepository.FamilyFeeValidations.ClientSideValidations)

        Dim TotalBalance As Decimal
        Dim PPTotalBalance As Decimal

        Dim lstFeeList = FamilyRepository.FamilyFees_FeeList(ID)
        Dim lstFullFees = FamilyRepository.FamilyFees_FullFees(ID)
        Dim lstFamilyInvoices = FamilyRepository.FamilyFees_Invoice(ID)

        For Each item In lstFamilyInvoices
            TotalBalance += item.Debits - item.Credits
            PPTotalBalance = Utilities.DefaultIfEmpty(item.PPBalance, 0)
        Next

        ViewData("FeeList") = IIf(lstFeeList.Count > 0, lstFeeList, Nothing)
        ViewData("FullFees") = IIf(lstFullFees.Count > 0, lstFullFees, Nothing)
        ViewData("Invoices") = IIf(lstFamilyInvoices.Count > 0, lstFamilyInvoices, Nothing)
        ViewData("TotalBalance") = TotalBalance
        ViewData("PPTotalBalance") = PPTotalBalance

        Dim oldDivision As Integer

        'If the parent information security category cannot be adjusted...
        Try
            'Find out who's the account
            _Family = FamilyRepository.Find(ID)
            oldDivision = _Family.DivisionID
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
            Return View("FamilyFee", _Family)
        Catch ex As Exception
            ProcessSystemError(ex)
            Return View("FamilyFee", New Family)
        End Try

        ' A blank or missing date clears PaymentPlanDate. Any other value goes through CDate, so
        ' an unparseable date throws at this point.
        _Family.PaymentPlanDate = If(Utilities.DefaultIfEmpty(familyFee("PaymentPlanDate"), Nothing) Is Nothing, CType(Nothing, Date?), CDate(familyFee("PaymentPlanDate")))

        Try

            'Update the data
            FamilyRepository.UpdateCaseInformation(_Family, oldDivision)

            'Display sucessful message
            DisplayNotice("The family fee information was successfully updated!")

            Return RedirectToAction("FamilyFee", New With {.id = _Family.ID})

        Catch ex As ModelValidationException
            'Display validation problems
            ProcessValidationErrors(ex, FamilyRepository)
            DisplayNotice(ex.Message)
            Return View("FamilyFee", _Family)

        Catch ex As Exception
            ProcessSystemError(ex)

            Return View("FamilyFee", _Family)
        End Try
    End Function

    ''' <summary>
    ''' Saves the family's social worker. It loads the existing record or creates a new one linked
    ''' to the family, binds only the listed fields, and saves through UpdateSocialWorker. On a
    ''' lookup failure, the SocialWorker view gets the raw FormCollection as its model. Save and
    ''' bind failures redisplay the view with the family, and put the bound social worker in
    ''' ViewData.
    ''' </summary>
    <HttpPost()> _
    Function UpdateSocialWorker(ByVal ID As Long, ByVal familySocialWorkerData As FormCollection) As ActionResult
        Dim _Family As Family
        Dim _FamilySocialWorker As FamilySocialWorker

        FamilyRepository.CustomPropertiesValidations.GetCustomProperties("FamilySocialWorkerForm")

        Dim ValidationsList = New List(Of ValidationBase)
        ValidationsList.AddRange(FamilyRepository.SocialWorkerValidations.ClientSideValidations)
        ValidationsList.AddRange(FamilyRepository.CustomPropertiesValidations.ClientSideValidations)

        ViewData("ClientSideValidations").AddRange(ValidationsList)

        'Try to find the family's current social worker record
        Try
            _Family = FamilyRepository.Find(ID)
            ' If() with two arguments returns the first unless it is Nothing, so a family with no
            ' social worker gets a new record tied to it.
            _FamilySocialWorker = If(FamilyRepository.FamilySocialWorker(ID), New FamilySocialWorker With {.Family = _Family})
        Catch ex As ModelValidationException
            'Display problems
            ProcessValidationErrors(ex, FamilyRepository)
            _Family = New Family
            _FamilySocialWorker = New FamilySocialWorker

            Return View("SocialWorker", familySocialWorkerData)
        Catch ex As Exception
            ProcessSystemError(ex)

            Return View("SocialWorker", familySocialWorkerData)
        End Try
        'Attempt update the record.
        If TryUpdateModel(_FamilySocialWorker, New String() {"Name", "FileNo", "Region", "State", "Phone", "Extension", "ExpirationDate", "DCFS", "FosterCare"}, familySocialWorkerData.ToValueProvider()) Then

            Try
                'Make update to the database.
                FamilyRepository.UpdateSocialWorker(_FamilySocialWorker)

                'Display a success message.
                DisplayNotice("The social worker information was successfully updated!")

                'Redirect to the social worker form.
                Return RedirectToAction("SocialWorker", New With {.id = _Family.ID})

            Catch ex As ModelValidationException
                'Display validation problems
                ProcessValidationErrors(ex, FamilyRepository)
                DisplayNotice(ex.Message)
                ViewData("FamilySocialWorker") = _FamilySocialWorker
                Return View("SocialWorker", _Family)

            Catch ex As Exception
                ProcessSystemError(ex)

                ViewData("FamilySocialWorker") = _FamilySocialWorker
                Return View("SocialWorker", _Family)
            End Try
        End If

        ViewData("FamilySocialWorker") = _FamilySocialWorker
        Return View("SocialWorker", _Family)
    End Function

    ''' <summary>
    ''' Binds the posted parent fields onto familyRecord and returns whether binding succeeded.
    ''' Name, contact, demographic and military fields are always bound. Each parent's date of
    ''' birth, SSN and attendance code are added only when the SubFormSecurity rights from
    ''' OnActionExecuting grant both view and edit, so a user who can view an SSN but not edit it
    ''' cannot change it by posting the field.
    ''' </summary>
    Private Function UpdateParentInformation(ByVal familyData As FormCollection, ByRef familyRecord As Family) As Boolean
        'Build a list of fields to be updated
        Dim fieldsToBeUpdate As New List(Of String)

        fieldsToBeUpdate.Add("PrimaryFirstName")
        fieldsToBeUpdate.Add("PrimaryLastName")
        fieldsToBeUpdate.Add("PrimaryMiddleName")
        fieldsToBeUpdate.Add("PrimaryHomePhone")
        fieldsToBeUpdate.Add("PrimaryWorkPhone")
        fieldsToBeUpdate.Add("PrimaryWorkPhoneExtension")
        fieldsToBeUpdate.Add("PrimaryCellPhone")
        fieldsToBeUpdate.Add("PrimaryEmailAddress")
        fieldsToBeUpdate.Add("PrimaryRelationshipID")
        fieldsToBeUpdate.Add("PrimaryGEARSClientID")
        fieldsToBeUpdate.Add("PrimaryGenderID")
        fieldsToBeUpdate.Add("PrimaryEthnicityID")
        fieldsToBeUpdate.Add("PrimaryNativeLanguageID")
        fieldsToBeUpdate.Add("PrimaryBillingCategoryID")
        fieldsToBeUpdate.Add("PrimaryEducationLevelID")
        fieldsToBeUpdate.Add("PrimaryMaritalStatusID")
        fieldsToBeUpdate.Add("PrimaryAddSMS")
        fieldsToBeUpdate.Add("SecondaryFirstName")
        fieldsToBeUpdate.Add("SecondaryLastName")
        fieldsToBeUpdate.Add("SecondaryHomePhone")
        fieldsToBeUpdate.Add("SecondaryWorkPhone")
        fieldsToBeUpdate.Add("SecondaryWorkPhoneExtension")
        fieldsToBeUpdate.Add("SecondaryCellPhone")
        fieldsToBeUpdate.Add("SecondaryEmailAddress")
        fieldsToBeUpdate.Add("SecondaryRelationshipID")
        fieldsToBeUpdate.Add("SecondaryGEARSClientID")
        fieldsToBeUpdate.Add("SecondaryGenderID")
        fieldsToBeUpdate.Add("SecondaryEthnicityID")
        fieldsToBeUpdate.Add("SecondaryNativeLanguageID")
        fieldsToBeUpdate.Add("SecondaryBillingCategoryID")
        fieldsToBeUpdate.Add("SecondaryAddSMS")
        fieldsToBeUpdate.Add("PrimaryActiveUSMilitan")
        fieldsToBeUpdate.Add("PrimaryActiveNationalGuard")
        fieldsToBeUpdate.Add("SecondaryActiveUSMilitan")
        fieldsToBeUpdate.Add("SecondaryActiveNationalGuard")
        fieldsToBeUpdate.Add("PreferredContactType")
        fieldsToBeUpdate.Add("SecondaryPreferredContactType")

        'If allowed, update the DOB field.
        If ViewData("SubFormSecurity")("PrimaryDOB").CanView = True And ViewData("SubFormSecurity")("PrimaryDOB").CanEdit = True Then
            ' Both CanView and CanEdit must be True. And evaluates both lookups, so each of these
            ' keys has to exist in SubFormSecurity.
            fieldsToBeUpdate.Add("PrimaryDOB")
        End If

        'If allowed, update the SSN field.
        If ViewData("SubFormSecurity")("PrimarySSN").CanView = True And ViewData("SubFormSecurity")("PrimarySSN").CanEdit = True Then
            fieldsToBeUpdate.Add("PrimarySSN")
        End If

        'If allowed, update the AttendanceCode field.
        If ViewData("SubFormSecurity")("PrimaryAttendanceCode").CanView = True And ViewData("SubFormSecurity")("PrimaryAttendanceCode").CanEdit = True Then
            fieldsToBeUpdate.Add("PrimaryAttendanceCode")
        End If

        'If allowed, update the DOB field.
        If ViewData("SubFormSecurity")("SecondaryDOB").CanView = True And ViewData("SubFormSecurity")("SecondaryDOB").CanEdit = True Then
            fieldsToBeUpdate.Add("SecondaryDOB")
        End If

        'If allowed, update the SSN field.
        If ViewData("SubFormSecurity")("SecondarySSN").CanView = True And ViewData("SubFormSecurity")("SecondarySSN").CanEdit = True Then
            fieldsToBeUpdate.Add("SecondarySSN")
        End If

        'If allowed, update the AttendanceCode field.
        If ViewData("SubFormSecurity")("SecondaryAttendanceCode").CanView = True And ViewData("SubFormSecurity")("SecondaryAttendanceCode").CanEdit = True Then
            fieldsToBeUpdate.Add("SecondaryAttendanceCode")
        End If

        ' TryUpdateModel records binding errors in ModelState and returns False if any occur; the
        ' bound values are written onto the record either way.
        Return TryUpdateModel(familyRecord, fieldsToBeUpdate.ToArray, familyData.ToValueProvider)
    End Function


    ''' <summary>
    ''' Publishes the parent-form dropdown sources, each ordered by name. The queries are deferred,
    ''' so they run when the view enumerates them; the catch here covers only building them.
    ''' </summary>
    Private Sub PopulateParentInformationLists()
        'Attempt to populate lists used int he parent information screen.
        Try
            ViewData("Genders") = (From e In CAREDataRepository.Genders Order By e.Name)
            ViewData("Relationships") = (From e In CAREDataRepository.Relationships Order By e.Name)
            ViewData("Ethnicities") = (From e In CAREDataRepository.Ethnicities Order By e.Name)
            ViewData("NativeLanguages") = (From e In CAREDataRepository.NativeLanguages(True) Order By e.Name)
            ViewData("BillingCategories") = (From e In CAREDataRepository.BillingCategories Order By e.Name)
        Catch ex As Exception
            ProcessSystemError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Publishes the case-page dropdown sources, with specialists ordered by last name and then
    ''' first name. It also moves the ReminderSpecialistUpdated flag set by UpdateCaseInformation
    ''' from TempData into ViewData, and reading TempData marks that entry for removal after this
    ''' request.
    ''' </summary>
    Private Sub PopulateCaseInformationLists()
        'Attempt to populate lists used int he parent information screen.
        Try
            ViewData("Divisions") = (From e In CAREDataRepository.Divisions Order By e.Name)
            ViewData("Counties") = (From e In CAREDataRepository.Counties Order By e.Name)
            ViewData("TerminationReasons") = (From e In CAREDataRepository.TerminationReasons Order By e.Name)
            ViewData("Specialists") = (From e In CAREDataRepository.Specialists(1) Order By e.LastName, e.FirstName)

            'Code to remove the old Specialist from the Dictionary if the updated is 8501 Approved
            ViewData("ReminderSpecialistUpdated") = TempData("ReminderSpecialistUpdated")
        Catch ex As Exception
            ProcessSystemError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns three fixed choices whose string IDs "0", "1" and "2" stand for inactive, active and
    ''' all specialists.
    ''' </summary>
    Private Function ReturnSpecialistStatuses() As List(Of SpecialistStatus)
        Dim returnValue As New List(Of SpecialistStatus)
        Dim statuses As New List(Of SpecialistStatus)

        statuses.Add(New SpecialistStatus With {.ID = "0", .Text = "Inactive Specialists"})
        statuses.Add(New SpecialistStatus With {.ID = "1", .Text = "Active Specialists"})
        statuses.Add(New SpecialistStatus With {.ID = "2", .Text = "All Specialists"})

        returnValue.AddRange(statuses)

        Return returnValue
    End Function

    ''' <summary>
    ''' Exposes the same value that CalWORKs publishes in ViewData, for scripts that need it after
    ''' the page has loaded.
    ''' </summary>
    <HttpGet()> _
    Function CalWORKs_IneligibilityMonthAfterCashAidTerm() As JsonResult
        Dim result As Integer = FamilyRepository.IneligibilityMonthAfterCashAidTerm()

        Return Json(New With {.MonthAfterCashAidTerm = result}, JsonRequestBehavior.AllowGet)
    End Function

    ''' <summary>
    ''' Warns when a parent SSN matches a provider's tax ID. An empty SSN, or Nothing, which VB
    ''' treats as equal to "", skips the lookup and reports no duplicate. Each match appends
    ''' "&lt;br&gt;&lt;br&gt;" and a sentence, so providers 12 and 30 give two "Provider ID … has
    ''' Tax ID matching the SSN." sentences, each preceded by the break pair.
    ''' </summary>
    <HttpGet()> _
    Function CheckForDuplicateSSN(ByVal FamilySSN As String) As JsonResult

        Dim _Providers As New List(Of Provider)
        Dim DupExists As Boolean = False
        Dim message As String = ""

        If ProviderRepository Is Nothing Then
            ProviderRepository = CAREDataRepository.ProviderRepository
        End If

        If FamilySSN <> "" Then
            _Providers = ProviderRepository.FindByTaxID(FamilySSN)
        End If


        If _Providers.Count > 0 Then
            For Each matchingProvider As Provider In _Providers
                message = message + "<br><br>" + String.Format("Provider ID {0} has Tax ID matching the SSN.", matchingProvider.ID)
            Next

            DupExists = True
        End If

        Return Json(New With {.isDuplicate = DupExists, .message = message}, JsonRequestBehavior.AllowGet)

    End Function

    ''' <summary>
    ''' Returns the repository's on-aid result under the JSON key booTANF.
    ''' </summary>
    Function CheckOnAidCalWorks(ByVal FamilyID As Integer) As JsonResult
        Dim onAid As Boolean = FamilyRepository.CheckOnAidCalWorks(FamilyID)
        Return Json(New With {.booTANF = onAid}, JsonRequestBehavior.AllowGet)
    End Function
    ''' <summary>
    ''' The effective date is also sent separately as a short-date string in the server's current
    ''' culture, alongside the FamilyFee object, whose own dates the JsonResult serializer writes in
    ''' its /Date(ticks)/ form.
    ''' </summary>
    <HttpGet()> _
    Function GetFamilyFees_Fee(ByVal incomeFeeId As Integer, ByVal familyID As Integer) As JsonResult
        Dim familyFee As FamilyFee_FeeItem = FamilyRepository.GetFamilyFees_Fee(incomeFeeId, familyID)

        Return Json(New With {.FamilyFee = familyFee, .EffectiveDate = String.Format("{0:d}", familyFee.FamilyFeeEffectiveDate)}, JsonRequestBehavior.AllowGet)
    End Function

    ''' <summary>
    ''' Returns isValid False only when the creation flag is 1 and the CR task count is 0. Flag 1
    ''' with a count of 2, or flag 0 with a count of 0, both give True.
    ''' </summary>
    <HttpGet()> _
    Function ValidateCreateComplianceTaskOnCertDateChange() As JsonResult
        Dim complianceTaskAutoCreationFlag As Integer = FamilyRepository.GetRequireComplianceTaskCreationOnCertDateChange()
        Dim complianceTaskCR As Integer = FamilyRepository.GetComplianceTaskWithCodeCR()

        Dim result As Boolean = True

        If complianceTaskAutoCreationFlag = 1 AndAlso complianceTaskCR = 0 Then
            result = False
        End If

        Return Json(New With {.isValid = result}, JsonRequestBehavior.AllowGet)
    End Function


#Region "Helpers"

    'Used to generate a list of specialist statuses.
    Public Class SpecialistStatus
        ''' <summary>
        ''' Held as strings; ReturnSpecialistStatuses fills them with "0", "1" and "2".
        ''' </summary>
        Public Property ID As String
        Public Property Text As String
    End Class

    ''' <summary>
    ''' A list-driven validator. Actions add ValidationBase rules to Validations, the inherited
    ''' ClientSideValidations publishes them to the views, and Validate runs them against form data.
    ''' </summary>
    Public Class CriteriaValidator
        Inherits ValidatorBase
        Implements ICustomEntityValidator(Of Object)

        ''' <summary>
        ''' Holds the data most recently passed to Validate.
        ''' </summary>
        Public FormData As Object

        Sub New()
            MyBase.New()
            ' Starts with an empty rule list, so Validations.Add works straight after
            ' construction.
            Validations = New List(Of ValidationBase)
        End Sub

        ''' <summary>
        ''' Runs every rule even after one fails, so each rule gets to record its own failure.
        ''' IsValid is only ever set to False here, so its starting value comes from ValidatorBase.
        ''' </summary>
        Function Validate(ByRef FormData As Object) As Boolean Implements ICustomEntityValidator(Of Object).Validate

            'Set the form data
            Me.FormData = FormData

            'Loop through the validations
            For Each val As ValidationBase In Validations
                If val.Validate(Me.FormData) = False Then
                    IsValid = False
                End If
            Next

            'Return the validation status.
            Return IsValid
        End Function
    End Class

#End Region

End Class
End Namespace

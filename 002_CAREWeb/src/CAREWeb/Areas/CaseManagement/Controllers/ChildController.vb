' Serves the child case-management pages: showing, adding, updating and deleting a child record,
' its sub-pages (race, schedules, immunizations, CD9608, emergency contacts, payments and others),
' and several JSON endpoints. OnActionExecuting runs before every action. It builds the
' per-request repositories, the sub-form security rights, the base client-side validation list,
' and the red-flag and specialist data that actions and views read from ViewData. Most GET actions
' load the child by id, fall back to a blank Child on any error, fill lookup lists and render the
' view. POST actions load the record, bind a whitelist of form fields through the private Update
' helpers, save through ChildRepository, and then either redirect with a TempData notice or
' redisplay the form with errors.
Imports System.Web.Mvc
Imports CAREWeb.CAREWeb.Areas.Reports.Models
Imports CAREWeb.CAREWeb.Areas.CaseManagement.Models
Imports CAREWeb.CAREWeb.Areas.CaseManagement.Controllers
Imports CAREData
Namespace CAREWeb.Areas.CaseManagement.Controllers
Partial Public Class ChildController
    Inherits SecureController


    ''' <summary>
    ''' Top-level data access for the request, created in OnActionExecuting. Every action reaches
    ''' child, family, provider and lookup data through it, so it must be set before any action body
    ''' runs.
    ''' </summary>
    Private CAREDataRepository As CAREDataRepository
    ''' <summary>
    ''' Created on demand with id 0 by the actions that need it. Each action checks for Nothing
    ''' first, so a repository made earlier in the same request is reused.
    ''' </summary>
    Private FamilyRepository As FamilyRepository
    ''' <summary>
    ''' Bound to the child id from the route or query string in OnActionExecuting and registered as
    ''' the primary repository. Actions still pass their own id to Find.
    ''' </summary>
    Private ChildRepository As ChildRepository
    ''' <summary>
    ''' Filled only by CheckForDuplicateSSN, which uses it to compare a child SSN with provider tax
    ''' IDs.
    ''' </summary>
    Private ProviderRepository As ProviderRepository
    ''' <summary>
    ''' One instance serves the whole controller. OnActionExecuting adds the ChildID rules, and
    ''' Immunization and ShowSearch add more before rebuilding the client-side list from it. Rules
    ''' added here therefore accumulate for the life of the controller instance.
    ''' </summary>
    Public Validator As New CriteriaValidator


    ''' <summary>
    ''' Runs before every action of this controller. Order matters: the base call comes first, then
    ''' the top-level repository, then the child repository for the requested id. The security
    ''' rights, validations, system option and red-flag data below are all read through
    ''' ChildRepository. Actions later append to ViewData("ClientSideValidations") and read
    ''' ViewData("SubFormSecurity") and ViewData("RedFlagStatus"), so they depend on this method
    ''' having set them.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

        MyBase.OnActionExecuting(filterContext)

        ' The signed-in user's name is passed with the shared context to every repository created
        ' from this one.
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

        ' The id route value is converted implicitly to Integer. When it is absent or 0, the id
        ' query-string value is tried instead, so "/Child/Show/7" and "/Child/Show?id=7" both give
        ' 7. If neither supplies one, cID stays 0 and the red-flag block below is skipped.
        Dim cID As Integer = filterContext.RouteData.Values("id")

        If cID = 0 Then cID = filterContext.HttpContext.Request.QueryString("id")


        ChildRepository = CAREDataRepository.ChildRepository(cID)
        SetPrimaryRepository(ChildRepository)

        'Security: set security rights valiable for subforms
        Dim forms As New List(Of String)
        forms.Add("ChildForm")
        forms.Add("ChildStatusForm")
        forms.Add("ChildRaceForm")
        forms.Add("ChildNoCareReasonForm")
        forms.Add("Child_subRaceForm")
        forms.Add("ChildLOAForm")
        forms.Add("Child_subSpecialNeedsForm")
        forms.Add("Child_subPaymentsForm")
        forms.Add("ChildAbsenceForm")
        forms.Add("ChildSchool")
        forms.Add("ChildFixedPaymentForm")
        forms.Add("Child_subCD9608Form")
        forms.Add("ChildTransferForm")
        forms.Add("ChildImmunizationForm")
        forms.Add("ContractingDataReport")
        forms.Add("ChildProgramsForm")
        forms.Add("ChildEmergencyContactInfoForm")
        ' BirthDate and SSN are field-level entries, not forms. UpdateChildInformation reads their
        ' rights from SubFormSecurity to decide whether those two fields may be bound from a post.
        forms.Add("BirthDate")
        forms.Add("SSN")

        ' Rights for every name in the list are fetched in one call. UpdateChildInformation
        ' indexes the result by these same names, so any name it looks up has to appear in the
        ' list.
        ViewData("SubFormSecurity") = ChildRepository.SecurityRepository.FindAllObjectRights(forms)

        ' These two ChildID rules form the base client-side list. Status hands exactly this list
        ' to its view, while most other actions append their own rules to the entry stored below.
        Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("ChildID", "You must enter a child ID"))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("ChildID", "A valid child ID is required."))

        ' Stored once here. Later actions call AddRange on this ViewData entry through late
        ' binding, so their extra rules join this list. Status, Immunization and ShowSearch
        ' replace the entry outright.
        ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        ' The SaveDataNotification system option is read over the entity connection
        ' ChildRepository already holds. DefaultIfEmpty is given 0 for the case where the option
        ' comes back empty.
        ViewData("UnsavedDataWarningOpt") = DefaultIfEmpty(New DatabaseUtilities(DirectCast(ChildRepository.Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection)).GetSystemOption("SaveDataNotification"), 0)

        'Check Red Flag Status and populate ChildNotifications
        If cID > 0 Then

            ' Red-flag status and notifications are loaded only for a real id. When cID is 0,
            ' ViewData("RedFlagStatus") stays unset, so the red-flag tests in Show compare Nothing
            ' with True, get False, and do not redirect on that basis.
            ViewData("RedFlagStatus") = ChildRepository.RedFlagStatus(cID)

            ViewData("ChildNotifications") = ChildRepository.Notifications(cID)


            ' Only ModelValidationException is caught here: it is reported, Specialist is set to
            ' Nothing, and HasFamilyLockedBy8501 is left unset. Any other exception from these
            ' lookups propagates out of the filter.
            Try 'load the Specialist assigned to the associated family
                Dim currentChild As Child = ChildRepository.Find(cID)
                ' The specialist comes from a separate family repository opened with id 0 and
                ' queried by the child's FamilyID, not from the FamilyRepository field.
                Dim familySpecialist As Specialist = CAREDataRepository.FamilyRepository(0).FamilyPrimarySpecilaist(currentChild.FamilyID)
                Dim familyLockList As List(Of FENVARIO8501Queue) = CAREDataRepository._8501QueueRepository().List(currentChild.FamilyID)
                ' The view gets 1 when at least one 8501 queue row exists for the child's family,
                ' and 0 when the list is empty.
                ViewData("HasFamilyLockedBy8501") = If(familyLockList.Count > 0, 1, 0)
                ViewData("Specialist") = familySpecialist
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ChildRepository)
                DisplayNotice(ex.Message)
                ViewData("Specialist") = Nothing
            End Try

        End If

        ' Request.Headers returns Nothing when the browser sends no User-Agent header, so views
        ' must allow for a missing value.
        ViewData("UserAgent") = Request.Headers("User-Agent")

    End Sub

    Public Sub New()
        MyBase.New()
    End Sub

    '
    ' GET: /Case/Child/Add

#Region "Child Information"

    ''' <summary>
    ''' Holds ModelValidation rules for the child-id and search fields. Its list is read back mainly
    ''' as client-side rules for views, through the Validator field.
    ''' </summary>
    Public Class CriteriaValidator
        Inherits ModelValidation.ValidatorBase
        Implements ModelValidation.ICustomEntityValidator(Of Object)

        Public FormData As Object

        ''' <summary>
        ''' Starts with an empty list so the controller's Add calls never meet a Nothing list.
        ''' </summary>
        Public Sub New()
            MyBase.New()

            Validations = New List(Of ModelValidation.ValidationBase)

        End Sub

        ''' <summary>
        ''' Runs every rule against the same FormData without stopping at the first failure, so each
        ''' failing rule can record its own error. IsValid is only ever set to False here, never
        ''' back to True, so whatever it held before the call stands unless a rule fails. Example:
        ''' rules A pass, B fail, C pass gives IsValid False and the call returns False.
        ''' </summary>
        Public Function Validate(ByRef FormData As Object) As Boolean Implements ModelValidation.ICustomEntityValidator(Of Object).Validate

            Me.FormData = FormData
            For Each validation In Me.Validations
                If Not validation.Validate(Me.FormData) Then
                    MyBase.IsValid = False
                End If
            Next

            Return MyBase.IsValid

        End Function

    End Class

    ''' <summary>
    ''' Shows the blank new-child form in "Add" mode through the "New" view. Rules from the general
    ''' and custom-property validators are appended to the base list from OnActionExecuting. The
    ''' hidden-field list comes from the same custom-property validator.
    ''' </summary>
    <HttpGet()>
    Public Function Add() As ActionResult

        Dim ValidationList As New List(Of ModelValidation.ValidationBase)
        ValidationList.AddRange(ChildRepository.GeneralValidations.ClientSideValidations)
        ValidationList.AddRange(ChildRepository.CustomPropertiesValidations.ClientSideValidations)
        ViewData("ClientSideValidations").AddRange(ValidationList)

        ViewData("HiddenFields") = ChildRepository.CustomPropertiesValidations.HiddenFields

        ViewData("Mode") = "Add"

        Dim c As Child
        Try
            ' A validation error while building the template leaves the form usable with a plain
            ' Child. Any other error goes through ProcessSystemError and sends the user to Show
            ' instead.
            c = ChildRepository.[New]
            '======================== As Of Year Info for Dec2Age ======================
            ViewData("ShowFiscalInfo") = False
            ' The age-as-of-fiscal-year panel appears only when the Dec2Age control on frmChild is
            ' configured visible. ChildAsOfYearInfo's entry 0 is used as the age and entry 1 as
            ' the caption; an empty result gives no caption and age 0. The age is truncated, not
            ' rounded, to two decimals: 4.5678 times 100 is 456.78, truncated to 456, divided back
            ' to 4.56.
            If CAREDataRepository.CustomPropsObjectProp("frmChild", "Dec2Age", "Visible").Value = True Then
                Dim AsOfYearInfo = ChildRepository.ChildAsOfYearInfo(c.BirthDate)
                ViewData("ShowFiscalInfo") = True
                ViewData("FiscalYearCaption") = If(AsOfYearInfo.Count = 0, Nothing, AsOfYearInfo(1))
                ViewData("AgeBasedOnFiscalYear") = If(AsOfYearInfo.Count = 0, 0, Math.Truncate(CDec(AsOfYearInfo(0)) * 100) / 100)
            End If
        Catch ex As ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, ChildRepository)
            c = New Child
        Catch ex As Exception
            ProcessSystemError(ex)
            Return RedirectToAction("Show")
        End Try

        ' Filled after the Try, so the view gets the lookup lists on both the normal path and the
        ' validation-error fallback.
        PopulateChildInformationLists()

        Return View("New", c)

    End Function

    '
    ' POST: /Case/Child/Create

    <HttpPost()>
    Public Function Create(ByVal familyID As Integer, ByVal childData As FormCollection) As ActionResult

        ' Create handles the posted new-child form. The lookup lists are filled before the record
        ' is built, so every error view below already has them. A fresh Child template is bound
        ' from the posted fields, then FamilyID is set from the familyID parameter, overwriting
        ' any posted FamilyID before the save.
        If FamilyRepository Is Nothing Then FamilyRepository = CAREDataRepository.FamilyRepository(0)

        'To initialize custom propeties
        Dim customProps = ChildRepository.CustomPropertiesValidations.GetCustomProperties("ChildGeneralInformationForm", False)

        Dim ValidationList As New List(Of ModelValidation.ValidationBase)
        ValidationList.AddRange(ChildRepository.GeneralValidations.ClientSideValidations)
        ValidationList.AddRange(ChildRepository.CustomPropertiesValidations.ClientSideValidations)
        ViewData("ClientSideValidations").AddRange(ValidationList)
        PopulateChildInformationLists()

        Dim c As Child
        Try
            c = ChildRepository.[New]
        Catch ex As ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, ChildRepository)
            Return View("New", New Child)
        Catch ex As Exception
            ProcessSystemError(ex)
            Return View("New", New Child)
        End Try
        ' When binding fails nothing is saved. The "New" view is redisplayed with the summary
        ' message and the binder's field errors.
        If UpdateChildInformation(childData, c) Then

            Try

                c.FamilyID = familyID

                c = ChildRepository.Create(c)

                ' After the save, RequireChildRace is asked about the new id. A result of 1 routes
                ' the user to the Race page; any other value routes to Show. The success notice is
                ' set either way.
                Dim recID As Integer = ChildRepository.ChildRaceRepository.RequireChildRace(c.ID)

                TempData("notice") = "The child was successfully created!"

                If recID = 1 Then
                    Return RedirectToAction("Race", New With {.id = c.ID})
                Else
                    Return RedirectToAction("Show", New With {.id = c.ID})
                End If

            Catch ex As ModelValidation.ModelValidationException
                ' The unsaved record c, holding the user's input, is redisplayed on both error
                ' paths so nothing typed is lost.
                ProcessValidationErrors(ex, ChildRepository)
                DisplayNotice(ex.Message)
                Return View("New", c)

            Catch ex As Exception
                ProcessSystemError(ex)
                Return View("New", c)

            End Try
        Else
            ViewData("ErrorSummary") = "There was an error adding the child. Please review the errors below."

            Return View("New", c)
        End If

    End Function


    '
    ' POST: /Case/Child/Delete/5

    <HttpPost()>
    Public Function Delete(ByVal id As Integer) As ActionResult

        ' Delete removes the child with the posted id. If the lookup fails, Show renders with a
        ' blank child and family. After a successful delete the user goes to Show with id 0.
        ' Validation errors from the delete are recorded against FamilyRepository and shown on the
        ' Show view with the record still loaded. Any other error redirects back to that child's
        ' Show page with a TempData notice.
        If FamilyRepository Is Nothing Then FamilyRepository = CAREDataRepository.FamilyRepository(0)
        PopulateChildInformationLists()

        Dim c As Child
        Try
            c = ChildRepository.Find(id)
        Catch ex As ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, ChildRepository)
            ViewData("Family") = New Family
            Return View("Show", New Child)
        Catch ex As Exception
            ProcessSystemError(ex)
            ViewData("Family") = New Family
            Return View("Show", New Child)
        End Try

        Try
            ChildRepository.Delete(c)
            TempData("notice") = "The child was successfully deleted."
            Return RedirectToAction("Show", New With {.id = 0})
        Catch ex As ModelValidation.ModelValidationException
            TempData("notice") = ex.Message
            ProcessValidationErrors(ex, FamilyRepository)
            DisplayNotice(ex.Message)
            ViewData("Family") = New Family
            Return View("Show", c)
        Catch ex As Exception
            TempData("notice") = "There was problem deleting this child. Please contact VelneZo support for assistance."
            Return RedirectToAction("Show", New With {.id = id})
        End Try

    End Function

    '
    ' GET: /Case/Child/New
    <HttpGet()>
    Public Function [New](ByVal familyId As Integer?) As ActionResult
        ' Without familyId, a free-standing template is built. With one, CancelValidation is set
        ' on the family repository's security validations before Find, and the template is built
        ' from that family. The view then gets the family id, its primary name, the default case
        ' number, and whether the child takes the family case number. The Dec2Age panel is
        ' computed only on this family path.
        If FamilyRepository Is Nothing Then FamilyRepository = CAREDataRepository.FamilyRepository(0)
        'To initialize custom propeties
        Dim customProps = ChildRepository.CustomPropertiesValidations.GetCustomProperties("ChildGeneralInformationForm", False)

        Dim ValidationList As New List(Of ModelValidation.ValidationBase)
        ValidationList.AddRange(ChildRepository.GeneralValidations.ClientSideValidations)
        ValidationList.AddRange(ChildRepository.CustomPropertiesValidations.ClientSideValidations)
        ViewData("ClientSideValidations").AddRange(ValidationList)

        Dim c As Child
        Try
            If Not familyId.HasValue Then
                c = ChildRepository.[New]
            Else
                FamilyRepository.SecurityValidations.CancelValidation = True

                Dim selectedFamily As Family = FamilyRepository.Find(familyId)
                c = ChildRepository.[New](selectedFamily)
                ViewData("FamilyID") = familyId
                ViewData("CalledFromFamily") = True
                ViewData("FamilyName") = c.Family.PrimaryName
                ViewData("DefaultCaseNumber") = ChildRepository.DefaultCaseNumber(familyId)
                ViewData("ChildGetsFamilyCaseNumber") = ChildRepository.ChildGetsFamilyCaseNumber(familyId)
                '======================== As Of Year Info for Dec2Age ======================
                ViewData("ShowFiscalInfo") = False
                If CAREDataRepository.CustomPropsObjectProp("frmChild", "Dec2Age", "Visible").Value = True Then
                    Dim AsOfYearInfo = ChildRepository.ChildAsOfYearInfo(c.BirthDate)
                    ViewData("ShowFiscalInfo") = True
                    ViewData("FiscalYearCaption") = If(AsOfYearInfo.Count = 0, Nothing, AsOfYearInfo(1))
                    ViewData("AgeBasedOnFiscalYear") = If(AsOfYearInfo.Count = 0, 0, Math.Truncate(CDec(AsOfYearInfo(0)) * 100) / 100)
                End If

            End If
        Catch ex As ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, ChildRepository)
            c = New Child
        Catch ex As Exception
            ProcessSystemError(ex)
            Return RedirectToAction("Show")
        End Try

        PopulateChildInformationLists()
        Return View(c)

    End Function

    '
    ' GET: /Case/Child/Show/5
    <HttpGet()>
    Public Function Show(ByVal id As Integer) As ActionResult
        ' The lookups and the child load come first. c.FamilyID is read after the Try, so when
        ' loading fails, the blank Child's FamilyID is the one used for the family lookup below.
        If FamilyRepository Is Nothing Then FamilyRepository = CAREDataRepository.FamilyRepository(0)
        'To initialize custom propeties
        Dim customProps = ChildRepository.CustomPropertiesValidations.GetCustomProperties("ChildGeneralInformationForm", False)

        Dim ValidationList As New List(Of ModelValidation.ValidationBase)
        ValidationList.AddRange(ChildRepository.GeneralValidations.ClientSideValidations)
        ValidationList.AddRange(ChildRepository.CustomPropertiesValidations.ClientSideValidations)
        ViewData("ClientSideValidations").AddRange(ValidationList)
        PopulateChildInformationLists()

        Dim c As Child
        Try
            c = ChildRepository.Find(id)
            ViewData("Family") = New Family
            ViewData("FamilyID") = c.FamilyID
            If c.Family IsNot Nothing Then
                ViewData("FamilyName") = c.Family.PrimaryName
                ViewData("DefaultCaseNumber") = ChildRepository.DefaultCaseNumber(c.FamilyID)
                ViewData("ChildGetsFamilyCaseNumber") = ChildRepository.ChildGetsFamilyCaseNumber(c.FamilyID)
            Else
                ViewData("FamilyName") = ""
            End If

            '======================== As Of Year Info for Dec2Age ======================
            ViewData("ShowFiscalInfo") = False
            If CAREDataRepository.CustomPropsObjectProp("frmChild", "Dec2Age", "Visible").Value = True Then
                Dim AsOfYearInfo = ChildRepository.ChildAsOfYearInfo(c.BirthDate)
                ViewData("ShowFiscalInfo") = True
                ViewData("FiscalYearCaption") = If(AsOfYearInfo.Count = 0, Nothing, AsOfYearInfo(1))
                ViewData("AgeBasedOnFiscalYear") = If(AsOfYearInfo.Count = 0, 0, Math.Truncate(CDec(AsOfYearInfo(0)) * 100) / 100)
            End If

        Catch ex As ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, ChildRepository)
            DisplayNotice(ex.Message)
            c = New Child
            ViewData("Family") = New Family
        Catch ex As Exception
            ProcessSystemError(ex)
            DisplayNotice(ex.Message)
            c = New Child
            ViewData("Family") = New Family
        End Try

        ' The same CancelValidation setting used in New is applied before the family is loaded for
        ' the view. The loaded family replaces the placeholder Family stored earlier.
        FamilyRepository.SecurityValidations.CancelValidation = True

        ViewData("Family") = FamilyRepository.Find(c.FamilyID)

        ' The session's PreviousController decides whether Show renders or hands off to Status. A
        ' missing value always goes to Status. With the red flag True and previous "Home" or
        ' "Child", it goes to Status; with the red flag True and previous "Family", it renders.
        ' With the red flag unset, any non-empty previous value renders the view.
        Dim postedFrom As String = Session("PreviousController")

        If postedFrom Is Nothing Then Return RedirectToAction("Status", "Child", New With {.id = id})

        ' The Nothing case has already returned above, so Equals is only reached with a value. And
        ' evaluates both sides.
        If ViewData("RedFlagStatus") = True And postedFrom.Equals("Child") Then Return RedirectToAction("Status", "Child", New With {.id = id})

        If ViewData("RedFlagStatus") = True And postedFrom.Equals("Home") Then Return RedirectToAction("Status", "Child", New With {.id = id})

        Return View(c)

    End Function

    '
    ' POST: /Case/Child/Update/5

    <HttpPost()>
    Public Function Update(ByVal ID As Long, ByVal childData As FormCollection) As ActionResult
        'To initialize custom propeties
        Dim customProps = ChildRepository.CustomPropertiesValidations.GetCustomProperties("ChildGeneralInformationForm", False)

        Dim ValidationList As New List(Of ModelValidation.ValidationBase)
        ValidationList.AddRange(ChildRepository.GeneralValidations.ClientSideValidations)
        ValidationList.AddRange(ChildRepository.CustomPropertiesValidations.ClientSideValidations)
        ViewData("ClientSideValidations").AddRange(ValidationList)

        PopulateChildInformationLists()

        Dim c As Child
        Try
            ' The record is loaded and OriginalFamilyID stored before the form is bound, so the
            ' repository keeps the child's family as it was before any posted FamilyID is applied.
            ' Case-number settings are read from that same original family.
            c = ChildRepository.Find(ID)
            ChildRepository.OriginalFamilyID = c.FamilyID
            ViewData("DefaultCaseNumber") = ChildRepository.DefaultCaseNumber(c.FamilyID)
            ViewData("ChildGetsFamilyCaseNumber") = ChildRepository.ChildGetsFamilyCaseNumber(c.FamilyID)
        Catch ex As ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, ChildRepository)
            Return View("Show", New Child())
        Catch ex As Exception
            ProcessSystemError(ex)
            Return View("Show", New Child())
        End Try


        ' A failed bind returns the Show view with the binder's errors and the summary; nothing is
        ' written.
        If Not UpdateChildInformation(childData, c) Then
            ViewData("ErrorSummary") = "There was an error updating the child. Please review the errors below."
            Return View("Show", c)
        End If

        Try

            ' Success redirects to Show rather than rendering, so refreshing the browser reloads
            ' the page instead of re-posting. Save errors redisplay Show with the user's edits
            ' kept in c.
            ChildRepository.Update(c)

            TempData("notice") = "The child was successfully updated!"
            Return RedirectToAction("Show", New With {.id = c.ID})

        Catch ex As ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, ChildRepository)
            DisplayNotice(ex.Message)
            Return View("Show", c)
        Catch ex As Exception
            ProcessSystemError(ex)
            PopulateChildInformationLists()
            Return View("Show", c)
        End Try

    End Function


    '
    ' POST: /Case/Child/UpdateCD9608/5

    <HttpPost()>
    Public Function UpdateCD9608(ByVal ID As Long, ByVal childData As FormCollection) As ActionResult
        'To initialize custom propeties
        Dim customProps = ChildRepository.CustomPropertiesValidations.GetCustomProperties("ChildGeneralInformationForm", False)

        ' Uses the CD9608 rule set instead of the general one. The save is attempted whatever
        ' UpdateChildCD9608 returns, after its clearing rules have run. The CD9608 dropdowns are
        ' filled only on the error paths, because success redirects to the CD9608 page, which
        ' fills them itself.
        Dim ValidationList As New List(Of ModelValidation.ValidationBase)
        ValidationList.AddRange(ChildRepository.CD9608Validations.ClientSideValidations)
        ValidationList.AddRange(ChildRepository.CustomPropertiesValidations.ClientSideValidations)
        ViewData("ClientSideValidations").AddRange(ValidationList)

        Dim c As Child
        Try
            c = ChildRepository.Find(ID)
        Catch ex As ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, ChildRepository)
            Return View("CD9608", New Child())
        Catch ex As Exception
            ProcessSystemError(ex)
            Return View("CD9608", New Child())
        End Try

        UpdateChildCD9608(childData, c)
        Try

            ChildRepository.UpdateCD9608(c)
            TempData("notice") = "CD9608 was successfully updated!"
            Return RedirectToAction("CD9608", New With {.id = c.ID})

        Catch ex As ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, ChildRepository)
            PopulateCD9608Lists()
            DisplayNotice(ex.Message)
            Return View("CD9608", c)
        Catch ex As Exception
            ProcessSystemError(ex)
            PopulateCD9608Lists()
            Return View("CD9608", c)
        End Try

    End Function

    '
    ' POST: /Case/Child/UpdateEmergencyContactInfo/5

    <HttpPost()>
    Public Function UpdateEmergencyContactInfo(ByVal ID As Long, ByVal childData As FormCollection) As ActionResult

        ' Neither validation rules nor lookup lists are set here; only the physician fields bound
        ' by UpdateChildEmergencyContactInfo can change.
        Dim c As Child
        Try
            c = ChildRepository.Find(ID)
        Catch ex As ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, ChildRepository)
            Return View("EmergencyContactInfo", New Child())
        Catch ex As Exception
            ProcessSystemError(ex)
            Return View("EmergencyContactInfo", New Child())
        End Try

        UpdateChildEmergencyContactInfo(childData, c)
        Try

            ChildRepository.UpdateEmergencyContactInfo(c)
            TempData("notice") = "Emergency Contact Information was successfully updated!"
            Return RedirectToAction("EmergencyContactInfo", New With {.id = c.ID})

        Catch ex As ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, ChildRepository)
            DisplayNotice(ex.Message)
            Return View("EmergencyContactInfo", c)
        Catch ex As Exception
            ProcessSystemError(ex)
            Return View("EmergencyContactInfo", c)
        End Try

    End Function

    ''' <summary>
    ''' Carries no HTTP attribute; it forwards the id to the repository method of the same name and
    ''' returns nothing.
    ''' </summary>
    Sub UpdateEnrolledDate(ID As Integer)
        ChildRepository.UpdateEnrolledDate(ID)
    End Sub

#End Region

#Region "CHILD RACE"
    '
    ' GET: /Case/Child/Race
    <HttpGet()>
    Public Function Race(ByVal id As Integer?) As ActionResult

        ' No rules are added beyond the base list from OnActionExecuting. Any error in Find, of
        ' any type, yields an empty Child without a notice. The same pattern is used by the
        ' sub-page GET actions below. Custom properties are read through FamilyRepository here,
        ' while Show and New read them through ChildRepository.
        If FamilyRepository Is Nothing Then FamilyRepository = CAREDataRepository.FamilyRepository(0)

        'To initialize custom propeties
        Dim customProps = FamilyRepository.CustomPropertiesValidations.GetCustomProperties("ChildGeneralInformationForm", False)

        Dim ValidationList As New List(Of ModelValidation.ValidationBase)
        ViewData("ClientSideValidations").AddRange(ValidationList)

        Dim c As Child
        Try
            c = ChildRepository.Find(id)
        Catch ex As Exception
            c = New Child
        End Try

        PopulateChildInformationLists()

        Return View(c)

    End Function

#End Region

#Region "CHILD SPECIAL NEED"
    '
    ' GET: /Case/Child/SpecialNeeds
    <HttpGet()>
    Public Function SpecialNeeds(ByVal id As Integer?) As ActionResult

        ' Initialises the special-needs form's custom properties and appends ChildRepository's
        ' custom-property rules to the base list.
        If FamilyRepository Is Nothing Then FamilyRepository = CAREDataRepository.FamilyRepository(0)

        'To initialize custom propeties
        Dim customProps = FamilyRepository.CustomPropertiesValidations.GetCustomProperties("ChildSpecialNeedsForm", False)

        Dim ValidationList As New List(Of ModelValidation.ValidationBase)
        ValidationList.AddRange(ChildRepository.CustomPropertiesValidations.ClientSideValidations)
        ViewData("ClientSideValidations").AddRange(ValidationList)

        Dim c As Child
        Try
            c = ChildRepository.Find(id)
        Catch ex As Exception
            c = New Child
        End Try

        PopulateChildInformationLists()

        Return View(c)

    End Function

#End Region

#Region "CHILD SCHEDULE"
    '
    ' GET: /Case/Child/Schedules
    <HttpGet()>
    Public Function Schedules(ByVal id As Integer?) As ActionResult

        ' Schedules load inside the same Try as the child. If Find or the schedule query fails,
        ' ViewData("Schedules") stays unset and a blank child is shown.
        Dim c As Child
        Try
            c = ChildRepository.Find(id)
            ViewData("Schedules") = ChildRepository.sqlChildSchedules(id)
        Catch ex As Exception
            c = New Child
        End Try

        PopulateChildInformationLists()

        Return View(c)

    End Function

#End Region
#Region "Manage Program in Child"
    '
    ' GET: /Case/Child/Program
    <HttpGet()>
    Public Function Program(ByVal id As Integer?) As ActionResult

        ' Initialises the program form's custom properties. ProgramLevel tells the view which
        ' level the program source option selects.
        If FamilyRepository Is Nothing Then FamilyRepository = CAREDataRepository.FamilyRepository(0)

        'To initialize custom propeties
        Dim customProps = FamilyRepository.CustomPropertiesValidations.GetCustomProperties("ChildProgramForm", False)

        Dim ValidationList As New List(Of ModelValidation.ValidationBase)
        ValidationList.AddRange(ChildRepository.CustomPropertiesValidations.ClientSideValidations)
        ViewData("ClientSideValidations").AddRange(ValidationList)

        ViewData("ProgramLevel") = CAREDataRepository.GetSystemOption("ProgramSource").ToString 'pass it to view to check if Both, Family or Child level will be implemented.

        Dim c As Child
        Try
            c = ChildRepository.Find(id)
        Catch ex As Exception
            c = New Child
        End Try

        PopulateChildInformationLists()

        Return View(c)

    End Function

#End Region

    <HttpGet()>
    Public Function Status(ByVal id As Integer?) As ActionResult

        ' Here the client-side entry is replaced, not appended to, so the view receives only the
        ' Validator's rules, which at this point are the ChildID checks from OnActionExecuting.
        ' Show redirects red-flagged children to this action.
        If FamilyRepository Is Nothing Then FamilyRepository = CAREDataRepository.FamilyRepository(0)

        'To initialize custom propeties
        Dim customProps = FamilyRepository.CustomPropertiesValidations.GetCustomProperties("ChildGeneralInformationForm", False)

        Dim ValidationList As New List(Of ModelValidation.ValidationBase)
        ValidationList.AddRange(Validator.ClientSideValidations)
        ViewData("ClientSideValidations") = ValidationList


        Dim c As Child
        Try
            c = ChildRepository.Find(id)
        Catch ex As Exception
            c = New Child
        End Try

        PopulateChildInformationLists()

        Return View(c)

    End Function

    <HttpGet()>
    Public Function LOA(ByVal id As Integer?) As ActionResult

        ' No custom properties or rules are touched; the view gets only the child and the lookup
        ' lists.
        Dim c As Child
        Try
            c = ChildRepository.Find(id)
        Catch ex As Exception
            c = New Child
        End Try

        PopulateChildInformationLists()

        Return View(c)

    End Function

    <HttpGet()>
    Public Function NoCareReason(ByVal id As Integer?) As ActionResult

        ' The appended list is empty, so the view gets just the base rules.
        If FamilyRepository Is Nothing Then FamilyRepository = CAREDataRepository.FamilyRepository(0)

        'To initialize custom propeties
        Dim customProps = FamilyRepository.CustomPropertiesValidations.GetCustomProperties("ChildGeneralInformationForm", False)

        Dim ValidationList As New List(Of ModelValidation.ValidationBase)
        ViewData("ClientSideValidations").AddRange(ValidationList)


        Dim c As Child
        Try
            c = ChildRepository.Find(id)
        Catch ex As Exception
            c = New Child
        End Try

        PopulateChildInformationLists()

        Return View(c)

    End Function

#Region "CHILD TRANSFER"
    '
    ' GET: /Case/Child/Transfer
    <HttpGet()>
    Public Function Transfer(ByVal id As Integer?) As ActionResult

        ' Same shape as NoCareReason: base rules only, the child or a blank one, and the lookup
        ' lists.
        If FamilyRepository Is Nothing Then FamilyRepository = CAREDataRepository.FamilyRepository(0)

        'To initialize custom propeties
        Dim customProps = FamilyRepository.CustomPropertiesValidations.GetCustomProperties("ChildGeneralInformationForm", False)

        Dim ValidationList As New List(Of ModelValidation.ValidationBase)
        ViewData("ClientSideValidations").AddRange(ValidationList)


        Dim c As Child
        Try
            c = ChildRepository.Find(id)
        Catch ex As Exception
            c = New Child
        End Try

        PopulateChildInformationLists()


        Return View(c)

    End Function

#End Region

#Region "CHILD Immunization"
    '
    ' GET: /Case/Child/Immunization
    <HttpGet()>
    Public Function Immunization(ByVal id As Integer?) As ActionResult

        If FamilyRepository Is Nothing Then FamilyRepository = CAREDataRepository.FamilyRepository(0)

        'To initialize custom propeties
        Dim customProps = FamilyRepository.CustomPropertiesValidations.GetCustomProperties("ChildGeneralInformationForm", False)

        ' Each dose-date and exemption stop-date field gets a date-format rule on the shared
        ' Validator. The client-side entry is then rebuilt from it, so the view receives the
        ' ChildID checks plus these date checks. ValidationList stays empty, so the AddRange after
        ' the rebuild adds nothing.
        Dim c As Child
        Dim reqImmune As ChildRequiredImmunization
        Dim ValidationList As New List(Of ModelValidation.ValidationBase)
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("PolioDate1", "A valid polio Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("PolioDate2", "A valid polio Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("PolioDate3", "A valid polio Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("PolioDate4", "A valid polio Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("PolioDate5", "A valid polio Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("PolioDate6", "A valid TME Start Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("PolioExemptStopDate6", "A valid TME Stop Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("PolioDateB", "A valid polio Date is required."))

        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("DTPDate1", "A valid DTP Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("DTPDate2", "A valid DTP Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("DTPDate3", "A valid DTP Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("DTPDate4", "A valid DTP Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("DTPDate5", "A valid DTP Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("DTPDate7", "A valid TME Start Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("DTPExemptStopDate7", "A valid TME Stop Date is required."))

        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("DTPDateB", "A valid DTP Date is required."))

        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("HIBDate1", "A valid HIB Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("HIBDate2", "A valid HIB Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("HIBDate3", "A valid HIB Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("HIBDate4", "A valid HIB Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("HIBDate5", "A valid TME Start Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("HIBExemptStopDate5", "A valid TME Stop Date is required."))

        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("MMRDate1", "A valid MMR Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("MMRDate2", "A valid MMR Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("MMRDate5", "A valid TME Start Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("MMRExemptStopDate5", "A valid TME Stop Date is required."))

        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("HepBDate1", "A valid Hep B Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("HepBDate2", "A valid Hep B Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("HepBDate3", "A valid Hep B Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("HepBDate4", "A valid TME Start Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("HepBExemptStopDate4", "A valid TME Stop Date is required."))

        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("HepADate1", "A valid Hep A Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("HepADate2", "A valid Hep A Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("HepADate3", "A valid TME Start Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("HepAExemptStopDate3", "A valid TME Stop Date is required."))

        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("VarDate1", "A valid Varicella Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("VarDate2", "A valid Varicella Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("VarDate3", "A valid TME Start Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("VarExemptStopDate3", "A valid TME Stop Date is required."))


        ' The entry has to be rebuilt after the date rules are added; a list read before the Add
        ' calls would not contain them.
        ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        ViewData("ClientSideValidations").AddRange(ValidationList)

        Try
            c = ChildRepository.Find(id)

            ' Required vaccines come from a new immunization repository opened with id 0 and
            ' queried by the child id. Its Name is overwritten with the first name, a space and
            ' the last name. If any step fails, RequiredImmunizations stays unset and a blank
            ' child is shown.
            reqImmune = CAREDataRepository.ChildImmunizationRepository(0).RequiredVaccines(id)
            reqImmune.Name = c.FirstName & " " & c.LastName
            ViewData("RequiredImmunizations") = reqImmune

        Catch ex As Exception
            c = New Child
        End Try

        PopulateChildInformationLists()


        Return View(c)


    End Function

#End Region

#Region "CHILD SCHOOL"
    '
    ' GET: /Case/Child/School
    <HttpGet()>
    Public Function School(ByVal id As Integer?) As ActionResult

        ' Initialises the school form's custom properties and appends ChildRepository's
        ' custom-property rules.
        If FamilyRepository Is Nothing Then FamilyRepository = CAREDataRepository.FamilyRepository(0)

        'To initialize custom propeties
        Dim customProps = FamilyRepository.CustomPropertiesValidations.GetCustomProperties("ChildSchoolForm", False)

        Dim ValidationList As New List(Of ModelValidation.ValidationBase)
        ValidationList.AddRange(ChildRepository.CustomPropertiesValidations.ClientSideValidations)
        ViewData("ClientSideValidations").AddRange(ValidationList)


        Dim c As Child
        Try
            c = ChildRepository.Find(id)
        Catch ex As Exception
            c = New Child
        End Try

        PopulateChildInformationLists()

        Return View(c)

    End Function

#End Region

#Region "CHILD FIXED PAYMENT"
    '
    ' GET: /Case/Child/FixedPayment
    <HttpGet()>
    Public Function FixedPayment(ByVal id As Integer?) As ActionResult

        ' Only ChildRepository's custom-property rules are appended, and no family repository is
        ' created.
        Dim ValidationList As New List(Of ModelValidation.ValidationBase)
        ValidationList.AddRange(ChildRepository.CustomPropertiesValidations.ClientSideValidations)
        ViewData("ClientSideValidations").AddRange(ValidationList)


        Dim c As Child
        Try
            c = ChildRepository.Find(id)
        Catch ex As Exception
            c = New Child
        End Try

        PopulateChildInformationLists()


        Return View(c)

    End Function

#End Region

#Region "CHILD CD9608"
    '
    ' GET: /Case/Child/CD9608
    <HttpGet()>
    Public Function CD9608(ByVal id As Integer?) As ActionResult

        'To initialize custom propetie
        Dim customProps = ChildRepository.CustomPropertiesValidations.GetCustomProperties("ChildGeneralInformationForm", False)

        ' Shows the CD9608 form with the CD9608 rule set. It uses the transfer and reason
        ' dropdowns from PopulateCD9608Lists instead of the general lookup lists.
        Dim ValidationList As New List(Of ModelValidation.ValidationBase)
        ValidationList.AddRange(ChildRepository.CD9608Validations.ClientSideValidations)
        ValidationList.AddRange(ChildRepository.CustomPropertiesValidations.ClientSideValidations)
        ViewData("ClientSideValidations").AddRange(ValidationList)


        Dim c As Child
        Try
            c = ChildRepository.Find(id)
        Catch ex As Exception
            c = New Child
        End Try

        PopulateCD9608Lists()

        Return View(c)

    End Function

#End Region

#Region "CHILD EMERGENCY CONTACT INFORMATION"
    '
    ' GET: /Case/Child/EmergencyContactInfo
    <HttpGet()>
    Public Function EmergencyContactInfo(ByVal id As Integer?) As ActionResult

        ' Appends the emergency-contact and custom-property rules. No lookup lists are filled, so
        ' the view gets only the child and its rules.
        If FamilyRepository Is Nothing Then FamilyRepository = CAREDataRepository.FamilyRepository(0)

        'To initialize custom properties
        Dim customProps = ChildRepository.CustomPropertiesValidations.GetCustomProperties("ChildGeneralInformationForm", False)

        Dim ValidationList As New List(Of ModelValidation.ValidationBase)
        ValidationList.AddRange(ChildRepository.EmergencyContactInfoValidations.ClientSideValidations)
        ValidationList.AddRange(ChildRepository.CustomPropertiesValidations.ClientSideValidations)
        ViewData("ClientSideValidations").AddRange(ValidationList)

        Dim c As Child
        Try
            c = ChildRepository.Find(id)
        Catch ex As Exception
            c = New Child
        End Try

        Return View(c)

    End Function

#End Region

#Region "CHILD PAYMENTS"

    ' GET: /Case/Child/Payments
    <HttpGet()>
    Public Function Payments(ByVal id As Integer?) As ActionResult

        If FamilyRepository Is Nothing Then FamilyRepository = CAREDataRepository.FamilyRepository(0)

        'To initialize custom properties
        Dim customProps = FamilyRepository.CustomPropertiesValidations.GetCustomProperties("ChildGeneralInformationForm", False)

        Dim ValidationList As New List(Of ModelValidation.ValidationBase)

        ViewData("ClientSideValidations").AddRange(ValidationList)

        ' childpayments starts as an empty list, so the view always receives a list.
        ' ChildPayments(id, Nothing) is materialised with ToList inside the Try, so a failed query
        ' leaves the list empty.
        Dim childpayments As New List(Of ChildPayment)

        Dim c As Child
        Try
            c = ChildRepository.Find(id)
            childpayments = CAREDataRepository.Entities.ChildPayments(id, Nothing).ToList
        Catch ex As Exception
            c = New Child
        End Try

        ViewData("ChildPayments") = childpayments

        PopulateChildInformationLists()

        Return View(c)

    End Function

#End Region

#Region "CHILD ABSENCES"

    ' GET: /Case/Child/Absences
    <HttpGet()>
    Public Function Absences(ByVal id As Integer?) As ActionResult

        ' Base rules only, plus the child (or a blank one) and the lookup lists.
        If FamilyRepository Is Nothing Then FamilyRepository = CAREDataRepository.FamilyRepository(0)

        'To initialize custom properties
        Dim customProps = FamilyRepository.CustomPropertiesValidations.GetCustomProperties("ChildGeneralInformationForm", False)

        Dim ValidationList As New List(Of ModelValidation.ValidationBase)

        ViewData("ClientSideValidations").AddRange(ValidationList)

        Dim c As Child
        Try
            c = ChildRepository.Find(id)
        Catch ex As Exception
            c = New Child
        End Try

        PopulateChildInformationLists()

        Return View(c)

    End Function

#End Region

#Region "CHILD SEARCH"

    ''' <summary>
    ''' Redirects a posted child-id search to the same kind of page the user searched from. The
    ''' second-to-last referrer segment is taken as the target action and the last as the current
    ''' id. For a referrer path /Case/Child/Show/42, the segments end "Show/" and "42", giving
    ''' target Show and rsltInt 42. Request.UrlReferrer is read outside the Try, so the request must
    ''' carry a referrer.
    ''' </summary>
    <HttpPost()>
    Public Function LookupID(ByVal childID As Integer) As ActionResult

        'get the current controller
        Dim segments As String() = Request.UrlReferrer.Segments
        Dim controller As String = segments(segments.Length - 2).Replace("/", "")
        Dim action As String = segments(segments.Length - 1).Replace("/", "")
        Dim rsltInt As Integer = 0
        ' A non-numeric last segment, such as "Add", leaves rsltInt at 0.
        If IsNumeric(action) Then rsltInt = CInt(action)

        ' A second-to-last segment of "Child" (a referrer like /Case/Child/Add) or "Add" is turned
        ' into Show, since those paths give no page to return to for a found child.
        If controller = "Child" Or controller = "Add" Then controller = "Show"

        '======================== Actual Redirect Process ==========================
        Try
            'Make sure that the search id is not the current id


            Dim foundChild As Child = ChildRepository.Find(childID)
            ' An unknown id comes back as a Child with ID 0. The redirect then returns to the
            ' current page's id, or to 0 when the last referrer segment was not numeric, together
            ' with a not-found notice.
            If foundChild.ID = 0 Then
                childID = rsltInt
                DisplayNotice("The child you searched for was not found.")
            End If

            ' A red-flagged child found by the search goes to Status instead, unless it is the
            ' child already open. Searching 57 from Show/42 with 57 flagged redirects to
            ' Status/57. Searching 42 from Show/42 stays on Show/42.
            If ChildRepository.RedFlagStatus(foundChild.ID) And Not rsltInt = foundChild.ID Then
                controller = "Status"
            End If

        Catch ex As ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, ChildRepository)
            DisplayNotice(ex.Message)
        Catch ex As Exception
            ProcessSystemError(ex)
        End Try

        ' Every path through the Try ends here, including after an exception. The target then uses
        ' controller and childID as they stood when the error occurred.
        Return RedirectToAction(controller, New With {.id = childID})

    End Function

    'add in lookup name
    <HttpGet()>
    Public Function LookupName(ByVal id As Integer) As JsonResult

        ' Age starts as the string "0". When a birth date exists, it becomes CalculateAge's result
        ' formatted with "N2", which gives two decimals with the culture's group separators: 3.5
        ' gives "3.50". The anonymous type's properties are not Key fields, which is what allows
        ' Age to be reassigned.
        Dim foundChild As Child = ChildRepository.Find(id)
        Dim data = New With {.Name = foundChild.FirstName & " " & foundChild.LastName,
                             .BirthDate = foundChild.BirthDate,
                             .Age = "0"}
        If data.BirthDate.HasValue Then data.Age = CalculateAge(data.BirthDate.Value).ToString("N2")

        ' MVC refuses to return JSON to a GET unless AllowGet is passed; the same applies to every
        ' JSON action below.
        Return Json(data, JsonRequestBehavior.AllowGet)

    End Function

    <HttpGet()>
    Public Function ShowSearch() As ActionResult

        ' Date-format rules for the four search criteria fields join the ChildID rules, and the
        ' client-side entry is rebuilt after they are added.
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("CriteriaBirthDateFrom", "A valid beginning Birth Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("CriteriaBirthDateTo", "A valid ending Birth Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("CriteriaTermDateFrom_Child", "A valid beginning Term Date is required."))
        Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("CriteriaTermDateTo_Child", "A valid ending Term Date is required."))
        ViewData("ClientSideValidations") = Validator.ClientSideValidations()


        Return View("_Search")

    End Function

    <HttpGet()>
    Public Function Search(ByVal childID As Integer?, ByVal childName As String, ByVal caseNumber As String, ByVal birthDateFrom As Date?,
                           ByVal birthDateTo As Date?, ByVal showTerminated As Short, ByVal termDateFrom As Date?, ByVal termDateTo As Date?) As ActionResult

        ' ToList runs the query before the partial view renders, so query errors surface here.
        ' childName fills two positions of the repository call, and the repository's own UserID is
        ' passed back to it.
        Dim searchResults = ChildRepository.Search(childID, childName, caseNumber, birthDateFrom, birthDateTo, showTerminated,
                                                   termDateFrom, termDateTo, Nothing, childName, False, True, False, False, False, ChildRepository.UserID).ToList

        Return View("_SearchResults", searchResults)

    End Function

#End Region

    ''' <summary>
    ''' Fills the dropdown sources sorted by Name, except grade levels, which are sorted by
    ''' NumericID. An exception stores its message in ViewData("Errors") instead of propagating, and
    ''' the lists after the failing one stay unset. If Races fails, Genders and GradeLevel are set,
    ''' but Races, Ethnicities, NativeLanguages and TerminationReasons are not.
    ''' </summary>
    Private Sub PopulateChildInformationLists()

        Try

            ViewData("Genders") = CAREDataRepository.Genders.OrderBy(Function(n) n.Name)
            ViewData("GradeLevel") = CAREDataRepository.GradeLevels.OrderBy(Function(n) n.NumericID)
            ViewData("Races") = CAREDataRepository.Races.OrderBy(Function(n) n.Name)

            ViewData("Ethnicities") = CAREDataRepository.Ethnicities.OrderBy(Function(n) n.Name)
            ViewData("NativeLanguages") = CAREDataRepository.NativeLanguages(True).OrderBy(Function(n) n.Name)
            ViewData("TerminationReasons") = CAREDataRepository.TerminationReasons.OrderBy(Function(n) n.Name)


        Catch ex As Exception
            ViewData("Errors") = ex.Message

        End Try

    End Sub

    Private Sub PopulateCD9608Lists()
        Try
            ' Transfer choices are fixed: "0" None, "1" Part, "2" All. UpdateChildCD9608 tests
            ' CD9608Transfer against 0 and 2, so these values must stay in step with it.
            Dim lTransferID As New List(Of SelectListItem)()
            lTransferID.Add(New SelectListItem With {
                .Value = "0",
                .Text = "None"
            })
            lTransferID.Add(New SelectListItem With {
                .Value = "1",
                .Text = "Part"
            })
            lTransferID.Add(New SelectListItem With {
                .Value = "2",
                .Text = "All"
            })
            Me.ViewData("CD9608TransferID") = lTransferID

            ' Select with an identity function passes the reason set through unchanged.
            ViewData("CD9608ReasonForRemainingInSubsidizedCareID") = CAREDataRepository.CD9608Reasons.Select(Function(n) n)

        Catch ex As Exception
            ' As in PopulateChildInformationLists, a failure is reported through
            ' ViewData("Errors") rather than thrown.
            ViewData("Errors") = ex.Message
        End Try

    End Sub

#Region "Updates"
    ''' <summary>
    ''' Binds only the named fields from the posted form onto the record; any other posted Child
    ''' property is ignored. BirthDate and SSN are added only when SubFormSecurity, filled in
    ''' OnActionExecuting, grants both CanView and CanEdit. With view but not edit rights, a posted
    ''' BirthDate is dropped. The method returns TryUpdateModel's result, and an exception during
    ''' binding leaves rslt at its default of False.
    ''' </summary>
    Private Function UpdateChildInformation(ByVal childData As FormCollection, ByRef childRecord As Child) As Boolean

        Dim rslt As Boolean

        Dim fieldsToUpdate As New List(Of String)
        fieldsToUpdate.Add("FamilyID")
        fieldsToUpdate.Add("FirstName")
        fieldsToUpdate.Add("LastName")
        fieldsToUpdate.Add("MiddleName")
        fieldsToUpdate.Add("Ethnicity")
        fieldsToUpdate.Add("NativeLanguage")
        fieldsToUpdate.Add("Gender")
        fieldsToUpdate.Add("GEARSClientID")
        fieldsToUpdate.Add("CaseNumber")
        fieldsToUpdate.Add("SecondaryID")
        fieldsToUpdate.Add("FirstEnrolled")
        fieldsToUpdate.Add("TermDate")
        fieldsToUpdate.Add("TerminationReason")
        fieldsToUpdate.Add("ConcurrentCare")
        fieldsToUpdate.Add("GuardianChild")
        fieldsToUpdate.Add("Exclude9600")
        fieldsToUpdate.Add("ExcludeFromFoodProgram")
        fieldsToUpdate.Add("FosterChild")
        fieldsToUpdate.Add("EthnicityID")
        fieldsToUpdate.Add("NativeLanguageID")
        fieldsToUpdate.Add("GenderID")
        fieldsToUpdate.Add("GradeLevelID")
        fieldsToUpdate.Add("TerminationReasonID")
        fieldsToUpdate.Add("AVS_StateID")
        fieldsToUpdate.Add("AVS_PersonID")


        If ViewData("SubFormSecurity")("BirthDate").CanView = True And ViewData("SubFormSecurity")("BirthDate").CanEdit = True Then
            fieldsToUpdate.Add("BirthDate")
        End If

        If ViewData("SubFormSecurity")("SSN").CanView = True And ViewData("SubFormSecurity")("SSN").CanEdit = True Then
            fieldsToUpdate.Add("SSN")
        End If

        Try
            rslt = TryUpdateModel(Of Child)(childRecord, fieldsToUpdate.ToArray, childData.ToValueProvider)
        Catch ex As Exception 'eat it
        End Try

        Return rslt

    End Function

    Private Function UpdateChildCD9608(ByVal childData As FormCollection, ByRef childRecord As Child) As Boolean

        Dim rslt As Boolean

        ' Only the five CD9608 fields are bound. The clearing rules below run whatever the binding
        ' result, and that result is returned unchanged.
        rslt = TryUpdateModel(Of Child)(childRecord, New String() {"CD9608OnFile", "CD9608Transfer", "CD9608TransferDate",
                                        "CD9608EstimatedMonthlySavings", "CD9608ReasonForRemainingInSubsidizedCare"}, childData.ToValueProvider)
        'clear all fields if not on file
        If childRecord.CD9608OnFile = False Then

            ' When the form is not on file, transfer, date, savings and reason are all cleared. On
            ' file with transfer 0 (None), date and savings are cleared and the reason is kept.
            ' With transfer 2 (All), the reason is cleared and date and savings are kept. With
            ' transfer 1 (Part), every value is kept.
            childRecord.CD9608Transfer = Nothing
            childRecord.CD9608TransferDate = Nothing
            childRecord.CD9608EstimatedMonthlySavings = Nothing
            childRecord.CD9608ReasonForRemainingInSubsidizedCare = Nothing
        Else

            If childRecord.CD9608Transfer = 0 Then
                childRecord.CD9608TransferDate = Nothing
                childRecord.CD9608EstimatedMonthlySavings = Nothing
            Else
                If childRecord.CD9608Transfer = 2 Then
                    childRecord.CD9608ReasonForRemainingInSubsidizedCare = Nothing
                End If
            End If

        End If

        Return rslt

    End Function

    Private Function UpdateChildEmergencyContactInfo(ByVal childData As FormCollection, ByRef childRecord As Child) As Boolean

        ' Only PhysicianName and PhysicianPhoneNumber can change through this form.
        Return TryUpdateModel(Of Child)(childRecord, New String() {"PhysicianName", "PhysicianPhoneNumber"}, childData.ToValueProvider)

    End Function

#End Region

    ''' <summary>
    ''' Returns isDuplicate, allow and message for an SSN; each match adds a line to message
    ''' prefixed with "&lt;br&gt;&lt;br&gt;". An empty or Nothing SSN skips every search, because VB
    ''' string comparison treats Nothing as "". That case gives isDuplicate False, allow False and
    ''' an empty message. Provider tax-ID matches set allow True. Family matches flag a duplicate
    ''' but leave allow as it was. Child matches are checked last and set allow from
    ''' AllowDuplicateSSN = 1, overriding the provider result.
    ''' </summary>
    <HttpGet()>
    Public Function CheckForDuplicateSSN(ChildSSN As String, Optional ChildIDToExclude As Integer = 0) As JsonResult
        'function checks provider, family and child for duplicate ssn

        Dim MatchProviders As New List(Of Provider)()
        Dim MatchFamilies As New List(Of Family)()
        Dim MatchChildren As New List(Of Child)()
        Dim AllowDuplicateSSN As Integer = ChildRepository.AllowDuplicateSSN

        Dim NotifyDupesExist As Boolean = False
        Dim AllowSSN As Boolean = False

        Dim DuplicateMessage As String = ""


        'load the provider, family, child repository if it hasn't already been loaded
        If ProviderRepository Is Nothing Then ProviderRepository = CAREDataRepository.ProviderRepository(0)
        If FamilyRepository Is Nothing Then FamilyRepository = CAREDataRepository.FamilyRepository(0)

        If ChildSSN <> "" Then
            'search appropraite repositories for duplicates 
            MatchProviders = ProviderRepository.FindByTaxID(ChildSSN, 0)
            MatchFamilies = FamilyRepository.FindByPrimarySSN(ChildSSN, 0)
            ' ChildIDToExclude goes only to the child search; the provider and family searches are
            ' given 0.
            MatchChildren = ChildRepository.FindBySSN(ChildSSN, ChildIDToExclude)
        End If

        If MatchProviders.Count > 0 Then
            For Each prv In MatchProviders
                DuplicateMessage = DuplicateMessage & "<br><br>" & String.Format("Provider ID {0} has Tax ID matching the SSN.", prv.ID)
            Next
            AllowSSN = True
            NotifyDupesExist = True
        End If

        If MatchFamilies.Count > 0 Then
            For Each fam In MatchFamilies
                DuplicateMessage = DuplicateMessage & "<br><br>" & String.Format("Family ID {0} has matching SSN.", fam.ID)
            Next
            NotifyDupesExist = True
        End If

        If MatchChildren.Count > 0 Then
            For Each Chld In MatchChildren
                DuplicateMessage = DuplicateMessage & "<br><br>" & String.Format("Child ID {0} has matching SSN.", Chld.ID)
            Next
            ' Example: an SSN matching provider 12 and child 30 with AllowDuplicateSSN 0 gives
            ' isDuplicate True, allow False and both lines in message; with AllowDuplicateSSN 1,
            ' allow becomes True. A family-only match gives isDuplicate True and allow False.
            AllowSSN = IIf(AllowDuplicateSSN = 1, True, False)
            NotifyDupesExist = True
        End If

        Return Json(New With {.isDuplicate = NotifyDupesExist,
                              .allow = AllowSSN,
                              .message = DuplicateMessage}, JsonRequestBehavior.AllowGet)
    End Function

    <HttpGet()>
    Public Function HandleEnrollmentDatePriorToFamilyServedDate(EnrolledDate As Date?, FamilyID As Integer) As JsonResult
        ' The repository chooses the handling option from the enrolled date and family. It is
        ' returned under the name option, bracketed because Option is a VB keyword.
        Dim HowToHandle As Integer = ChildRepository.CheckEnrollmentDatePriorToFamilyServedDateOptions(EnrolledDate, FamilyID)
        Return Json(New With {.[option] = HowToHandle}, JsonRequestBehavior.AllowGet)
    End Function

    <HttpGet()>
    Public Function HasEnrollmentDate(ChildID As Integer) As JsonResult
        ' Returns 1 when the child has a FirstEnrolled value and 0 when it is Nothing.
        Dim Rslt As Integer = If(ChildRepository.Find(ChildID).FirstEnrolled Is Nothing, 0, 1)
        Return Json(New With {.isChildEnrolled = Rslt}, JsonRequestBehavior.AllowGet)
    End Function

    <HttpGet()>
    Public Function UpdateAgeBasedOnFiscalDate(BirthDate As Date) As JsonResult
        Dim AsOfYearInfo = ChildRepository.ChildAsOfYearInfo(BirthDate)
        Dim YearCaption As String = If(AsOfYearInfo.Count = 0, Nothing, AsOfYearInfo(1))
        ' Truncates to four decimals, where the page actions use two. An age of 4.56789 is sent
        ' here as 4.5678 but shown on page load as 4.56. An empty result gives a Nothing caption
        ' and age 0.
        Dim Age As Decimal = If(AsOfYearInfo.Count = 0, 0, Math.Truncate(CDec(AsOfYearInfo(0)) * 10000) / 10000)
        Return Json(New With {.fiscalYearCaption = YearCaption, .fiscalAge = Age}, JsonRequestBehavior.AllowGet)
    End Function
End Class
End Namespace

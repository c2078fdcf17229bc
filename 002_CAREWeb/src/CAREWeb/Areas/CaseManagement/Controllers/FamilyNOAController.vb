' Serves a family's NOA pages: creating, showing, updating, deleting and listing NOA records, plus
' pickers for children, schedules and required documents, and the sub-form for each action format.
' OnActionExecuting runs before every action. It builds the per-request data repository, scopes
' the NOA repository to an ID taken from the route or query string, and fills ViewData keys that
' every view can read. The actions read and write through those repositories and pass results to
' views through ViewData, TempData or JSON. DisplayActionForm and UpdateAction route on an NOA
' type ID, a format ID and an action name to one of many sub-records. Each sub-record is created
' on first display and bound to the posted form on save, and each route adds field checks to the
' shared Validator so the view gets matching client-side rules.
Imports System.Web.Mvc
Imports CAREData
Imports System.Web
Imports CAREWeb.Utilities

Namespace CAREWeb.Areas.CaseManagement.Controllers
    <Authorize()>
    Partial Public Class FamilyNOAController
        Inherits SecureController

        ''' <summary>
        ''' Built fresh in OnActionExecuting for every request from the shared context and the
        ''' signed-in user's name. Every other repository in this controller is taken from it, so it
        ''' must exist before any action body runs.
        ''' </summary>
        Private _CAREDataRepository As CAREDataRepository
        ''' <summary>
        ''' Filled lazily by the actions that need family data. Each of them checks for Nothing
        ''' first, because OnActionExecuting does not create it.
        ''' </summary>
        Private _FamilyRepository As FamilyRepository
        Private _FamilySchoolRepository As FamilySchoolRepository
        ''' <summary>
        ''' Created on first use by DisplayActionForm and UpdateAction. Both read the ST109 due date
        ''' from it for the Referral forms.
        ''' </summary>
        Dim FamilyNOA_DALLAFEN_TALREVAN_ST109Repository As FamilyNOA_DALLAFEN_TALREVAN_ST109Repository
        ''' <summary>
        ''' Created on first use by ScheduleSelector to list a family's schedules, either those
        ''' active on a date or all of them.
        ''' </summary>
        Dim ScheduleRepository As ScheduleRepository
        ''' <summary>
        ''' Holds the temporary per-NOA child and provider rows behind the children picker. It is
        ''' created lazily by ChildrenSelector and UpdateChildrenListing.
        ''' </summary>
        Dim FamilyNOAChildProviderTmpRepository As FamilyNOAChildProviderTmpRepository
        ''' <summary>
        ''' Holds the temporary per-NOA schedule rows behind the schedule picker. It is created
        ''' lazily by ScheduleSelector and UpdateScheduleListing.
        ''' </summary>
        Dim FamilyNOAChildScheduleTmpRepository As FamilyNOAChildScheduleTmpRepository
        ''' <summary>
        ''' Scoped in OnActionExecuting to the ID found in the route or query string, then
        ''' registered as the primary repository. Security checks and delete messages read through
        ''' PrimaryRepository therefore refer to this same object.
        ''' </summary>
        Dim _FamilyNOARepository As FamilyNOARepository

        ''' <summary>
        ''' Plain ID and name pair used for the fixed option lists built further down. ID is a Byte,
        ''' so every value must stay within 0 to 255.
        ''' </summary>
        Public Class Dropdown
            Public Property ID As Byte
            Public Property Name As String
        End Class

        ''' <summary>
        ''' Collects the field checks that the set-validation methods add for the current action
        ''' form, and runs all of them against posted data.
        ''' </summary>
        Public Class CriteriaValidator
            Inherits ModelValidation.ValidatorBase
            Implements ModelValidation.ICustomEntityValidator(Of Object)

            ''' <summary>
            ''' Starts with an empty list, so the set-validation methods can append to it straight
            ''' away without a Nothing check.
            ''' </summary>
            Public Sub New()
                Validations = New Generic.List(Of ModelValidation.ValidationBase)
            End Sub
            ''' <summary>
            ''' Keeps the last object handed to Validate, so each check and any later caller can
            ''' read what was validated.
            ''' </summary>
            Public FormData As Object
            ''' <summary>
            ''' FormData is taken ByRef to satisfy the interface, but it is only read and stored
            ''' here.
            ''' </summary>
            Public Function Validate(ByRef FormData As Object) As Boolean Implements ModelValidation.ICustomEntityValidator(Of Object).Validate
                Dim validation As ModelValidation.ValidationBase
                Me.FormData = FormData
                ' Every check runs, with no early exit at the first failure, so each failing field
                ' can record its own error in one pass.
                For Each validation In Validations
                    If Not validation.Validate(Me.FormData) Then
                        ' Any single failure clears IsValid. Passing checks never change it.
                        Me.IsValid = False
                    End If
                Next
                ' The result is IsValid as it stands after the loop. A False means at least one
                ' check failed during this call.
                Return Me.IsValid
            End Function
        End Class

        ''' <summary>
        ''' One instance per controller object. The set-validation methods append to its list during
        ''' a single action, and its client-side rules are merged into ViewData for the view.
        ''' </summary>
        Public Validator As New CriteriaValidator

        ''' <summary>
        ''' The three messages are filled in OnActionExecuting. Only DeleteSuccessMessage is read
        ''' here: Delete returns it as the plain response body.
        ''' </summary>
        Public CreateSuccessMessage As String
        Public DeleteSuccessMessage As String
        Public UpdateSuccessMessage As String
        ' You can set this directly to a boolean false to prevent inline styling on listing messages.
        Public InlineStyleListing
        ''' <summary>
        ''' Rows per page for both ListContent and ListContentPage, so the first page and later
        ''' pages have the same size.
        ''' </summary>
        Private Const pageSize = 20

        ''' <summary>
        ''' Check permissions and other things before each action in this controller is processed.
        ''' </summary>
        ''' <param name="filterContext"></param>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ' Needs _CAREContext and the current user name. It is rebuilt on every request, so
            ' nothing from an earlier request is reused.
            _CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            ' This is the parent record that contains the parent ID, etc.
            Dim id As Integer = filterContext.RouteData.Values("parentId")
            ' id starts from the route parentId. A missing route value converts to 0, and each
            ' fallback runs only while id is still 0.
            If id = Nothing Then id = filterContext.HttpContext.Request.QueryString("parentId")
            ' The full lookup order is route parentId, query parentId, route Id, then query id.
            ' For example, a request with no parentId but ?id=12 scopes the repository to 12.
            If id = Nothing Then id = filterContext.RouteData.Values("Id")
            If id = Nothing Then id = filterContext.HttpContext.Request.QueryString("id")
            ' The repository stays scoped to this ID for the whole request. Every action below
            ' uses it, including the ones that also take their own ID parameters.
            _FamilyNOARepository = _CAREDataRepository.FamilyNOARepository(id)

            ' Reset to False on every request. This sends Delete down its notice-and-redirect
            ' branch when the delete fails validation.
            InlineStyleListing = False

            ' Registering it makes PrimaryRepository, used in the delete-rights check below and in
            ' Delete, the same scoped NOA repository.
            SetPrimaryRepository(_FamilyNOARepository)

            CreateSuccessMessage = "The Family NOA was successfully created."
            DeleteSuccessMessage = "The Family NOA was successfully deleted."
            UpdateSuccessMessage = "The Family NOA was successfully updated."

            ' Every view of this controller can read the signed-in user name from this key.
            ViewData("UserName") = User.Identity.Name

            ' Stored as 1 or 0 rather than a Boolean. The rights check receives
            ' CannotDeleteMessage, and the next line appends that same message to a fixed prefix.
            ViewData("HasDeleteRights") = IIf(PrimaryRepository.SecurityValidations.HasDeleteRights(PrimaryRepository.CannotDeleteMessage), 1, 0)
            ' Set on every request whether or not the user has delete rights, so the view can show
            ' it when it needs to.
            ViewData("ErrorMessage_Delete") = "There was a problem with your security rights for this form.:" + PrimaryRepository.CannotDeleteMessage

            ' Sorted by name once here, so every action's view has the list ready under the same
            ' key.
            ViewData("NativeLanguages") = _CAREDataRepository.NativeLanguages(False).OrderBy(Function(n) n.Name)
        End Sub

        ''' <summary>
        ''' Renders the DALLAFEN view with active specialists (RecordStatus 1) and echoes the posted
        ''' NOA ID and action number through ViewData. Nothing is read from or saved to the NOA
        ''' record.
        ''' </summary>
        <HttpPost()>
        Function DALLAFEN(ByVal FamilyNOAID As String, ByVal NOAAction As Integer) As ActionResult
            ViewData("Specialists") = _CAREDataRepository.Specialists(RecordStatus:=1).OrderBy(Function(n) n.Name)
            ViewData("FamilyNOAID") = FamilyNOAID
            ViewData("NOAAction") = NOAAction
            Return View()
        End Function

        ''' <summary>
        ''' Prepares an unsaved NOA for the family and every option list the entry form needs. The
        ''' record itself is stored only when the form posts to Create.
        ''' </summary>
        <HttpGet()>
        Function Add(ByVal familyID As Integer) As ActionResult
            ' Create a Family Repository, if it doesn't exist already.
            If (_FamilyRepository Is Nothing) Then
                ' Lazily created here because OnActionExecuting builds only the NOA repository.
                _FamilyRepository = _CAREDataRepository.FamilyRepository
            End If

            ' The family supplies the primary specialist, the paperless flag and the document
            ' language used below. An unknown familyID leaves Family as whatever Find returns for
            ' it.
            Dim Family = _FamilyRepository.Find(familyID)

            Dim FamilyNOA As FamilyNOA
            FamilyNOA = New FamilyNOA()
            ' Loads the custom property definitions for the FamilyNOAEditForm screen so the view
            ' can show the extra fields.
            ViewData("CustomProperties") = _FamilyNOARepository.CustomPropertiesValidations.GetCustomProperties("FamilyNOAEditForm")

            Dim validations As New List(Of ModelValidation.ValidationBase)
            ' Client Side Validations
            validations.AddRange(_FamilyNOARepository.FamilyNOAValidator.ClientSideValidations())
            ' The NOA validator's rules and the custom properties' rules go into one list, so the
            ' form receives every client-side rule at once.
            validations.AddRange(_FamilyNOARepository.CustomPropertiesValidations.ClientSideValidations())
            ViewData("ClientSideValidations") = validations

            ' Pass the parent ID and Mode
            ViewData("FamilyID") = familyID
            ViewData("Mode") = "Add"

            ' Only specialists with RecordStatus 1 are offered, sorted by name. Create, Show and
            ' DALLAFEN use the same filter.
            ViewData("Specialists") = _CAREDataRepository.Specialists(RecordStatus:=1).OrderBy(Function(n) n.Name)

            ' Picks the SpecialistID of the first specialist flagged primary. If specialists exist
            ' but none is primary, FirstOrDefault gives the ID type's default value; with no
            ' specialists at all, the key is set to Nothing.
            If Family.FamilySpecialists.Count > 0 Then
                ViewData("FamilySpecialist") = ((From f In Family.FamilySpecialists Where f.PrimarySpecialist = True).Select(Function(f) f.SpecialistID).FirstOrDefault())
            Else
                ViewData("FamilySpecialist") = Nothing
            End If


            ' Display options read through the NOA repository. The view uses them to choose which
            ' address and method defaults to preselect.
            ViewData("PrintAddress") = _FamilyNOARepository.GetPrintAddressOption()
            ViewData("PrintAddress_ZALDEMEX") = _FamilyNOARepository.GetZALDEMEXPrintAddressOption()
            ViewData("DefaultMethod") = _FamilyNOARepository.GetDefaultMethodOption()
            ViewData("DisplayHoursText") = _FamilyNOARepository.GetDisplayHoursTextOption()

            ' Read through repository helpers here. Create fills the same two keys from system
            ' options directly instead.
            ViewData("GenerateReminder") = _FamilyNOARepository.GenerateReminderAtRequestForDoc()
            ViewData("GenerateCaseNotes") = _FamilyNOARepository.GenerateCaseNotesAtRequestForDoc()

            ' These two format IDs decide which action sub-form DisplayActionForm and UpdateAction
            ' later show. The sub-form requests bring them back as parameters or form fields.
            ViewData("GetCDENOAFormat") = _FamilyNOARepository.GetCDENOAFormat()
            ViewData("DALLAFENFormatID") = _FamilyNOARepository.GetDPSSNOAFormat()

            ' Today plus the configured number of days. For example, 15 configured days gives
            ' today + 15.
            ViewData("AppealDate") = DateAdd(DateInterval.Day, _FamilyNOARepository.GetDaysPastNOAAppealDateDays, Date.Today)

            ' Stored as 1 or 0, the same way Show sets this key.
            ViewData("FamilyPaperless") = If(Family.Paperless = True, 1, 0)
            ' Raw system option values, passed on as the view needs them. Show reads the two
            ' fee-projection options the same way.
            ViewData("DefaultNOAType") = _CAREDataRepository.GetSystemOption("FamilyNOADefaultNOAType")
            ViewData("EnableFamilyfeeProjection") = _CAREDataRepository.GetSystemOption("EnableNOAFamilyFeeProjection")
            ViewData("EnableCDSSNOAFamilyFeeProjection") = _CAREDataRepository.GetSystemOption("EnableCDSSNOAFamilyFeeProjection")

            ' The copy-from list is empty, and the copy-to list holds the four fixed text targets
            ' from ReturnCopyTo.
            ViewData("Templates") = ReturnCopyFrom(familyID)
            ViewData("CopyTemplates") = ReturnCopyTo(familyID)
            ' A new NOA has no documents yet, so the assigned list starts empty instead of being
            ' queried.
            ViewData("AssignedDocuments") = New List(Of Dropdown)
            ViewData("TextNotes") = _FamilyNOARepository.FindTemplates()

            ' get AppealDate default value
            Dim daysPastNOAAppealDateDays As Integer = _FamilyNOARepository.GetDaysPastNOAAppealDateDays
            ' The same today-plus-days rule as above. The day count is also stored on its own so
            ' the page has the raw number.
            ViewData("AppealDate") = DateAdd(DateInterval.Day, daysPastNOAAppealDateDays, Date.Today)
            ViewData("AppealDateDays") = daysPastNOAAppealDateDays

            ViewData("FamilyID") = familyID
            ViewData("UserID") = User.Identity.Name
            ' These picker keys start empty here. Create fills the same keys from the posted form,
            ' so the page can reopen whatever the user had selected before saving.
            ViewData("SelectDocuments") = ""
            ViewData("SelectChildren") = ""
            ViewData("SelectSchedule") = ""
            ViewData("SelectedActionName") = ""
            ViewData("DisplayActionForm") = ""

            ' This is the entity passed to the view. Entry and NOA dates are set to now, the type
            ' ID to 5, the effective date comes from CalculateEffectiveDate, and the language from
            ' the family. It is not persisted here.
            FamilyNOA = New CAREData.FamilyNOA With {
                .FamilyID = familyID,
                .EntryDate = Date.Now,
                .NOADate = Date.Now,
                .FamilyNOATypeID = 5,
                .EffectiveDate = CalculateEffectiveDate(),
                .DocumentLanguageID = Family.DocumentLanguageID
                }

            Return View(FamilyNOA)
        End Function

        ''' <summary>
        ''' Saves a new NOA for the family from the posted form. On success it renders the Show view
        ''' directly, without redirecting, and carries the page state forward through TempData.
        ''' </summary>
        <HttpPost()>
        Function Create(ByVal familyID As Integer, ByVal familyNOAData As FormCollection) As ActionResult

            Dim FamilyNOA As New FamilyNOA
            Dim validations As New List(Of ModelValidation.ValidationBase)

            ' Client Side Validations
            validations.AddRange(_FamilyNOARepository.FamilyNOAValidator.ClientSideValidations())
            validations.AddRange(_FamilyNOARepository.CustomPropertiesValidations.ClientSideValidations())
            ' The client rules are set before anything can fail, so both the New and Add fallbacks
            ' have them.
            ViewData("ClientSideValidations") = validations
            Try
                ' If the repository cannot supply a fresh entity, the New view is shown with a
                ' blank NOA and nothing else runs.
                FamilyNOA = _FamilyNOARepository.[New]()
            Catch ex As Exception
                Return View("New", New FamilyNOA)
            End Try

            ' Tells the Show view that this NOA was just created from the Add page.
            ViewData("NOAFromAdd") = True

            ViewData("Templates") = ReturnCopyFrom(familyID)
            ViewData("CopyTemplates") = ReturnCopyTo(familyID)
            ViewData("RequestDoc") = ReturnDocuments(familyID)

            ' Echoing the posted picker state lets the Show page reopen the document, child or
            ' schedule selector, or the action form, that the user had open while adding.
            ViewData("SelectDocuments") = familyNOAData("SelectDocuments")
            ViewData("SelectChildren") = familyNOAData("SelectChildren")
            ViewData("SelectSchedule") = familyNOAData("SelectSchedule")
            ViewData("DisplayActionForm") = familyNOAData("DisplayActionForm")
            ViewData("SelectedActionName") = familyNOAData("SelectedActionName")
            ' Kept in TempData rather than ViewData so it survives into the next request.
            TempData("FirstPageOnly") = familyNOAData("FirstPageOnly")


            ' Read straight from system options here, while Add and Show read these keys through
            ' the NOA repository helpers.
            ViewData("GenerateReminder") = _CAREDataRepository.GetSystemOption("RequestForDocumentationGenerateReviewDate")
            ViewData("GenerateCaseNotes") = _CAREDataRepository.GetSystemOption("RequestForDocumentationGenerateGeneralNote")

            ViewData("Specialists") = _CAREDataRepository.Specialists(RecordStatus:=1).OrderBy(Function(n) n.Name)

            ' Format IDs read from the named system options rather than through GetCDENOAFormat
            ' and GetDPSSNOAFormat, as Add and Show do.
            ViewData("GetCDENOAFormat") = _CAREDataRepository.GetSystemOption("FamilyNOAFormatZENROVEX")
            ViewData("DALLAFENFormatID") = _CAREDataRepository.GetSystemOption("FamilyNOAFormatDALLAFEN")
            ViewData("EnableFamilyfeeProjection") = _CAREDataRepository.GetSystemOption("EnableNOAFamilyFeeProjection")
            ViewData("EnableCDSSNOAFamilyFeeProjection") = _CAREDataRepository.GetSystemOption("EnableCDSSNOAFamilyFeeProjection")
            ViewData("FamilyID") = familyID

            ' get AppealDate default value
            Dim daysPastNOAAppealDateDays As Integer = _FamilyNOARepository.GetDaysPastNOAAppealDateDays
            ' The raw day count is exposed so the page can recompute the appeal date itself.
            ViewData("AppealDateDays") = daysPastNOAAppealDateDays

            ' Set before binding. A posted EntryUserID field would therefore replace this value.
            FamilyNOA.EntryUserID = _FamilyNOARepository.FindUserID(User.Identity.Name)
            ' Binds every matching form field, with no whitelist, unlike Update. Binding errors
            ' only go to ModelState and do not stop the save below.
            TryUpdateModel(FamilyNOA, familyNOAData.ToValueProvider())
            ' The bound NOA date, or today when NOADate was not posted and stayed Date.MinValue,
            ' plus the configured days. For example, an NOA date on day 3 with 10 days gives day
            ' 13.
            ViewData("AppealDate") = DateAdd(DateInterval.Day, daysPastNOAAppealDateDays, If(FamilyNOA.NOADate <> Date.MinValue, FamilyNOA.NOADate, Date.Today))
            Try
                ' The ID comes from the shared next-ID counter before the save. FamilyID is then
                ' forced to the route value, so a posted FamilyID cannot attach the NOA to another
                ' family.
                FamilyNOA.ID = Global.CAREWeb.Utilities.GetNextID("FamilyNOAID")
                FamilyNOA.FamilyID = familyID
                ' Create's return value replaces the local entity, so the ID and values shown next
                ' are the saved ones.
                FamilyNOA = _FamilyNOARepository.Create(FamilyNOA)
                ' Only a stored entry user is looked up. Otherwise UserID is left unset on this
                ' path.
                If FamilyNOA.EntryUserID <> 0 Then
                    ViewData("UserID") = _FamilyNOARepository.FindUser(FamilyNOA.EntryUserID)
                End If
                ViewData("ID") = FamilyNOA.ID
                ' The language argument is 1 when DocumentLanguageID is 56 and 2 for any other ID.
                ' Show passes the same pair.
                ViewData("AssignedDocuments") = _FamilyNOARepository.RequiredDocuments(FamilyNOA.ID, If(FamilyNOA.DocumentLanguageID = 56, 1, 2), True)
                ViewData("Mode") = "Edit"
                ' Pairs with the CopyTo(TempData, ViewData) call at the top of Show, carrying this
                ' request's view data into a later Show request.
                CopyTo(ViewData, TempData)

                ' Rendered as Show in Edit mode, so the next post from this page is an update
                ' rather than a second create.
                Return View("Show", FamilyNOA)
            Catch ex As Exception
                ' On any failure the Add view is shown again with the bound entity, so the user's
                ' input stays on the form and the exception text becomes the error summary.
                ViewData("ErrorSummary") = ex.Message
                ViewData("Mode") = "Add"
                ViewData("CustomProperties") = _FamilyNOARepository.CustomPropertiesValidations.GetCustomProperties("FamilyNOAEditForm")
                ' Add's lookups are rebuilt here because this request started from Create, not
                ' Add.
                ViewData("AssignedDocuments") = New List(Of Dropdown)
                ViewData("TextNotes") = _FamilyNOARepository.FindTemplates()
                ViewData("UserID") = User.Identity.Name
                Return View("Add", FamilyNOA)
            End Try
        End Function

        ''' <summary>
        ''' Deletes one NOA. DeleteFromAddFlag selects the repository's delete path for an NOA that
        ''' was created from the Add page; any other call uses the normal Delete.
        ''' </summary>
        <HttpPost()>
        Function Delete(ByVal familyID As Integer, ByVal ID As Integer, Optional DeleteFromAddFlag As Boolean = False) As ActionResult
            SetClientSideValidations()

            ' The parent ID is kept in view data so the Show fallback below still knows its
            ' family.
            ViewData("parentId") = familyID

            Dim FamilyNOA As FamilyNOA

            Try
                ' A validation failure while loading marks security validation cancelled and shows
                ' a blank NOA, and nothing is deleted.
                FamilyNOA = _FamilyNOARepository.Find(ID)
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                Return View("Show", _FamilyNOARepository.[New]())
            End Try

            Try
                ' The flag comes from the caller. Both paths receive the entity loaded above.
                If DeleteFromAddFlag Then
                    _FamilyNOARepository.DeleteNOACreatedFromAdd(FamilyNOA)
                Else
                    _FamilyNOARepository.Delete(FamilyNOA)
                End If
            Catch ex As ModelValidation.ModelValidationException
                ' Validation errors from the delete go to ProcessValidationErrors first. Because
                ' OnActionExecuting sets InlineStyleListing to False, the notice-and-redirect
                ' branch is the one taken.
                ProcessValidationErrors(ex, PrimaryRepository)
                If InlineStyleListing = False Then
                    DisplayNotice(PrimaryRepository.CannotDeleteMessage)
                    ' Redirects to the list rows with the repository's tab format, so the list
                    ' reloads in the same layout.
                    Return RedirectToAction("ListContent", New With {.FamilyID = familyID, .format = _FamilyNOARepository.GetNOATabFormat})
                Else
                    ' With inline listing styles on, the record is shown again so the errors can
                    ' appear next to it.
                    Return View("Show", FamilyNOA)
                End If
            End Try

            ' Success returns only the message text, not a view, so the caller receives plain
            ' content.
            Return Content(DeleteSuccessMessage)
        End Function

        ''' <summary>
        ''' Renders the list shell and picks the column headers from the tab format. The rows
        ''' themselves come from ListContent, which the shell calls with this format.
        ''' </summary>
        <HttpGet>
        Function List(ByVal familyID As Integer) As ActionResult

            ViewData("FamilyID") = familyID
            ViewData("TabFormat") = _FamilyNOARepository.GetNOATabFormat
            ' The list (Shared/List.aspx) gives ListContent its format under the parameter's name.
            ViewData("format") = ViewData("TabFormat")

            ' Defaults for every format other than 0: effective date, type and action, with an
            ' empty fourth column.
            ViewData("Header1") = "Effective Date"
            ViewData("Header2") = "NOA Type"
            ViewData("Header3") = "NOA Action"
            ViewData("Header4") = ""

            ' Format 0 switches to the NOA-date layout and fills the fourth column with the NOA
            ' type.
            If CInt(ViewData("TabFormat")) = 0 Then
                ViewData("Header1") = "NOA Date"
                ViewData("Header2") = "NOA Text"
                ViewData("Header3") = "NOA Action"
                ViewData("Header4") = "NOA Type"
            End If
            Return View()
        End Function

        ''' <summary>
        ''' Builds the first page of the family's NOAs in the order that the chosen format dictates,
        ''' and hands it to the shared paginated list view.
        ''' </summary>
        <HttpGet>
        Function ListContent(ByVal familyID As Integer, ByVal format As Integer) As ActionResult
            Dim pagedList As Object
            Dim totalCount As Integer? = New Integer?(0)
            ' Create a Family Repository, if it doesn't exist already.
            If (_FamilyRepository Is Nothing) Then
                ' Lazily created, as in Add and Show.
                _FamilyRepository = _CAREDataRepository.FamilyRepository
            End If

            ' Every NOA of the family is loaded and sorted in memory before paging.
            Dim FamilyNOAList = _FamilyRepository.FamilyNOAs(familyID)

            ViewData("TabFormat") = format
            ' Format 0 sorts by newest NOADate, then highest ID, then the first 4000 characters of
            ' NOAText, then action, then type name. Left caps that text key at 4000 characters.
            If format = 0 Then
                FamilyNOAList = FamilyNOAList.OrderByDescending(Function(n) n.NOADate).ThenByDescending(Function(n) n.ID).ThenBy(Function(n) Left(n.NOAText, 4000)).ThenBy(Function(n) n.Action).ThenBy(Function(n) n.FamilyNOAType.Name).ToList()
            Else
                ' Any other format sorts by newest EffectiveDate, then highest ID, type name and
                ' action.
                FamilyNOAList = FamilyNOAList.OrderByDescending(Function(n) n.EffectiveDate).ThenByDescending(Function(n) n.ID).ThenBy(Function(n) n.FamilyNOAType.Name).ThenBy(Function(n) n.Action).ToList()
            End If
            If (FamilyNOAList IsNot Nothing) Then
                ' The count of all ordered rows, not just the first page, goes to the paginated
                ' list.
                totalCount = New Integer?(FamilyNOAList.Count)
            End If
            ' Page 1 with pageSize rows. The route values point later page links at
            ' ListContentPage with this family and format; Page -1 is passed as it stands.
            pagedList = New Global.CAREWeb.Helpers.PaginatedList(Of FamilyNOA)(FamilyNOAList.AsQueryable, "FamilyNOASummary", 1, pageSize, 9, "FamilyNOA", "ListContentPage", New With {
                .Page = (-1),
                .familyID = familyID,
                .format = format
            }, True, totalCount.Value)
            ' The rows view also receives both format IDs, the family ID and all NOA types sorted
            ' by name.
            ViewData("FamilyNOACDEFormat") = _FamilyNOARepository.GetCDENOAFormat()
            ViewData("FamiyNOADPSSFormat") = _FamilyNOARepository.GetDPSSNOAFormat()
            ViewData("FamilyID") = familyID
            ViewData("FamilyNOAType") = _CAREDataRepository.FamilyNOATypes().OrderBy(Function(n) n.Name)
            Return View(pagedList)
        End Function

        ''' <summary>
        ''' Same as ListContent but for the requested page. It renders through the ListContent view,
        ''' so both share one template.
        ''' </summary>
        <HttpGet>
        Function ListContentPage(ByVal Page As Integer?, ByVal familyID As Integer, ByVal format As Integer) As ActionResult
            Dim pagedList As Object
            Dim totalCount As Integer? = New Integer?(0)
            ' Create a Family Repository, if it doesn't exist already.
            If (_FamilyRepository Is Nothing) Then
                _FamilyRepository = _CAREDataRepository.FamilyRepository
            End If

            Dim FamilyNOAList = _FamilyRepository.FamilyNOAs(familyID)

            ViewData("TabFormat") = format
            If format = 0 Then
                ' Format 0 here ends at Action, without ListContent's final type-name key.
                FamilyNOAList = FamilyNOAList.OrderByDescending(Function(n) n.NOADate).ThenByDescending(Function(n) n.ID).ThenBy(Function(n) Left(n.NOAText, 4000)).ThenBy(Function(n) n.Action).ToList()
            Else
                FamilyNOAList = FamilyNOAList.OrderByDescending(Function(n) n.EffectiveDate).ThenByDescending(Function(n) n.ID).ThenBy(Function(n) n.FamilyNOAType.Name).ThenBy(Function(n) n.Action).ToList()
            End If
            If (FamilyNOAList IsNot Nothing) Then
                totalCount = New Integer?(FamilyNOAList.Count)
            End If
            ' Page is passed straight through, and a missing page is left to PaginatedList to
            ' handle.
            pagedList = New Global.CAREWeb.Helpers.PaginatedList(Of FamilyNOA)(FamilyNOAList.AsQueryable, "FamilyNOASummary", Page, pageSize, 9, "FamilyNOA", "ListContentPage", New With {
                .Page = Page,
                .familyID = familyID,
                .format = format
            }, True, totalCount.Value)
            ViewData("FamilyNOACDEFormat") = _FamilyNOARepository.GetCDENOAFormat()
            ViewData("FamiyNOADPSSFormat") = _FamilyNOARepository.GetDPSSNOAFormat()
            ViewData("FamilyID") = familyID
            ViewData("FamilyNOAType") = _CAREDataRepository.FamilyNOATypes().OrderBy(Function(n) n.Name)
            ' The ListContent view is named explicitly because this action's own name differs.
            Return View("ListContent", pagedList)
        End Function

        ''' <summary>
        ''' Shows one saved NOA with everything its edit page needs. A non-empty SelectDocumentUrl
        ''' switches the mode to Add and is passed on so the page can open the document picker.
        ''' </summary>
        <HttpGet()>
        Function Show(ByVal familyID As Integer, ByVal ID As Integer, Optional SelectDocumentUrl As String = "") As ActionResult
            ' Restores values stashed in TempData by Create or Update first. The keys assigned
            ' below therefore win on any clash.
            CopyTo(TempData, ViewData)
            ' Create a Family Repository, if it doesn't exist already.
            If (_FamilyRepository Is Nothing) Then
                _FamilyRepository = _CAREDataRepository.FamilyRepository
            End If
            _FamilyNOARepository.CustomPropertiesValidations.GetCustomProperties("FamilyNOAEditForm")

            Dim validations As New List(Of ModelValidation.ValidationBase)
            ' Client Side Validations
            validations.AddRange(_FamilyNOARepository.FamilyNOAValidator.ClientSideValidations())
            validations.AddRange(_FamilyNOARepository.CustomPropertiesValidations.ClientSideValidations())
            ' The same combined client rules as Add, so edits are checked the same way.
            ViewData("ClientSideValidations") = validations

            ' The NOA comes through the family repository here, not through the scoped NOA
            ' repository.
            Dim FamilyNOA = _FamilyRepository.FamilyNOA(ID)
            Dim family As Family
            family = _FamilyRepository.Find(familyID)

            ' An empty SelectDocumentUrl means a normal edit.
            ViewData("Mode") = If(SelectDocumentUrl <> "", "Add", "Edit")
            ViewData("Specialists") = _CAREDataRepository.Specialists(RecordStatus:=1).OrderBy(Function(n) n.Name)
            ViewData("DisplayHoursText") = _FamilyNOARepository.GetDisplayHoursTextOption()
            ViewData("Templates") = ReturnCopyFrom(familyID)
            ViewData("CopyTemplates") = ReturnCopyTo(familyID)
            ViewData("TextNotes") = _FamilyNOARepository.FindTemplates()

            ' Both document lists are cleared first. Only the assigned list is refilled below, so
            ' the unassigned key stays Nothing.
            ViewData("AssignedDocuments") = Nothing
            ViewData("UnassignedDocuments") = Nothing

            ' Language argument 1 for DocumentLanguageID 56 and 2 otherwise, matching Create.
            ViewData("AssignedDocuments") = _FamilyNOARepository.RequiredDocuments(ID, If(FamilyNOA.DocumentLanguageID = 56, 1, 2), True)
            ViewData("SelectDocuments") = SelectDocumentUrl

            ViewData("GenerateReminder") = _FamilyNOARepository.GenerateReminderAtRequestForDoc()
            ViewData("GenerateCaseNotes") = _FamilyNOARepository.GenerateCaseNotesAtRequestForDoc()

            ViewData("GetCDENOAFormat") = _FamilyNOARepository.GetCDENOAFormat()
            ViewData("DALLAFENFormatID") = _FamilyNOARepository.GetDPSSNOAFormat()

            ViewData("EnableFamilyfeeProjection") = _CAREDataRepository.GetSystemOption("EnableNOAFamilyFeeProjection")
            ViewData("EnableCDSSNOAFamilyFeeProjection") = _CAREDataRepository.GetSystemOption("EnableCDSSNOAFamilyFeeProjection")
            ' Stored as 1 or 0, matching Add.
            ViewData("FamilyPaperless") = If(family.Paperless = True, 1, 0)

            Dim daysPastNOAAppealDateDays As Integer = _FamilyNOARepository.GetDaysPastNOAAppealDateDays

            ' A stored appeal date is kept unless it is Nothing or Date.MinValue.
            If (FamilyNOA.AppealDate IsNot Nothing AndAlso FamilyNOA.AppealDate <> Date.MinValue) Then
                ViewData("AppealDate") = FamilyNOA.AppealDate
            Else
                ' Otherwise it is derived as NOADate, or today when that is MinValue, plus the
                ' configured days. For example, an NOA date on day 1 with 30 days gives day 31.
                ViewData("AppealDate") = DateAdd(DateInterval.Day, daysPastNOAAppealDateDays, If(FamilyNOA.NOADate <> Date.MinValue, FamilyNOA.NOADate, Date.Today))
            End If

            ViewData("AppealDateDays") = daysPastNOAAppealDateDays

            ViewData("FamilyID") = familyID
            ViewData("ID") = ID
            ' 0 stands for no entry user. FindUser replaces it only when EntryUserID is set.
            ViewData("UserID") = 0
            If FamilyNOA.EntryUserID <> 0 Then
                ViewData("UserID") = _FamilyNOARepository.FindUser(FamilyNOA.EntryUserID)
            End If
            Return View(FamilyNOA)
        End Function

        ''' <summary>
        ''' Saves edits to an existing NOA and redirects to Show. Page state travels through
        ''' TempData because ViewData does not survive the redirect.
        ''' </summary>
        <HttpPost()>
        Function Update(ByVal FamilyNOAID As Integer, ByVal familyID As Integer, ByVal familyNOAData As FormCollection) As ActionResult

            Dim FamilyNOA As FamilyNOA

            ' The stored record is loaded first, so fields left out of the list below keep their
            ' saved values.
            FamilyNOA = _FamilyNOARepository.Find(FamilyNOAID)

            ' IndustryType is blanked in the posted collection before binding, and it is not in
            ' the whitelist either.
            familyNOAData("IndustryType") = Nothing

            ' Only the listed properties are bound, so posted fields such as ID or EntryUserID
            ' cannot change the record. A new editable field must be added to this list before it
            ' will be saved.
            TryUpdateModel(FamilyNOA, New String() {
                "FamilyNOAID",
                "FamilyID",
                "Title5",
                "Printed",
                "NOADate",
                "EffectiveDate",
                "AppealDate",
                "FamilyNOATypeID",
                "PrintAddress",
                "Spanish",
                "DocumentLanguageID",
                "Title22",
                "SpecialistID",
                "InitialApproval",
                "Denied",
                "Determination",
                "Recertification",
                "PaymentChange",
                "Change",
                "Checklist",
                "Terminated",
                "DelinquentFee",
                "Referral",
                "Ineligibility",
                "ReqChange",
                "ReqRcpt",
                "Mailed",
                "Given",
                "CertifiedMail",
                "OtherDistribution",
                "GiveDate",
                "OtherDistributionDesc",
                "TrackingNumber",
                "TypeOfChangeHours",
                "TypeOfChangeLeaveOfAbsence",
                "TypeOfChangeRate",
                "TypeOfChangeOther",
                "TypeOfChangeOtherDescription",
                "ExcludePrivateScheduleHours",
                "EducationCode",
                "BoardPolicy",
                "FundingTerms",
                "OtherJustification",
                "ActionJustification",
                "HoursText",
                "OtherText",
                "NOAText",
                "NOAText2",
                "NOAText3",
                "EligibilityEffectiveDate",
                "NeedEffectiveDate",
                "FamFeesEffectiveDate",
                "HoursEffectiveDate",
                "OtherEffectiveDate",
                "OtherChildCareReceipts"},
                familyNOAData.ToValueProvider())

            ' These lists are put in TempData for Show, which copies TempData into ViewData when
            ' it starts.
            TempData("Templates") = ReturnCopyFrom(familyID)
            TempData("CopyTemplates") = ReturnCopyTo(familyID)
            TempData("RequestDoc") = ReturnDocuments(familyID)

            ' Cleared so Show does not reopen the document picker or action form after a save.
            TempData("SelectDocuments") = ""
            TempData("DisplayActionForm") = ""

            TempData("Mode") = "Edit"
            TempData("FamilyID") = familyID
            TempData("ID") = FamilyNOAID
            ' Spanish is read after binding, so it reflects the posted value.
            TempData("Spanish") = FamilyNOA.Spanish

            ' Kept so Show's page can honour the first-page-only print choice after the redirect.
            TempData("FirstPageOnly") = familyNOAData("FirstPageOnly")

            Try
                ' A failed save does not stop the redirect. The exception message becomes the
                ' notice, and Show reloads the stored record.
                FamilyNOA = _FamilyNOARepository.Update(FamilyNOA)
                TempData("notice") = "The family NOA was successfully saved!"
            Catch ex As Exception
                TempData("notice") = ex.Message
            End Try

            ' Post-redirect-get. FamilyID and ID are taken from the entity, so the redirect
            ' follows the record that was loaded and saved.
            Return RedirectToAction("Show", New With {.FamilyID = FamilyNOA.FamilyID, .ID = FamilyNOA.ID})
        End Function

        ''' <summary>
        ''' Fixed two-entry list: Main is 1 and Mailing is 2.
        ''' </summary>
        Public Function ReturnPrintAddress(ByVal familyID As Integer) As List(Of Dropdown)
            Dim drp As New Dropdown
            Dim PrintAddress As New List(Of Dropdown)

            drp.ID = 1
            drp.Name = "Main"
            PrintAddress.Add(drp)
            ' A fresh Dropdown is needed for each entry because the list stores references.
            ' Reusing drp without New would make both entries show the last values set.
            drp = New Dropdown
            drp.ID = 2
            drp.Name = "Mailing"
            PrintAddress.Add(drp)

            Return PrintAddress

        End Function

        ''' <summary>
        ''' Returns an empty list. Add, Create, Show and Update all place it under the Templates
        ''' key.
        ''' </summary>
        Public Function ReturnCopyFrom(ByVal familyID As Integer) As List(Of Dropdown)
            Dim copyFrom As New List(Of Dropdown)

            Return copyFrom

        End Function

        ''' <summary>
        ''' The four copy targets in display order, with IDs 1 to 4: NOA Text, DALLAFEN Text 1,
        ''' DALLAFEN Text 2 and Other Text.
        ''' </summary>
        Public Function ReturnCopyTo(ByVal familyID As Integer) As List(Of Dropdown)
            Dim drp As New Dropdown
            Dim copyTo As New List(Of Dropdown)

            drp.ID = 1
            drp.Name = "NOA Text"
            copyTo.Add(drp)
            drp = New Dropdown
            drp.ID = 2
            drp.Name = "DALLAFEN Text 1"
            copyTo.Add(drp)
            drp = New Dropdown
            drp.ID = 3
            drp.Name = "DALLAFEN Text 2"
            copyTo.Add(drp)
            drp = New Dropdown
            drp.ID = 4
            drp.Name = "Other Text"
            copyTo.Add(drp)

            Return copyTo

        End Function

        ''' <summary>
        ''' Two request-document options whose IDs start at 0. Create and Update pass this list to
        ''' the page as RequestDoc.
        ''' </summary>
        Public Function ReturnDocuments(ByVal familyID As Integer) As List(Of Dropdown)
            Dim drp As New Dropdown
            Dim requestedDocuments As New List(Of Dropdown)

            drp.ID = 0
            drp.Name = "Pay Stub"
            requestedDocuments.Add(drp)
            drp = New Dropdown
            drp.ID = 1
            drp.Name = "SSN"
            requestedDocuments.Add(drp)

            Return requestedDocuments
        End Function

        ''' <summary>
        ''' Today plus the configured effective-date offset. Add uses it for a new NOA, and
        ''' UpdateAction uses it for the EffectiveDate view key.
        ''' </summary>
        Function CalculateEffectiveDate() As DateTime
            Dim daysPastEffectiveDateDays As Integer = _FamilyNOARepository.GetDaysPastNOAEffectiveDateDays

            Return DateAdd(DateInterval.Day, daysPastEffectiveDateDays, Date.Today)
        End Function

        ''' <summary>
        ''' Returns the appeal date for a typed NOA date as JSON. For example, an NOA date on day 5
        ''' with 14 configured days gives day 19, written by CStr in the server's culture format.
        ''' </summary>
        <HttpGet()>
        Function RecalculateAppealDate(ByVal NOADate As String) As JsonResult
            If IsDate(NOADate) Then
                ' recalculate AppealDate
                Dim daysPastNOAAppealDateDays As Integer = _FamilyNOARepository.GetDaysPastNOAAppealDateDays
                Dim appealDate As DateTime = DateAdd(DateInterval.Day, daysPastNOAAppealDateDays, CDate(NOADate))

                Return Json(New With {.newAppealDate = CStr(appealDate)}, JsonRequestBehavior.AllowGet)
            Else
                ' Text that IsDate rejects returns Nothing, which MVC turns into an empty
                ' response.
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Returns the schedule memo text for the hours field as JSON. It is filled only when the
        ''' repository's notice setting is 1; any other setting returns an empty string.
        ''' </summary>
        <HttpGet>
        Function CopyScheduleMemoTextToHoursText(ByVal FamilyID As Integer, ByVal EffectiveDate As Date?) As JsonResult
            Dim NoticeType As Integer
            NoticeType = _FamilyNOARepository.GetCopyScheduleMemoTextToHoursTextNotice
            Dim hoursText As String = ""
            If NoticeType = 1 Then      ' copy the schedule memo text to hours text
                hoursText = _FamilyNOARepository.CopyScheduleMemoTextToHoursText(FamilyID, EffectiveDate)
            End If
            Return Json(New With {.MemoText = hoursText}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Copies the NOA with the given ID through the repository and returns the ID that CopyNOA
        ''' reports, as JSON.
        ''' </summary>
        Function CopyNOA(ByVal ID As Integer) As JsonResult
            Dim FamilyNOAID As Integer

            FamilyNOAID = _FamilyNOARepository.CopyNOA(ID)
            Return Json(New With {.newNOAID = FamilyNOAID}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Generation type 1 creates only the review date, 2 only the general note, and any other
        ''' value does nothing.
        ''' </summary>
        Function GenerateReminder_CaseNotesAtRequestForDoc(ByVal NOAID As Integer, ByVal GenerationTypeID As Integer) As JsonResult

            Select Case GenerationTypeID
                Case 1  ' Review Date only
                    _FamilyNOARepository.FamilyReviewDate_RequestForDocumentation(NOAID)
                Case 2  ' General Note only
                    _FamilyNOARepository.FamilyNotes_RequestForDocumentation(NOAID)
                Case Else
                    ' do nothing
            End Select
            ' The reply is Success in every case, so the caller cannot tell which branch ran.
            Return Json(New With {.result = "Success"}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Builds option elements directly as HTML for a select list. Names are HTML-encoded; for
        ''' example, child 7 named A&amp;B gives &lt;option value="7"&gt;A&amp;amp;B&lt;/option&gt;.
        ''' </summary>
        Function GetActiveChildren(ByVal FamilyID As Integer, ByVal EffectiveDate As Date) As ContentResult
            Dim str As String = ""
            For Each child In _FamilyNOARepository.getActiveChildren(FamilyID, EffectiveDate)
                str = str & "<option value=""" & child.ID.ToString & """>" & HttpUtility.HtmlEncode(child.Name) & "</option>"
            Next
            Return Content(str, "text/html")
        End Function

        ''' <summary>
        ''' Returns the NOA templates matching the type, program, date and action flags as JSON. It
        ''' sends both a display dictionary and the template objects themselves.
        ''' </summary>
        Public Function RequeryNOATemplates(ByVal FamilyID As Integer?, ByVal NOATypeID As Integer, ByVal ProgramID As Integer?, ByVal EffectiveDate As DateTime, ByVal Determination As Boolean, ByVal InitialApproval As Boolean, ByVal Change As Boolean, ByVal Recertification As Boolean, ByVal Denied As Boolean, ByVal Terminated As Boolean, ByVal PaymentChange As Boolean, ByVal DelinquentFee As Boolean, ByVal Referral As Boolean, ByVal Ineligibility As Boolean, ByVal ReqRcpt As Boolean, ByVal ReqChange As Boolean, ByVal Checklist As Boolean, ByVal Spanish As Boolean, Optional ByVal Language As Integer = 0) As JsonResult
            Dim item As CopyNOATemplateItem
            Dim NOATemplates As Generic.List(Of CAREData.CopyNOATemplateItem)
            Dim incomecodeRepo As FamilyIncomeFeeHistoryRepository
            ' A missing FamilyID becomes 0 for the template query. The income-code repository
            ' below is built for the same family through GetValueOrDefault.
            NOATemplates = _FamilyNOARepository.NOATemplates(DefaultIfEmpty(FamilyID, 0), NOATypeID, ProgramID, EffectiveDate, Determination, InitialApproval, Change, Recertification, Denied, Terminated, PaymentChange, DelinquentFee, Referral, Ineligibility, ReqRcpt, ReqChange, Checklist, Spanish, Language)
            incomecodeRepo = _CAREDataRepository.FamilyIncomeFeeHistoryRepository(FamilyID.GetValueOrDefault())
            Dim dict As New Dictionary(Of String, String)
            For Each item In NOATemplates
                ' Each template's text has its income codes replaced for this family and effective
                ' date before it is listed.
                item.NOAText = incomecodeRepo.ReplaceIncomeCodes(FamilyID.GetValueOrDefault(), EffectiveDate, item.NOAText, False)
                ' Keyed by template ID, so Dictionary.Add throws if two templates share an ID.
                ' Each value joins category, type, text and justification with " | ".
                dict.Add(item.NOATemplateID.ToString, item.NOACategory + " | " + item.TemplateType + " | " + item.NOAText + " | " + item.ActionJustificationText)
            Next
            Return Json(New With {.docs = dict, .template = NOATemplates}, JsonRequestBehavior.AllowGet)

        End Function

#Region "NOA List - Required Documents"
        ''' <summary>
        ''' Shows the document picker for one request. The repository's last argument splits the
        ''' documents: True gives those assigned to this request, False the rest.
        ''' </summary>
        <HttpGet>
        Function RequiredDocumentSelector(ByVal parentID As Integer?, ByVal id As Integer?, ByVal languageID As Integer) As ActionResult
            ViewData("FamilyID") = parentID
            ViewData("LanguageID") = languageID
            ViewData("FamilyRequestForDocumentationID") = id
            ViewData("AssignedDocuments") = _FamilyNOARepository.RequiredDocuments(id, languageID, True)
            ViewData("UnassignedDocuments") = _FamilyNOARepository.RequiredDocuments(id, languageID, False)

            Return View()
        End Function

        ''' <summary>
        ''' Shows the child picker for an NOA. The first time it opens for that NOA, it seeds one
        ''' temporary row for each child in the family.
        ''' </summary>
        <HttpGet>
        Function ChildrenSelector(ByVal parentID As Integer, ByVal id As Integer?) As ActionResult

            ViewData("FamilyID") = parentID
            ViewData("FamilyNOAID") = id
            If FamilyNOAChildProviderTmpRepository Is Nothing Then
                FamilyNOAChildProviderTmpRepository = _CAREDataRepository.FamilyNOAChildProviderTmpRepository
            End If

            Dim children As List(Of Child) = _FamilyNOARepository.getFamilyChildren(parentID)

            ' Rows are seeded only when none exist yet for this NOA, so reopening the picker keeps
            ' earlier choices.
            If FamilyNOAChildProviderTmpRepository.FindByNOAID(id) Is Nothing Then
                ' New rows start excluded from the NOA and are stamped with the repository's user
                ' ID.
                For Each child In children
                    FamilyNOAChildProviderTmpRepository.Create(New tmpFamilyNOAChildProvider() With {.FamilyNOAID = id, .ChildID = child.ID, .UserID = _FamilyNOARepository.UserID, .IncludeOnNOA = False})
                Next
                ' get the lookup table for cmp

                ViewData("ChildrenList") = FamilyNOAChildProviderTmpRepository.ChildrenSelectionList(id)
            Else
                ' get the lookup table for cmp
                ViewData("ChildrenList") = FamilyNOAChildProviderTmpRepository.ChildrenSelectionList(id)
            End If

            ' Both branches leave the same selection list in ViewData. They differ only in whether
            ' rows were seeded first.
            Return View()
        End Function

        ''' <summary>
        ''' Fills in a provider for a child as JSON, only when the child has exactly one provider.
        ''' </summary>
        <HttpGet()>
        Public Function ChildProviders(ByVal childID As Integer) As JsonResult
            Dim providers As List(Of Schedule)
            Dim providerName As String
            Dim providerID As Integer
            providers = _CAREDataRepository.Providers(childID)
            ' With no providers or several, the name is empty and providerID stays 0. For example,
            ' two providers give "" and 0.
            If providers.Count = 1 Then
                providerName = providers(0).ProviderName
                providerID = providers(0).ProviderID
            Else
                providerName = ""
            End If
            Return Json(New With {.providerName = providerName, .providerID = providerID}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Shows the schedule picker for an NOA. Whether schedules that are not active on the
        ''' effective date are offered depends on the format and the NOA type.
        ''' </summary>
        <HttpGet>
        Function ScheduleSelector(ByVal parentID As Integer, ByVal id As Integer?, ByVal effectiveDate As Date, ByVal NOATypeID As Integer?) As ActionResult

            ViewData("FamilyID") = parentID
            ViewData("FamilyNOAID") = id
            Dim closedSchedules As List(Of Schedule)
            Dim closedScheduleIDs As IEnumerable(Of Schedule)

            If ScheduleRepository Is Nothing Then
                ScheduleRepository = _CAREDataRepository.ScheduleRepository
            End If
            If FamilyNOAChildScheduleTmpRepository Is Nothing Then
                FamilyNOAChildScheduleTmpRepository = _CAREDataRepository.FamilyNOAChildScheduleTmpRepository()
            End If
            ' The DALLAFEN format decides below whether inactive schedules are always offered.
            Dim NOAFormat = _FamilyNOARepository.GetDPSSNOAFormat

            Dim IncludeClosed As Boolean?

            ' These are nullable comparisons. Format 8 with type 2 gives True, and type 4 gives
            ' True for any format; format 5 with type 2 gives False.
            Dim AlwaysIncludeClosedSchedOnNOAFormat As Boolean? = If(NOAFormat = 8, NOATypeID = 2, False)
            Dim IncludeOnlyActiveSchedOnNOAFormat As Boolean? = NOATypeID = 4

            ' With NOATypeID missing, both parts are Nothing. The result is then Nothing, which
            ' the If below treats as False.
            IncludeClosed = AlwaysIncludeClosedSchedOnNOAFormat OrElse IncludeOnlyActiveSchedOnNOAFormat

            ' list active schedule effective on the EffectiveDate 
            closedSchedules = ScheduleRepository.ChildrenSchedule(parentID, New Nullable(Of DateTime)(effectiveDate))
            ' list all active schedule and get schedule with active schedule on the EffectiveDate that are closed 
            closedScheduleIDs = ScheduleRepository.ChildrenSchedule(parentID, Nothing).Except(closedSchedules)

            ' Rows are seeded once per NOA. Schedules active on the date are always added; the
            ' others are added only when IncludeClosed is True, and every row starts excluded.
            If FamilyNOAChildScheduleTmpRepository.FindByNOAID(id) Is Nothing Then
                ' The first list holds the schedules active on the effective date. The second is
                ' every schedule minus those, found with Except under Schedule's default equality.
                For Each schedule In closedSchedules
                    FamilyNOAChildScheduleTmpRepository.Create(New tmpFamilyNOAChildSchedule() With {.FamilyNOAID = id, .ScheduleID = schedule.ID, .UserID = _FamilyNOARepository.UserID, .IncludeOnNOA = False, .ActiveSchedule = True})

                Next
                If IncludeClosed Then
                    For Each schedule In closedScheduleIDs
                        FamilyNOAChildScheduleTmpRepository.Create(New tmpFamilyNOAChildSchedule() With {.FamilyNOAID = id, .ScheduleID = schedule.ID, .UserID = _FamilyNOARepository.UserID, .IncludeOnNOA = False, .ActiveSchedule = False})
                    Next
                End If

                ' Later visits reuse the stored rows even if the effective date has changed.
                ' ViewData keys are case-insensitive, so ScheduleList and scheduleList fill the
                ' same entry.
                ViewData("ScheduleList") = FamilyNOAChildScheduleTmpRepository.ScheduleSelectionList(id, IncludeClosed)
            Else
                ' get the lookup table for cmp
                ViewData("scheduleList") = FamilyNOAChildScheduleTmpRepository.ScheduleSelectionList(id, IncludeClosed)
            End If
            ' Sent to the view, so UpdateScheduleListing can rebuild the list with the same
            ' setting from the posted IncludeClosedSched value.
            ViewData("IncludeClosedSched") = IncludeClosed
            Return View()
        End Function

        ''' <summary>
        ''' Saves the include flags ticked in the schedule picker. It then has the repository copy
        ''' them onto the NOA and redraws the picker.
        ''' </summary>
        <HttpPost()>
        Function UpdateScheduleListing(ByVal form As FormCollection) As ActionResult
            If FamilyNOAChildScheduleTmpRepository Is Nothing Then
                FamilyNOAChildScheduleTmpRepository = _CAREDataRepository.FamilyNOAChildScheduleTmpRepository
            End If
            Dim familyNOAID As String = form("FamilyNOAID")
            ' The ID and flag lists are parallel: entry i of includeOnNOA belongs to row i. Both
            ' must be posted in the same order, and the flag list must be at least as long.
            Dim id As String() = Split(form("FamilyNOAChildScheduleid"), ",")
            Dim includeOnNoa As String() = Split(form("includeOnNOA"), ",")
            Dim tmpFamilyNOAChildSchedule As tmpFamilyNOAChildSchedule
            For indx As Int32 = 0 To id.Length - 1
                tmpFamilyNOAChildSchedule = FamilyNOAChildScheduleTmpRepository.Find(id(indx))
                ' CBool accepts "True" or "False" text, so each posted flag must be one of those.
                tmpFamilyNOAChildSchedule.IncludeOnNOA = CBool(includeOnNoa(indx))
                FamilyNOAChildScheduleTmpRepository.Update(tmpFamilyNOAChildSchedule)
            Next
            ' copy the includeonNOA flag from the TmpFamilyNOAChildschedule to FamilyNOASchedule
            _FamilyNOARepository.UpdateChildScheduleSelectionList(form("FamilyNOAID"))

            ' The NOA ID is kept as the posted string and passed on in that form.
            ViewData("FamilyNOAID") = familyNOAID
            ' The list is rebuilt from the saved rows with the IncludeClosedSched value the picker
            ' posted back, and the picker view is rendered again.
            ViewData("scheduleList") = FamilyNOAChildScheduleTmpRepository.ScheduleSelectionList(familyNOAID, CBool(form("IncludeClosedSched")))

            Return View("ScheduleSelector")

        End Function

        ''' <summary>
        ''' Saves the include flags and provider choices from the children picker. It has the
        ''' repository apply them to the NOA and redraws the picker.
        ''' </summary>
        <HttpPost()>
        Function UpdateChildrenListing(ByVal form As FormCollection) As ActionResult
            If FamilyNOAChildProviderTmpRepository Is Nothing Then
                FamilyNOAChildProviderTmpRepository = _CAREDataRepository.FamilyNOAChildProviderTmpRepository()
            End If
            Dim familyNOAID As String = form("FamilyNOAID")
            ' The three posted lists are parallel by position, as in UpdateScheduleListing, so
            ' each must have an entry for every row ID.
            Dim id As String() = Split(form("FamilyNOAChildproviderid"), ",")
            Dim providerIDs As String() = Split(form("providerID"), ",")
            Dim includeOnNoa As String() = Split(form("includeOnNOA"), ",")
            Dim tmpFamilyNOAChildProvider As tmpFamilyNOAChildProvider
            For indx As Int32 = 0 To id.Length - 1
                tmpFamilyNOAChildProvider = FamilyNOAChildProviderTmpRepository.Find(id(indx))
                tmpFamilyNOAChildProvider.IncludeOnNOA = CBool(includeOnNoa(indx))
                ' An empty provider ID clears the provider. Any other text is converted when it is
                ' assigned.
                tmpFamilyNOAChildProvider.ProviderID = If(providerIDs(indx) = "", Nothing, providerIDs(indx))
                FamilyNOAChildProviderTmpRepository.Update(tmpFamilyNOAChildProvider)

            Next

            ' Runs once, after every temporary row is saved, so it sees the full set of choices.
            _FamilyNOARepository.UpdateChildProviderSelectionList(form("FamilyNOAID"))

            ViewData("FamilyNOAID") = familyNOAID
            ViewData("ChildrenList") = FamilyNOAChildProviderTmpRepository.ChildrenSelectionList(familyNOAID)

            Return View("ChildrenSelector")
        End Function


        ''' <summary>
        ''' Saves which documents are assigned to a request, then redraws the document picker.
        ''' </summary>
        <HttpPost()>
        Function UpdateDocuments(ByVal parentID As Integer?, ByVal id As Integer?, ByVal form As FormCollection) As ActionResult
            ViewData("FamilyID") = parentID
            ViewData("FamilyRequestForDocumentationID") = id
            ' The lists are loaded before the update so the error branch still has something to
            ' show. After a successful update they are reloaded to reflect the change.
            ViewData("AssignedDocuments") = _FamilyNOARepository.RequiredDocuments(id, DefaultIfEmpty(CInt(form("LanguageID")), 2), True)
            ViewData("UnassignedDocuments") = _FamilyNOARepository.RequiredDocuments(id, DefaultIfEmpty(CInt(form("LanguageID")), 2), False)

            ' With no assigned_documents field at all, the update receives an empty array.
            Dim assignedDocuments As String() = New String() {}

            If form("assigned_documents") IsNot Nothing Then
                assignedDocuments = form("assigned_documents").Split(",")
            End If

            Try
                ' The parent ID goes along with the request ID and the chosen document IDs.
                _FamilyNOARepository.UpdateDocuments(id, assignedDocuments, parentID)
                ViewData("AssignedDocuments") = _FamilyNOARepository.RequiredDocuments(id, DefaultIfEmpty(CInt(form("LanguageID")), 2), True)
                ViewData("UnassignedDocuments") = _FamilyNOARepository.RequiredDocuments(id, DefaultIfEmpty(CInt(form("LanguageID")), 2), False)
                Return View("RequiredDocumentSelector")
            Catch ex As Exception
                ' On failure the picker is redrawn with the lists as they stood before the update
                ' and the exception text.
                ViewData("ErrorSummary") = ex.Message
                Return View("RequiredDocumentSelector")
            End Try
        End Function

        ''' <summary>
        ''' Returns the assigned documents for a request as JSON, as an ID-to-name dictionary.
        ''' Dictionary.Add throws if two documents share an ID.
        ''' </summary>
        Function RequiredDocuments(ByVal parentID As Integer, ByVal id As Integer, ByVal languageID As Integer) As JsonResult
            Dim FamilyRequiredDocumentsss As List(Of FamilyRequiredDocument) = _FamilyNOARepository.RequiredDocuments(id, DefaultIfEmpty(languageID, 2), True)
            Dim dict As New Dictionary(Of String, String)

            For Each item As FamilyRequiredDocument In FamilyRequiredDocumentsss
                dict.Add(item.ID.ToString, item.Name)
            Next

            Return Json(New With {.docs = dict}, JsonRequestBehavior.AllowGet)

        End Function

#End Region

        ''' <summary>
        ''' Returns the repository's DALLAFEN format ID as JSON under NOAFormatID.
        ''' </summary>
        Public Function GetDPSSNOAFormat() As JsonResult
            Dim DALLAFENFormatID As Integer = _FamilyNOARepository.GetDPSSNOAFormat
            Return Json(New With {.NOAFormatID = DALLAFENFormatID}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Returns the repository's ZENROVEX format ID as JSON under NOAFormatID.
        ''' </summary>
        Public Function GetCDENOAFormat() As JsonResult
            Dim ZENROVEXFormatID As Integer = _FamilyNOARepository.GetCDENOAFormat
            Return Json(New With {.NOAFormatID = ZENROVEXFormatID}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Chooses and renders the sub-form for one NOA action. Type 0 routes on the ZENROVEX
        ''' format, and types 2 and 4 route on the DALLAFEN format. In each branch, the format's
        ''' field checks are added first. The action's sub-record is then loaded, or created empty
        ''' and linked to the NOA if it does not exist yet. Extra lists the form needs go into
        ''' ViewData, and the form is rendered with the record. The chosen path is also stored as
        ''' ViewURL, which UpdateAction later receives back.
        ''' </summary>
        Public Function DisplayActionForm(ByVal selectedNOATypeID As Integer, ByVal selectedAction As String, ByVal DALLAFENFormatID As Integer, ByVal ZENROVEXFormatID As Integer, ByVal parentID As Integer, ByVal familyNOAID As Integer, ByVal EffectiveDate As String) As ActionResult
            Dim ViewURL As String = ""
            Dim viewControlURL As String = "~/Areas/CaseManagement/Views/FamilyNOA"
            ' The NOA is loaded for its effective date and, in the Checklist forms, for its
            ' specialist's agency.
            Dim FamilyNOA As FamilyNOA = _FamilyNOARepository.Find(familyNOAID)
            ViewData("FamilyID") = parentID
            ViewData("FamilyNOAID") = familyNOAID
            ViewData("selectedAction") = selectedAction
            ViewData("DALLAFENFormatID") = DALLAFENFormatID
            ViewData("NOATypeID") = selectedNOATypeID
            ' Defaults to the NOA's own effective date. The Determination branches replace it with
            ' the parameter.
            ViewData("EffectiveDate") = FamilyNOA.EffectiveDate.ToShortDateString

            If FamilyNOA_DALLAFEN_TALREVAN_ST109Repository Is Nothing Then
                ' Needed by the Referral branches, which read the due date from it.
                FamilyNOA_DALLAFEN_TALREVAN_ST109Repository = _CAREDataRepository.FamilyNOA_DALLAFEN_TALREVAN_ST109Repository
            End If

            ' Type 0 routes on the ZENROVEX format, and only format 10 has forms. Every path in
            ' this block returns.
            If selectedNOATypeID = 0 Then
                Select Case ZENROVEXFormatID
                    Case 10
                        ' The action's field checks are added before the form is chosen, so the
                        ' client rules are in ViewData for whichever view renders.
                        setValidationsForActionForms_FormatZENROVEX(selectedAction)
                        If selectedAction = "InitialApproval" Then
                            Dim fNOA_ZENROVEX_Default_Approval As FamilyNOA_ZENROVEX_Default_Approval
                            fNOA_ZENROVEX_Default_Approval = _FamilyNOARepository.FindZENROVEX_Default_Approval(familyNOAID)
                            ' On first display an empty sub-record linked to the NOA is created.
                            ' The form therefore always binds to a stored row, and UpdateAction
                            ' can find it later by the same NOA ID.
                            If fNOA_ZENROVEX_Default_Approval Is Nothing Then
                                fNOA_ZENROVEX_Default_Approval = _FamilyNOARepository.CreateZENROVEX_Default_Approval(New FamilyNOA_ZENROVEX_Default_Approval With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/ZENROVEX/Default/Approval.ascx"
                            ViewData("ViewURL") = viewControlURL & ViewURL
                            Return View(viewControlURL & ViewURL, fNOA_ZENROVEX_Default_Approval)
                        ElseIf selectedAction = "Change" Then
                            Dim fNOA_ZENROVEX_Default_Change As FamilyNOA_ZENROVEX_Default_Change
                            fNOA_ZENROVEX_Default_Change = _FamilyNOARepository.FindZENROVEX_Default_Change(familyNOAID)
                            If fNOA_ZENROVEX_Default_Change Is Nothing Then
                                fNOA_ZENROVEX_Default_Change = _FamilyNOARepository.CreateZENROVEX_Default_Change(New FamilyNOA_ZENROVEX_Default_Change With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/ZENROVEX/Default/Change.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_ZENROVEX_Default_Change)
                        ElseIf selectedAction = "Denied" Then
                            Dim fNOA_ZENROVEX_Default_Denial As FamilyNOA_ZENROVEX_Default_Denial
                            fNOA_ZENROVEX_Default_Denial = _FamilyNOARepository.FindZENROVEX_Default_Denial(familyNOAID)
                            If fNOA_ZENROVEX_Default_Denial Is Nothing Then
                                fNOA_ZENROVEX_Default_Denial = _FamilyNOARepository.CreateZENROVEX_Default_Denial(New FamilyNOA_ZENROVEX_Default_Denial With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/ZENROVEX/Default/Denial.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            ' The Denial form also lists every child in the family.
                            ViewData("ChildrenList") = _FamilyNOARepository.getFamilyChildren(parentID)
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_ZENROVEX_Default_Denial)
                        ElseIf selectedAction = "Terminated" Then
                            Dim fNOA_ZENROVEX_Default_Termination As FamilyNOA_ZENROVEX_Default_Termination
                            fNOA_ZENROVEX_Default_Termination = _FamilyNOARepository.FindZENROVEX_Default_Termination(familyNOAID)
                            If fNOA_ZENROVEX_Default_Termination Is Nothing Then
                                fNOA_ZENROVEX_Default_Termination = _FamilyNOARepository.CreateZENROVEX_Default_Termination(New FamilyNOA_ZENROVEX_Default_Termination With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/ZENROVEX/Default/Termination.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_ZENROVEX_Default_Termination)
                        ElseIf selectedAction = "Recertification" Then
                            Dim fNOA_ZENROVEX_Default_Recertification As FamilyNOA_ZENROVEX_Default_Recertification
                            fNOA_ZENROVEX_Default_Recertification = _FamilyNOARepository.FindZENROVEX_Default_Recertification(familyNOAID)
                            If fNOA_ZENROVEX_Default_Recertification Is Nothing Then
                                fNOA_ZENROVEX_Default_Recertification = _FamilyNOARepository.CreateZENROVEX_Default_Recertification(New FamilyNOA_ZENROVEX_Default_Recertification With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/ZENROVEX/Default/Recertification.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            ' The Recertification form also lists every child in the family.
                            ViewData("ChildrenList") = _FamilyNOARepository.getFamilyChildren(parentID)
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_ZENROVEX_Default_Recertification)
                        ElseIf selectedAction = "DelinquentFee" Then
                            Dim fNOA_ZENROVEX_Default_DelinquentFee As FamilyNOA_ZENROVEX_Default_DelinquentFee
                            fNOA_ZENROVEX_Default_DelinquentFee = _FamilyNOARepository.FindZENROVEX_Default_DelinquentFee(familyNOAID)
                            If fNOA_ZENROVEX_Default_DelinquentFee Is Nothing Then
                                fNOA_ZENROVEX_Default_DelinquentFee = _FamilyNOARepository.CreateZENROVEX_Default_DelinquentFee(New FamilyNOA_ZENROVEX_Default_DelinquentFee With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/ZENROVEX/Default/DelinquentFee.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_ZENROVEX_Default_DelinquentFee)
                        Else
                            ' An action with no form of its own renders viewControlURL with an
                            ' empty ViewURL, which is the FamilyNOA folder path itself.
                            ViewData("ViewURL") = viewControlURL & ViewURL
                            Return View(viewControlURL & ViewURL)
                        End If
                    Case Else
                        ViewData("ViewURL") = viewControlURL & ViewURL
                        Return View(viewControlURL & ViewURL)

                End Select
            End If

            ' Type 2 routes on the DALLAFEN format. Formats 8 and 11 use the TALREVAN checks, 9
            ' the ELRATIA checks and 5 the default checks; any other format falls back to the
            ' folder path.
            If selectedNOATypeID = 2 Then
                Select Case DALLAFENFormatID
                    Case 8
                        setValidationsForActionForms_FormatTALREVAN(selectedAction)
                        If selectedAction = "InitialApproval" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST112 As FamilyNOA_DALLAFEN_TALREVAN_ST112
                            fNOA_DALLAFEN_TALREVAN_ST112 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST112(familyNOAID)
                            If fNOA_DALLAFEN_TALREVAN_ST112 Is Nothing Then
                                fNOA_DALLAFEN_TALREVAN_ST112 = _FamilyNOARepository.CreateDALLAFEN_TALREVAN_ST112(New FamilyNOA_DALLAFEN_TALREVAN_ST112 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/TALREVAN/ST1-12.ascx"
                            ViewData("ViewURL") = viewControlURL & ViewURL
                            Return View(viewControlURL & ViewURL, fNOA_DALLAFEN_TALREVAN_ST112)
                        ElseIf selectedAction = "PaymentChange" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST115 As FamilyNOA_DALLAFEN_TALREVAN_ST115
                            fNOA_DALLAFEN_TALREVAN_ST115 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST115(familyNOAID)
                            If fNOA_DALLAFEN_TALREVAN_ST115 Is Nothing Then
                                fNOA_DALLAFEN_TALREVAN_ST115 = _FamilyNOARepository.CreateDALLAFEN_TALREVAN_ST115(New FamilyNOA_DALLAFEN_TALREVAN_ST115 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/TALREVAN/ST1-15.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_TALREVAN_ST115)
                        ElseIf selectedAction = "Referral" Then
                            ' Referral creates no sub-record here. The due date comes from the
                            ' ST109 repository, and a DueDate equal to Nothing (DateTime.MinValue)
                            ' is stored as Nothing, so the view gets no date.
                            Dim DueDate As DateTime = FamilyNOA_DALLAFEN_TALREVAN_ST109Repository.getDALLAFEN_TALREVAN_ST109DueDate(familyNOAID)
                            ViewData("DueDate") = IIf(DueDate = Nothing, Nothing, DueDate)
                            ViewURL = "/DALLAFEN/TALREVAN/ST1-09.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL)
                        ElseIf selectedAction = "Denied" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST111 As FamilyNOA_DALLAFEN_TALREVAN_ST111
                            fNOA_DALLAFEN_TALREVAN_ST111 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST111(familyNOAID)
                            If fNOA_DALLAFEN_TALREVAN_ST111 Is Nothing Then
                                fNOA_DALLAFEN_TALREVAN_ST111 = _FamilyNOARepository.CreateDALLAFEN_TALREVAN_ST111(New FamilyNOA_DALLAFEN_TALREVAN_ST111 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/TALREVAN/ST1-11.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            ' The Denied form lists the family's children through the
                            ' DALLAFEN-specific query, which also takes the NOA ID.
                            ViewData("ChildrenList") = _FamilyNOARepository.getFamilyActiveChildren_DALLAFEN(parentID, familyNOAID)
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_TALREVAN_ST111)
                        ElseIf selectedAction = "Change" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST114 As FamilyNOA_DALLAFEN_TALREVAN_ST114
                            fNOA_DALLAFEN_TALREVAN_ST114 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST114(familyNOAID)
                            If fNOA_DALLAFEN_TALREVAN_ST114 Is Nothing Then
                                fNOA_DALLAFEN_TALREVAN_ST114 = _FamilyNOARepository.CreateDALLAFEN_TALREVAN_ST114(New FamilyNOA_DALLAFEN_TALREVAN_ST114 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/TALREVAN/ST1-14.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_TALREVAN_ST114)
                        ElseIf selectedAction = "Terminated" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST113 As FamilyNOA_DALLAFEN_TALREVAN_ST113
                            fNOA_DALLAFEN_TALREVAN_ST113 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST113(familyNOAID)
                            If fNOA_DALLAFEN_TALREVAN_ST113 Is Nothing Then
                                fNOA_DALLAFEN_TALREVAN_ST113 = _FamilyNOARepository.CreateDALLAFEN_TALREVAN_ST113(New FamilyNOA_DALLAFEN_TALREVAN_ST113 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/TALREVAN/ST1-13.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_TALREVAN_ST113)
                        ElseIf selectedAction = "ReqRcpt" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST110 As FamilyNOA_DALLAFEN_TALREVAN_ST110
                            fNOA_DALLAFEN_TALREVAN_ST110 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST110(familyNOAID)
                            If fNOA_DALLAFEN_TALREVAN_ST110 Is Nothing Then
                                fNOA_DALLAFEN_TALREVAN_ST110 = _FamilyNOARepository.CreateDALLAFEN_TALREVAN_ST110(New FamilyNOA_DALLAFEN_TALREVAN_ST110 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/TALREVAN/ST1-10.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_TALREVAN_ST110)
                        ElseIf selectedAction = "ReqChange" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST110B As FamilyNOA_DALLAFEN_TALREVAN_ST110B
                            fNOA_DALLAFEN_TALREVAN_ST110B = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST110B(familyNOAID)
                            If fNOA_DALLAFEN_TALREVAN_ST110B Is Nothing Then
                                fNOA_DALLAFEN_TALREVAN_ST110B = _FamilyNOARepository.CreateDALLAFEN_TALREVAN_ST110B(New FamilyNOA_DALLAFEN_TALREVAN_ST110B With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/TALREVAN/ST1-10B.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_TALREVAN_ST110B)
                        ElseIf selectedAction = "Checklist" Then

                            Dim GAINCoord As String
                            Dim GAINPhone As String
                            ' The agency comes from the NOA's specialist, so this branch needs a
                            ' specialist with an agency to load.
                            Dim agency As Agency = _CAREDataRepository.AgencyRepository.Find(FamilyNOA.Specialist.AgencyID)

                            Dim fNOA_DALLAFEN_TALREVAN_ST110A As FamilyNOA_DALLAFEN_TALREVAN_ST110A
                            fNOA_DALLAFEN_TALREVAN_ST110A = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST110A(familyNOAID)
                            If fNOA_DALLAFEN_TALREVAN_ST110A Is Nothing Then
                                fNOA_DALLAFEN_TALREVAN_ST110A = _FamilyNOARepository.CreateDALLAFEN_TALREVAN_ST110A(New FamilyNOA_DALLAFEN_TALREVAN_ST110A With {.FamilyNOAID = familyNOAID})
                            End If

                            ' The Checklist form shows both the provider and the participant
                            ' documents already assigned to this NOA.
                            ViewData("DALLAFEN_CCRS_provider_AssignedDocuments") = _FamilyNOARepository.ProviderOtherDocuments(familyNOAID, True)
                            ViewData("DALLAFEN_CCRS_participant_AssignedDocuments") = _FamilyNOARepository.participantOtherDocuments(familyNOAID, True)
                            GAINCoord = agency.GAINCoordinator
                            ViewData("DefaultGAINCoord") = GAINCoord
                            GAINPhone = agency.GAINCoordinatorPhone
                            ' The stored phone must be all digits: for example, 1234567890 shows
                            ' as (123) 456-7890. An empty or Nothing phone gives Nothing, and text
                            ' with any other characters makes Long.Parse throw.
                            ViewData("DefaultGAINPhone") = If(GAINPhone <> Nothing, String.Format("{0:(###) ###-####}", Long.Parse(GAINPhone)), Nothing)
                            ViewURL = "/DALLAFEN/TALREVAN/ST1-10A.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_TALREVAN_ST110A)
                        Else
                            ViewData("ViewURL") = viewControlURL & ViewURL
                            Return View(viewControlURL & ViewURL)
                        End If
                    Case 9
                        ' ELRATIA adds checks only for InitialApproval, PaymentChange and
                        ' Terminated. The other actions get none here.
                        setValidationsForActionForms_FormatELRATIA(selectedAction)
                        If selectedAction = "InitialApproval" Then
                            Dim fNOA_DALLAFEN_ELRATIA_ST112 As FamilyNOA_DALLAFEN_ELRATIA_ST112
                            fNOA_DALLAFEN_ELRATIA_ST112 = _FamilyNOARepository.FindDALLAFEN_ELRATIA_ST112(familyNOAID)
                            If fNOA_DALLAFEN_ELRATIA_ST112 Is Nothing Then
                                fNOA_DALLAFEN_ELRATIA_ST112 = _FamilyNOARepository.CreateDALLAFEN_ELRATIA_ST112(New FamilyNOA_DALLAFEN_ELRATIA_ST112 With {.FamilyNOAID = familyNOAID})
                            End If
                            ' The ELRATIA InitialApproval form lists every child in the family,
                            ' not only the active ones.
                            ViewData("ChildrenList") = _FamilyNOARepository.getFamilyChildren(parentID)
                            ViewURL = "/DALLAFEN/ELRATIA/ST1-12.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_ELRATIA_ST112)
                        ElseIf selectedAction = "PaymentChange" Then
                            Dim fNOA_DALLAFEN_ELRATIA_ST115 As FamilyNOA_DALLAFEN_ELRATIA_ST115
                            fNOA_DALLAFEN_ELRATIA_ST115 = _FamilyNOARepository.FindDALLAFEN_ELRATIA_ST115(familyNOAID)
                            If fNOA_DALLAFEN_ELRATIA_ST115 Is Nothing Then
                                fNOA_DALLAFEN_ELRATIA_ST115 = _FamilyNOARepository.CreateDALLAFEN_ELRATIA_ST115(New FamilyNOA_DALLAFEN_ELRATIA_ST115 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/ELRATIA/ST1-15.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_ELRATIA_ST115)
                        ElseIf selectedAction = "Change" Then
                            Dim fNOA_DALLAFEN_ELRATIA_ST114 As FamilyNOA_DALLAFEN_ELRATIA_ST114
                            fNOA_DALLAFEN_ELRATIA_ST114 = _FamilyNOARepository.FindDALLAFEN_ELRATIA_ST114(familyNOAID)
                            If fNOA_DALLAFEN_ELRATIA_ST114 Is Nothing Then
                                fNOA_DALLAFEN_ELRATIA_ST114 = _FamilyNOARepository.CreateDALLAFEN_ELRATIA_ST114(New FamilyNOA_DALLAFEN_ELRATIA_ST114 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/ELRATIA/ST1-14.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            ViewData("ChildrenList") = _FamilyNOARepository.getFamilyChildren(parentID)

                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_ELRATIA_ST114)
                        ElseIf selectedAction = "Denied" Then
                            Dim fNOA_DALLAFEN_ELRATIA_ST111 As FamilyNOA_DALLAFEN_ELRATIA_ST111
                            fNOA_DALLAFEN_ELRATIA_ST111 = _FamilyNOARepository.FindDALLAFEN_ELRATIA_ST111(familyNOAID)
                            If fNOA_DALLAFEN_ELRATIA_ST111 Is Nothing Then
                                fNOA_DALLAFEN_ELRATIA_ST111 = _FamilyNOARepository.CreateDALLAFEN_ELRATIA_ST111(New FamilyNOA_DALLAFEN_ELRATIA_ST111 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/ELRATIA/ST1-11.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            ViewData("ChildrenList") = _FamilyNOARepository.getFamilyChildren(parentID)
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_ELRATIA_ST111)
                        ElseIf selectedAction = "Terminated" Then
                            Dim fNOA_DALLAFEN_ELRATIA_ST113 As FamilyNOA_DALLAFEN_ELRATIA_ST113
                            fNOA_DALLAFEN_ELRATIA_ST113 = _FamilyNOARepository.FindDALLAFEN_ELRATIA_ST113(familyNOAID)
                            If fNOA_DALLAFEN_ELRATIA_ST113 Is Nothing Then
                                fNOA_DALLAFEN_ELRATIA_ST113 = _FamilyNOARepository.CreateDALLAFEN_ELRATIA_ST113(New FamilyNOA_DALLAFEN_ELRATIA_ST113 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/ELRATIA/ST1-13.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_ELRATIA_ST113)
                        ElseIf selectedAction = "Determination" Then
                            Dim fNOA_DALLAFEN_ELRATIA_ST110 As FamilyNOA_DALLAFEN_ELRATIA_ST110
                            fNOA_DALLAFEN_ELRATIA_ST110 = _FamilyNOARepository.FindDALLAFEN_ELRATIA_ST110(familyNOAID)
                            If fNOA_DALLAFEN_ELRATIA_ST110 Is Nothing Then
                                fNOA_DALLAFEN_ELRATIA_ST110 = _FamilyNOARepository.CreateDALLAFEN_ELRATIA_ST110(New FamilyNOA_DALLAFEN_ELRATIA_ST110 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/ELRATIA/ST1-10.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            ViewData("ChildrenList") = _FamilyNOARepository.getFamilyChildren(parentID)
                            ' Determination forms get the EffectiveDate parameter exactly as sent,
                            ' replacing the NOA's own date set at the top.
                            ViewData("EffectiveDate") = EffectiveDate
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_ELRATIA_ST110)
                        Else
                            ViewData("ViewURL") = viewControlURL & ViewURL
                            Return View(viewControlURL & ViewURL)
                        End If
                    ' Format 5 uses the default checks and forms.
                    Case 5
                        setValidationsForActionForm_FormatDefault(selectedAction)
                        If selectedAction = "InitialApproval" Then
                            Dim fNOA_DALLAFEN_Defualt_ST112 As FamilyNOA_DALLAFEN_Default_ST112
                            fNOA_DALLAFEN_Defualt_ST112 = _FamilyNOARepository.FindDALLAFEN_Default_ST112(familyNOAID)
                            If fNOA_DALLAFEN_Defualt_ST112 Is Nothing Then
                                fNOA_DALLAFEN_Defualt_ST112 = _FamilyNOARepository.CreateDALLAFEN_Default_ST112(New FamilyNOA_DALLAFEN_Default_ST112 With {.FamilyNOAID = familyNOAID})
                            End If
                            ' Default-format forms list the children active on the passed
                            ' EffectiveDate rather than every child in the family.
                            ViewData("ChildrenList") = _FamilyNOARepository.getActiveChildren(parentID, EffectiveDate)
                            ViewURL = "/DALLAFEN/Default/ST1-12.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_Defualt_ST112)
                        ElseIf selectedAction = "Terminated" Then
                            Dim fNOA_DALLAFEN_Defualt_ST113 As FamilyNOA_DALLAFEN_Default_ST113
                            fNOA_DALLAFEN_Defualt_ST113 = _FamilyNOARepository.FindDALLAFEN_Default_ST113(familyNOAID)
                            If fNOA_DALLAFEN_Defualt_ST113 Is Nothing Then
                                fNOA_DALLAFEN_Defualt_ST113 = _FamilyNOARepository.CreateDALLAFEN_Default_ST113(New FamilyNOA_DALLAFEN_Default_ST113 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/Default/ST1-13.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_Defualt_ST113)
                        ElseIf selectedAction = "Change" Then
                            Dim fNOA_DALLAFEN_Defualt_ST115 As FamilyNOA_DALLAFEN_Default_ST115
                            fNOA_DALLAFEN_Defualt_ST115 = _FamilyNOARepository.FindDALLAFEN_Default_ST115(familyNOAID)
                            If fNOA_DALLAFEN_Defualt_ST115 Is Nothing Then
                                fNOA_DALLAFEN_Defualt_ST115 = _FamilyNOARepository.CreateDALLAFEN_Default_ST115(New FamilyNOA_DALLAFEN_Default_ST115 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/Default/ST1-15.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            ViewData("ChildrenList") = _FamilyNOARepository.getActiveChildren(parentID, EffectiveDate)
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_Defualt_ST115)
                        ElseIf selectedAction = "Denied" Then
                            Dim fNOA_DALLAFEN_Defualt_ST111 As FamilyNOA_DALLAFEN_Default_ST111
                            fNOA_DALLAFEN_Defualt_ST111 = _FamilyNOARepository.FindDALLAFEN_Default_ST111(familyNOAID)
                            If fNOA_DALLAFEN_Defualt_ST111 Is Nothing Then
                                fNOA_DALLAFEN_Defualt_ST111 = _FamilyNOARepository.CreateDALLAFEN_Default_ST111(New FamilyNOA_DALLAFEN_Default_ST111 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/Default/ST1-11.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            ViewData("ChildrenList") = _FamilyNOARepository.getActiveChildren(parentID, EffectiveDate)
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_Defualt_ST111)
                        ElseIf selectedAction = "Determination" Then
                            Dim fNOA_DALLAFEN_Defualt_ST110 As FamilyNOA_DALLAFEN_Default_ST110
                            fNOA_DALLAFEN_Defualt_ST110 = _FamilyNOARepository.FindDALLAFEN_Default_ST110(familyNOAID)
                            If fNOA_DALLAFEN_Defualt_ST110 Is Nothing Then
                                fNOA_DALLAFEN_Defualt_ST110 = _FamilyNOARepository.CreateDALLAFEN_Default_ST110(New FamilyNOA_DALLAFEN_Default_ST110 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/Default/ST1-10.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            ViewData("ChildrenList") = _FamilyNOARepository.getActiveChildren(parentID, EffectiveDate)
                            ViewData("EffectiveDate") = EffectiveDate
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_Defualt_ST110)
                        ElseIf selectedAction = "PaymentChange" Then
                            Dim fNOA_DALLAFEN_Defualt_ST115 As FamilyNOA_DALLAFEN_Default_ST115
                            fNOA_DALLAFEN_Defualt_ST115 = _FamilyNOARepository.FindDALLAFEN_Default_ST115(familyNOAID)
                            If fNOA_DALLAFEN_Defualt_ST115 Is Nothing Then
                                fNOA_DALLAFEN_Defualt_ST115 = _FamilyNOARepository.CreateDALLAFEN_Default_ST115(New FamilyNOA_DALLAFEN_Default_ST115 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/Default/ST1-15.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_Defualt_ST115)
                        Else
                            ViewData("ViewURL") = viewControlURL & ViewURL
                            Return View(viewControlURL & ViewURL)
                        End If
                    ' Format 11 uses the TALREVAN checks and forms, except for InitialApproval,
                    ' which has its own VALSATRO record and child list.
                    Case 11
                        setValidationsForActionForms_FormatTALREVAN(selectedAction)
                        If selectedAction = "InitialApproval" Then
                            Dim fNOA_VALSATRO_ST112 As FamilyNOA_VALSATRO_ST112
                            fNOA_VALSATRO_ST112 = _FamilyNOARepository.FindDALLAFEN_VALSATRO_ST112(familyNOAID)
                            If fNOA_VALSATRO_ST112 Is Nothing Then
                                fNOA_VALSATRO_ST112 = _FamilyNOARepository.CreateDALLAFEN_VALSATRO_ST112(New FamilyNOA_VALSATRO_ST112 With {.FamilyNOAID = familyNOAID})
                            End If
                            ' The VALSATRO child list carries the per-child days and hours that
                            ' UpdateAction later saves through UpdateDALLAFEN_VALSATRO_Child.
                            ViewData("ChildList") = _FamilyNOARepository.GetDALLAFEN_VALSATRO_ST112_ChildList(familyNOAID)
                            ViewURL = "/DALLAFEN/VALSATRO/ST112.ascx"
                            ViewData("ViewURL") = viewControlURL & ViewURL
                            Return View(viewControlURL & ViewURL, fNOA_VALSATRO_ST112)
                        ElseIf selectedAction = "PaymentChange" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST115 As FamilyNOA_DALLAFEN_TALREVAN_ST115
                            fNOA_DALLAFEN_TALREVAN_ST115 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST115(familyNOAID)
                            If fNOA_DALLAFEN_TALREVAN_ST115 Is Nothing Then
                                fNOA_DALLAFEN_TALREVAN_ST115 = _FamilyNOARepository.CreateDALLAFEN_TALREVAN_ST115(New FamilyNOA_DALLAFEN_TALREVAN_ST115 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/TALREVAN/ST1-15.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_TALREVAN_ST115)
                        ElseIf selectedAction = "Referral" Then
                            'ST109 View
                            Dim DueDate As DateTime = FamilyNOA_DALLAFEN_TALREVAN_ST109Repository.getDALLAFEN_TALREVAN_ST109DueDate(familyNOAID)
                            ' Same due-date handling as the format 8 Referral branch.
                            ViewData("DueDate") = IIf(DueDate = Nothing, Nothing, DueDate)
                            ViewURL = "/DALLAFEN/TALREVAN/ST1-09.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL)
                        ElseIf selectedAction = "Denied" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST111 As FamilyNOA_DALLAFEN_TALREVAN_ST111
                            fNOA_DALLAFEN_TALREVAN_ST111 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST111(familyNOAID)
                            If fNOA_DALLAFEN_TALREVAN_ST111 Is Nothing Then
                                fNOA_DALLAFEN_TALREVAN_ST111 = _FamilyNOARepository.CreateDALLAFEN_TALREVAN_ST111(New FamilyNOA_DALLAFEN_TALREVAN_ST111 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/TALREVAN/ST1-11.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            ViewData("ChildrenList") = _FamilyNOARepository.getFamilyActiveChildren_DALLAFEN(parentID, familyNOAID)
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_TALREVAN_ST111)
                        ElseIf selectedAction = "Change" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST114 As FamilyNOA_DALLAFEN_TALREVAN_ST114
                            fNOA_DALLAFEN_TALREVAN_ST114 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST114(familyNOAID)
                            If fNOA_DALLAFEN_TALREVAN_ST114 Is Nothing Then
                                fNOA_DALLAFEN_TALREVAN_ST114 = _FamilyNOARepository.CreateDALLAFEN_TALREVAN_ST114(New FamilyNOA_DALLAFEN_TALREVAN_ST114 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/TALREVAN/ST1-14.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_TALREVAN_ST114)
                        ElseIf selectedAction = "Terminated" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST113 As FamilyNOA_DALLAFEN_TALREVAN_ST113
                            fNOA_DALLAFEN_TALREVAN_ST113 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST113(familyNOAID)
                            If fNOA_DALLAFEN_TALREVAN_ST113 Is Nothing Then
                                fNOA_DALLAFEN_TALREVAN_ST113 = _FamilyNOARepository.CreateDALLAFEN_TALREVAN_ST113(New FamilyNOA_DALLAFEN_TALREVAN_ST113 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/TALREVAN/ST1-13.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_TALREVAN_ST113)
                        ElseIf selectedAction = "ReqRcpt" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST110 As FamilyNOA_DALLAFEN_TALREVAN_ST110
                            fNOA_DALLAFEN_TALREVAN_ST110 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST110(familyNOAID)
                            If fNOA_DALLAFEN_TALREVAN_ST110 Is Nothing Then
                                fNOA_DALLAFEN_TALREVAN_ST110 = _FamilyNOARepository.CreateDALLAFEN_TALREVAN_ST110(New FamilyNOA_DALLAFEN_TALREVAN_ST110 With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/TALREVAN/ST1-10.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_TALREVAN_ST110)
                        ElseIf selectedAction = "ReqChange" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST110B As FamilyNOA_DALLAFEN_TALREVAN_ST110B
                            fNOA_DALLAFEN_TALREVAN_ST110B = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST110B(familyNOAID)
                            If fNOA_DALLAFEN_TALREVAN_ST110B Is Nothing Then
                                fNOA_DALLAFEN_TALREVAN_ST110B = _FamilyNOARepository.CreateDALLAFEN_TALREVAN_ST110B(New FamilyNOA_DALLAFEN_TALREVAN_ST110B With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/TALREVAN/ST1-10B.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_TALREVAN_ST110B)
                        ElseIf selectedAction = "Checklist" Then
                            Dim GAINCoord As String
                            Dim GAINPhone As String
                            ' As in format 8, the agency is taken from the NOA's specialist.
                            Dim agency As Agency = _CAREDataRepository.AgencyRepository.Find(FamilyNOA.Specialist.AgencyID)

                            Dim fNOA_DALLAFEN_TALREVAN_ST110A As FamilyNOA_DALLAFEN_TALREVAN_ST110A
                            fNOA_DALLAFEN_TALREVAN_ST110A = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST110A(familyNOAID)
                            If fNOA_DALLAFEN_TALREVAN_ST110A Is Nothing Then
                                fNOA_DALLAFEN_TALREVAN_ST110A = _FamilyNOARepository.CreateDALLAFEN_TALREVAN_ST110A(New FamilyNOA_DALLAFEN_TALREVAN_ST110A With {.FamilyNOAID = familyNOAID})
                            End If

                            ViewData("DALLAFEN_CCRS_provider_AssignedDocuments") = _FamilyNOARepository.ProviderOtherDocuments(familyNOAID, True)
                            ViewData("DALLAFEN_CCRS_participant_AssignedDocuments") = _FamilyNOARepository.participantOtherDocuments(familyNOAID, True)
                            GAINCoord = agency.GAINCoordinator
                            ViewData("DefaultGAINCoord") = GAINCoord
                            GAINPhone = agency.GAINCoordinatorPhone
                            ' Same all-digits rule as the format 8 Checklist phone.
                            ViewData("DefaultGAINPhone") = If(GAINPhone <> Nothing, String.Format("{0:(###) ###-####}", Long.Parse(GAINPhone)), Nothing)
                            ViewURL = "/DALLAFEN/TALREVAN/ST1-10A.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_DALLAFEN_TALREVAN_ST110A)
                        Else
                            ViewData("ViewURL") = viewControlURL & ViewURL
                            Return View(viewControlURL & ViewURL)
                        End If
                    Case Else
                        ViewData("ViewURL") = viewControlURL & ViewURL
                        Return View(viewControlURL & ViewURL)
                End Select
            End If
            ' Type 4 adds no format-wide checks. Only the Denied and Terminated branches add their
            ' own.
            If selectedNOATypeID = 4 Then
                Select Case DALLAFENFormatID
                    Case 8
                        If selectedAction = "InitialApproval" Then
                            Dim fNOA_TALREVAN_ST106_InitialApproval As FamilyNOA_TALREVAN_ST106_InitialApproval
                            fNOA_TALREVAN_ST106_InitialApproval = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST106_InitialApproval(familyNOAID)
                            If fNOA_TALREVAN_ST106_InitialApproval Is Nothing Then
                                fNOA_TALREVAN_ST106_InitialApproval = _FamilyNOARepository.CreateDALLAFEN_TALREVAN_ST106_InitialApproval(New FamilyNOA_TALREVAN_ST106_InitialApproval With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/TALREVAN/ST106_InitialApproval.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_TALREVAN_ST106_InitialApproval)
                        ElseIf selectedAction = "Denied" Then
                            ' Adds a check that requires a 5- or 9-digit ProviderZipCode.
                            setValidation_TALREVAN_ST106_Denied()
                            Dim fNOA_TALREVAN_ST106_Denied As FamilyNOA_TALREVAN_ST106_Denied
                            fNOA_TALREVAN_ST106_Denied = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST106_Denied(familyNOAID)
                            If fNOA_TALREVAN_ST106_Denied Is Nothing Then
                                fNOA_TALREVAN_ST106_Denied = _FamilyNOARepository.CreateDALLAFEN_TALREVAN_ST106_Denied(New FamilyNOA_TALREVAN_ST106_Denied With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/TALREVAN/ST106_Denied.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_TALREVAN_ST106_Denied)
                        ElseIf selectedAction = "Terminated" Then
                            ' Adds a date check on LastDayOfService.
                            setValidation_TALREVAN_ST106_Termination()
                            Dim fNOA_TALREVAN_ST106_Termination As FamilyNOA_TALREVAN_ST106_Termination
                            fNOA_TALREVAN_ST106_Termination = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST106_Termination(familyNOAID)
                            If fNOA_TALREVAN_ST106_Termination Is Nothing Then
                                ' Termination records are created from the NOA ID alone, while the
                                ' others are passed a new entity.
                                fNOA_TALREVAN_ST106_Termination = _FamilyNOARepository.CreateDALLAFEN_TALREVAN_ST106_Termination(familyNOAID)
                            End If
                            ViewURL = "/DALLAFEN/TALREVAN/ST106_Terminated.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_TALREVAN_ST106_Termination)
                        Else
                            ViewData("ViewURL") = viewControlURL & ViewURL
                            Return View(viewControlURL & ViewURL)
                        End If
                    Case 9
                        If selectedAction = "InitialApproval" Then
                            Dim fNOA_ELRATIA_ST106_InitialApproval As FamilyNOA_ELRATIA_ST106_InitialApproval
                            fNOA_ELRATIA_ST106_InitialApproval = _FamilyNOARepository.FindDALLAFEN_ELRATIA_ST106_InitialApproval(familyNOAID)
                            If fNOA_ELRATIA_ST106_InitialApproval Is Nothing Then
                                fNOA_ELRATIA_ST106_InitialApproval = _FamilyNOARepository.CreateDALLAFEN_ELRATIA_ST106_InitialApproval(New FamilyNOA_ELRATIA_ST106_InitialApproval With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/ELRATIA/ST106_InitialApproval.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_ELRATIA_ST106_InitialApproval)
                        ElseIf selectedAction = "Denied" Then
                            ' The ELRATIA Denied form reuses the TALREVAN ST106 zip-code check.
                            setValidation_TALREVAN_ST106_Denied()
                            Dim fNOA_ELRATIA_ST106_Denied As FamilyNOA_ELRATIA_ST106_Denied
                            fNOA_ELRATIA_ST106_Denied = _FamilyNOARepository.FindDALLAFEN_ELRATIA_ST106_Denied(familyNOAID)
                            If fNOA_ELRATIA_ST106_Denied Is Nothing Then
                                fNOA_ELRATIA_ST106_Denied = _FamilyNOARepository.CreateDALLAFEN_ELRATIA_ST106_Denied(New FamilyNOA_ELRATIA_ST106_Denied With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/ELRATIA/ST106_Denied.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_ELRATIA_ST106_Denied)
                        Else
                            ViewData("ViewURL") = viewControlURL & ViewURL
                            Return View(viewControlURL & ViewURL)
                        End If
                    Case 11
                        If selectedAction = "InitialApproval" Then
                            Dim fNOA_VALSATRO_ST106 As FamilyNOA_VALSATRO_ST106
                            fNOA_VALSATRO_ST106 = _FamilyNOARepository.FindDALLAFEN_VALSATRO_ST106(familyNOAID)
                            If fNOA_VALSATRO_ST106 Is Nothing Then
                                fNOA_VALSATRO_ST106 = _FamilyNOARepository.CreateDALLAFEN_VALSATRO_ST106(New FamilyNOA_VALSATRO_ST106 With {.FamilyNOAID = familyNOAID})
                            End If
                            ' The ST106 child list holds per-child days and hours, saved later
                            ' through UpdateDALLAFEN_VALSATRO_Child.
                            ViewData("ChildList") = _FamilyNOARepository.GetDALLAFEN_VALSATRO_ST106_ChildList(familyNOAID)
                            ViewURL = "/DALLAFEN/VALSATRO/ST106.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_VALSATRO_ST106)
                        ElseIf selectedAction = "Denied" Then
                            Dim fNOA_VALSATRO_ST106_Denied As FamilyNOA_VALSATRO_ST106_Denied
                            fNOA_VALSATRO_ST106_Denied = _FamilyNOARepository.FindDALLAFEN_VALSATRO_ST106_Denied(familyNOAID)
                            If fNOA_VALSATRO_ST106_Denied Is Nothing Then
                                fNOA_VALSATRO_ST106_Denied = _FamilyNOARepository.CreateDALLAFEN_VALSATRO_ST106_Denied(New FamilyNOA_VALSATRO_ST106_Denied With {.FamilyNOAID = familyNOAID})
                            End If
                            ViewURL = "/DALLAFEN/VALSATRO/ST106_Denied.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_VALSATRO_ST106_Denied)
                        ElseIf selectedAction = "Terminated" Then
                            ' VALSATRO termination reuses the TALREVAN ST106 date check on
                            ' LastDayOfService.
                            setValidation_TALREVAN_ST106_Termination()
                            Dim fNOA_VALSATRO_ST106_Termination As FamilyNOA_VALSATRO_ST106_Termination
                            fNOA_VALSATRO_ST106_Termination = _FamilyNOARepository.FindDALLAFEN_VALSATRO_ST106_Termination(familyNOAID)
                            If fNOA_VALSATRO_ST106_Termination Is Nothing Then
                                fNOA_VALSATRO_ST106_Termination = _FamilyNOARepository.CreateDALLAFEN_VALSATRO_ST106_Termination(familyNOAID)
                            End If
                            ViewURL = "/DALLAFEN/VALSATRO/ST106_Terminated.ascx"
                            ViewData("ViewURL") = "~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL
                            Return View("~/Areas/CaseManagement/Views/FamilyNOA" & ViewURL, fNOA_VALSATRO_ST106_Termination)
                        Else
                            ViewData("ViewURL") = viewControlURL & ViewURL
                            Return View(viewControlURL & ViewURL)
                        End If
                    Case Else
                        ViewData("ViewURL") = viewControlURL & ViewURL
                        Return View(viewControlURL & ViewURL)
                End Select
            End If

            ' Reached only when the type is not 0, 2 or 4, since each of those blocks returns on
            ' every path.
            ViewData("ViewURL") = viewControlURL & ViewURL
            Return View(viewControlURL & ViewURL)

        End Function
        ''' <summary>
        ''' Saves a posted action sub-form and renders it again with the stored result. The routing
        ''' mirrors DisplayActionForm, driven by the format IDs, action name and view path that the
        ''' form posts back. Each handled branch loads the sub-record by NOA ID, binds the whole
        ''' posted form onto it, saves it, and renders the posted view with the saved copy. A route
        ''' with no matching action renders the posted view with no model.
        ''' </summary>
        Public Function UpdateAction(ByVal NOATypeID As Integer, ByVal id As Integer, ByVal form As FormCollection, Optional ByVal parentId As Integer = Nothing) As ActionResult
            ViewData("FamilyID") = parentId
            ViewData("FamilyNOAID") = id
            ViewData("NOATypeID") = NOATypeID
            ' DALLAFENFormatID must be posted. FormCollection.GetValue returns Nothing for a
            ' missing key, so reading AttemptedValue would then fail.
            ViewData("DALLAFENFormatID") = CInt(form.GetValue("DALLAFENFormatID").AttemptedValue)
            ' ZENROVEXFormatID is optional, and a missing or empty value becomes 0.
            ViewData("ZENROVEXFormatID") = CInt(If(form("ZENROVEXFormatID") <> Nothing, form.GetValue("ZENROVEXFormatID").AttemptedValue, 0))
            ' The effective date here comes from CalculateEffectiveDate (today plus the configured
            ' days), not from the NOA.
            ViewData("EffectiveDate") = CalculateEffectiveDate().ToShortDateString
            ViewData("selectedAction") = form.GetValue("selectedAction").AttemptedValue
            ' The view path is stored as posted. The check below runs before anything is bound or
            ' saved.
            ViewData("ViewURL") = form.GetValue("ViewURL").AttemptedValue
            ' The NOA supplies the stored effective date for the children lists below.
            Dim FamilyNOA As FamilyNOA = _FamilyNOARepository.Find(id)
            If FamilyNOA_DALLAFEN_TALREVAN_ST109Repository Is Nothing Then
                FamilyNOA_DALLAFEN_TALREVAN_ST109Repository = _CAREDataRepository.FamilyNOA_DALLAFEN_TALREVAN_ST109Repository
            End If

            Dim viewURL As String = form.GetValue("ViewURL").AttemptedValue
            ' The posted path is rendered as the view, so it is checked first. Anything outside
            ' the FamilyNOA views folder gets a 400 before any sub-record is bound or saved.
            If Not IsNOAViewPath(viewURL) Then
                Return New HttpStatusCodeResult(400)
            End If
            Dim selectedAction As String = form.GetValue("selectedAction").AttemptedValue
            ' The format IDs are read back from ViewData, which holds the already converted
            ' integers.
            Dim DALLAFENFormatID As Integer = ViewData("DALLAFENFormatID")
            Dim ZENROVEXFormatID As Integer = ViewData("ZENROVEXFormatID")

            ' Only format 10 with type 0 enters this block. An action it does not list continues
            ' into the DALLAFEN switch below.
            If ZENROVEXFormatID = 10 AndAlso NOATypeID = 0 Then
                setValidationsForActionForms_FormatZENROVEX(selectedAction)
                If selectedAction = "InitialApproval" Then
                    Dim fNOA_ZENROVEX_Default_Approval As FamilyNOA_ZENROVEX_Default_Approval
                    fNOA_ZENROVEX_Default_Approval = _FamilyNOARepository.FindZENROVEX_Default_Approval(id)
                    ' TryUpdateModel binds every matching posted field onto the loaded record.
                    ' Binding errors stay in ModelState and do not block the save.
                    TryUpdateModel(fNOA_ZENROVEX_Default_Approval, form.ToValueProvider)
                    ' The repository's returned copy, not the bound one, is what the view
                    ' receives.
                    Dim fNOA_ZENROVEX_Default_Approval_New As FamilyNOA_ZENROVEX_Default_Approval = _FamilyNOARepository.UpdateZENROVEX_Default_Approval(fNOA_ZENROVEX_Default_Approval)

                    ' This TempData notice is read by the view in this same request, since no
                    ' redirect follows.
                    TempData("notice") = "Reason For Action has been updated."
                    Return View(viewURL, fNOA_ZENROVEX_Default_Approval_New)
                ElseIf selectedAction = "Change" Then
                    Dim fNOA_ZENROVEX_Default_Change As FamilyNOA_ZENROVEX_Default_Change
                    fNOA_ZENROVEX_Default_Change = _FamilyNOARepository.FindZENROVEX_Default_Change(id)
                    TryUpdateModel(fNOA_ZENROVEX_Default_Change, form.ToValueProvider)
                    Dim fNOA_ZENROVEX_Default_Change_New As FamilyNOA_ZENROVEX_Default_Change = _FamilyNOARepository.UpdateZENROVEX_Default_Change(fNOA_ZENROVEX_Default_Change)

                    TempData("notice") = "Reason For Action has been updated."
                    Return View(viewURL, fNOA_ZENROVEX_Default_Change_New)
                ElseIf selectedAction = "Denied" Then
                    Dim fNOA_ZENROVEX_Default_Denial As FamilyNOA_ZENROVEX_Default_Denial
                    fNOA_ZENROVEX_Default_Denial = _FamilyNOARepository.FindZENROVEX_Default_Denial(id)
                    TryUpdateModel(fNOA_ZENROVEX_Default_Denial, form.ToValueProvider)
                    Dim fNOA_ZENROVEX_Default_Denial_New As FamilyNOA_ZENROVEX_Default_Denial = _FamilyNOARepository.UpdateZENROVEX_Default_Denial(fNOA_ZENROVEX_Default_Denial)
                    TempData("notice") = "Reason For Action has been updated."
                    Return View(viewURL, fNOA_ZENROVEX_Default_Denial_New)
                ElseIf selectedAction = "Terminated" Then
                    Dim fNOA_ZENROVEX_Default_Termination As FamilyNOA_ZENROVEX_Default_Termination
                    fNOA_ZENROVEX_Default_Termination = _FamilyNOARepository.FindZENROVEX_Default_Termination(id)
                    TryUpdateModel(fNOA_ZENROVEX_Default_Termination, form.ToValueProvider)
                    Dim fNOA_ZENROVEX_Default_Termination_New As FamilyNOA_ZENROVEX_Default_Termination = _FamilyNOARepository.UpdateZENROVEX_Default_Termination(fNOA_ZENROVEX_Default_Termination)
                    TempData("notice") = "Reason For Action has been updated."
                    Return View(viewURL, fNOA_ZENROVEX_Default_Termination_New)
                ElseIf selectedAction = "Recertification" Then
                    Dim fNOA_ZENROVEX_Default_Recertification As FamilyNOA_ZENROVEX_Default_Recertification
                    fNOA_ZENROVEX_Default_Recertification = _FamilyNOARepository.FindZENROVEX_Default_Recertification(id)
                    TryUpdateModel(fNOA_ZENROVEX_Default_Recertification, form.ToValueProvider)
                    Dim fNOA_ZENROVEX_Default_Recertification_New As FamilyNOA_ZENROVEX_Default_Recertification = _FamilyNOARepository.UpdateZENROVEX_Default_Recertification(fNOA_ZENROVEX_Default_Recertification)
                    TempData("notice") = "Reason For Action has been updated."
                    Return View(viewURL, fNOA_ZENROVEX_Default_Recertification_New)
                ElseIf selectedAction = "DelinquentFee" Then
                    Dim fNOA_ZENROVEX_Default_DelinquentFee As FamilyNOA_ZENROVEX_Default_DelinquentFee
                    fNOA_ZENROVEX_Default_DelinquentFee = _FamilyNOARepository.FindZENROVEX_Default_DelinquentFee(id)
                    TryUpdateModel(fNOA_ZENROVEX_Default_DelinquentFee, form.ToValueProvider)
                    Dim fNOA_ZENROVEX_Default_DelinquentFee_New As FamilyNOA_ZENROVEX_Default_DelinquentFee = _FamilyNOARepository.UpdateZENROVEX_Default_DelinquentFee(fNOA_ZENROVEX_Default_DelinquentFee)
                    TempData("notice") = "Reason For Action has been updated."
                    Return View(viewURL, fNOA_ZENROVEX_Default_DelinquentFee_New)

                End If
            End If

            ' Formats 8, 9 and 11 handle types 2 and 4, and format 5 ignores the type. Any other
            ' combination re-renders the posted view with no model.
            Select Case DALLAFENFormatID
                Case 8
                    If NOATypeID = 2 Then
                        ' Only type 2 adds the TALREVAN checks here. Type 4 adds a check only for
                        ' Terminated.
                        setValidationsForActionForms_FormatTALREVAN(selectedAction)
                        If selectedAction = "InitialApproval" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST112 As FamilyNOA_DALLAFEN_TALREVAN_ST112
                            fNOA_DALLAFEN_TALREVAN_ST112 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST112(id)
                            TryUpdateModel(fNOA_DALLAFEN_TALREVAN_ST112, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_TALREVAN_ST112_New As FamilyNOA_DALLAFEN_TALREVAN_ST112 = _FamilyNOARepository.UpdateDALLAFEN_TALREVAN_ST112(fNOA_DALLAFEN_TALREVAN_ST112)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_TALREVAN_ST112_New)
                        ElseIf selectedAction = "PaymentChange" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST115 As FamilyNOA_DALLAFEN_TALREVAN_ST115
                            fNOA_DALLAFEN_TALREVAN_ST115 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST115(id)
                            TryUpdateModel(fNOA_DALLAFEN_TALREVAN_ST115, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_TALREVAN_ST115_New As FamilyNOA_DALLAFEN_TALREVAN_ST115 = _FamilyNOARepository.UpdateDALLAFEN_TALREVAN_ST115(fNOA_DALLAFEN_TALREVAN_ST115)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_TALREVAN_ST115_New)
                        ElseIf selectedAction = "Referral" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST109 As FamilyNOA_DALLAFEN_TALREVAN_ST109
                            fNOA_DALLAFEN_TALREVAN_ST109 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST109(id)

                            ' The due date is read before binding and saving, so it reflects the
                            ' stored record rather than the posted one.
                            Dim DueDate As DateTime = FamilyNOA_DALLAFEN_TALREVAN_ST109Repository.getDALLAFEN_TALREVAN_ST109DueDate(id)
                            ViewData("DueDate") = IIf(DueDate = Nothing, Nothing, DueDate)
                            TryUpdateModel(fNOA_DALLAFEN_TALREVAN_ST109, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_TALREVAN_ST109_New As FamilyNOA_DALLAFEN_TALREVAN_ST109 = _FamilyNOARepository.UpdateDALLAFEN_TALREVAN_ST109(fNOA_DALLAFEN_TALREVAN_ST109)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_TALREVAN_ST109_New)
                        ElseIf selectedAction = "Denied" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST111 As FamilyNOA_DALLAFEN_TALREVAN_ST111
                            fNOA_DALLAFEN_TALREVAN_ST111 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST111(id)
                            TryUpdateModel(fNOA_DALLAFEN_TALREVAN_ST111, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_TALREVAN_ST111_New As FamilyNOA_DALLAFEN_TALREVAN_ST111 = _FamilyNOARepository.UpdateDALLAFEN_TALREVAN_ST111(fNOA_DALLAFEN_TALREVAN_ST111)
                            ' Children are listed as active on the NOA's stored effective date,
                            ' passed as a short date string.
                            ViewData("ChildrenList") = _FamilyNOARepository.getActiveChildren(parentId, FamilyNOA.EffectiveDate.ToShortDateString)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_TALREVAN_ST111_New)
                        ElseIf selectedAction = "Change" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST114 As FamilyNOA_DALLAFEN_TALREVAN_ST114
                            fNOA_DALLAFEN_TALREVAN_ST114 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST114(id)
                            TryUpdateModel(fNOA_DALLAFEN_TALREVAN_ST114, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_TALREVAN_ST114_New As FamilyNOA_DALLAFEN_TALREVAN_ST114 = _FamilyNOARepository.UpdateDALLAFEN_TALREVAN_ST114(fNOA_DALLAFEN_TALREVAN_ST114)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_TALREVAN_ST114_New)
                        ElseIf selectedAction = "Terminated" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST113 As FamilyNOA_DALLAFEN_TALREVAN_ST113
                            fNOA_DALLAFEN_TALREVAN_ST113 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST113(id)
                            TryUpdateModel(fNOA_DALLAFEN_TALREVAN_ST113, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_TALREVAN_ST113_New As FamilyNOA_DALLAFEN_TALREVAN_ST113 = _FamilyNOARepository.UpdateDALLAFEN_TALREVAN_ST113(fNOA_DALLAFEN_TALREVAN_ST113)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_TALREVAN_ST113_New)
                        ElseIf selectedAction = "ReqRcpt" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST110 As FamilyNOA_DALLAFEN_TALREVAN_ST110
                            fNOA_DALLAFEN_TALREVAN_ST110 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST110(id)
                            TryUpdateModel(fNOA_DALLAFEN_TALREVAN_ST110, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_TALREVAN_ST110_New As FamilyNOA_DALLAFEN_TALREVAN_ST110 = _FamilyNOARepository.UpdateDALLAFEN_TALREVAN_ST110(fNOA_DALLAFEN_TALREVAN_ST110)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_TALREVAN_ST110_New)
                        ElseIf selectedAction = "ReqChange" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST110B As FamilyNOA_DALLAFEN_TALREVAN_ST110B
                            fNOA_DALLAFEN_TALREVAN_ST110B = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST110B(id)
                            TryUpdateModel(fNOA_DALLAFEN_TALREVAN_ST110B, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_TALREVAN_ST110B_New As FamilyNOA_DALLAFEN_TALREVAN_ST110B = _FamilyNOARepository.UpdateDALLAFEN_TALREVAN_ST110B(fNOA_DALLAFEN_TALREVAN_ST110B)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_TALREVAN_ST110B_New)

                        ElseIf selectedAction = "Checklist" Then

                            Dim fNOA_DALLAFEN_TALREVAN_ST110A As FamilyNOA_DALLAFEN_TALREVAN_ST110A
                            fNOA_DALLAFEN_TALREVAN_ST110A = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST110A(id)
                            TryUpdateModel(fNOA_DALLAFEN_TALREVAN_ST110A, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_TALREVAN_ST110A_New As FamilyNOA_DALLAFEN_TALREVAN_ST110A = _FamilyNOARepository.UpdateDALLAFEN_TALREVAN_ST110A(fNOA_DALLAFEN_TALREVAN_ST110A)

                            ' Both document lists are reloaded so the Checklist form shows its
                            ' current assignments after the save.
                            ViewData("DALLAFEN_CCRS_provider_AssignedDocuments") = _FamilyNOARepository.ProviderOtherDocuments(id, True)
                            ViewData("DALLAFEN_CCRS_participant_AssignedDocuments") = _FamilyNOARepository.participantOtherDocuments(id, True)

                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_TALREVAN_ST110A_New)
                        Else
                            Return View(viewURL)
                        End If

                    ElseIf NOATypeID = 4 Then

                        If selectedAction = "InitialApproval" Then
                            Dim fNOA_TALREVAN_ST106_InitialApproval As FamilyNOA_TALREVAN_ST106_InitialApproval
                            fNOA_TALREVAN_ST106_InitialApproval = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST106_InitialApproval(id)
                            TryUpdateModel(fNOA_TALREVAN_ST106_InitialApproval, form.ToValueProvider)
                            Dim fNOA_TALREVAN_ST106_InitialApproval_New As FamilyNOA_TALREVAN_ST106_InitialApproval = _FamilyNOARepository.UpdateDALLAFEN_TALREVAN_ST106_InitialApproval(fNOA_TALREVAN_ST106_InitialApproval)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_TALREVAN_ST106_InitialApproval_New)
                        ElseIf selectedAction = "Denied" Then
                            Dim fNOA_TALREVAN_ST106_Denied As FamilyNOA_TALREVAN_ST106_Denied
                            fNOA_TALREVAN_ST106_Denied = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST106_Denied(id)
                            TryUpdateModel(fNOA_TALREVAN_ST106_Denied, form.ToValueProvider)
                            Dim fNOA_TALREVAN_ST106_Denied_New As FamilyNOA_TALREVAN_ST106_Denied = _FamilyNOARepository.UpdateDALLAFEN_TALREVAN_ST106_Denied(fNOA_TALREVAN_ST106_Denied)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_TALREVAN_ST106_Denied_New)
                        ElseIf selectedAction = "Terminated" Then
                            ' Type 4 Terminated adds its LastDayOfService check here, as
                            ' DisplayActionForm does.
                            setValidation_TALREVAN_ST106_Termination()
                            Dim fNOA_TALREVAN_ST106_Termination As FamilyNOA_TALREVAN_ST106_Termination
                            fNOA_TALREVAN_ST106_Termination = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST106_Termination(id)
                            TryUpdateModel(fNOA_TALREVAN_ST106_Termination, form.ToValueProvider)
                            Dim fNOA_TALREVAN_ST106_Termination_New As FamilyNOA_TALREVAN_ST106_Termination = _FamilyNOARepository.UpdateDALLAFEN_TALREVAN_ST106_Terminated(fNOA_TALREVAN_ST106_Termination)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_TALREVAN_ST106_Termination_New)
                        Else
                            Return View(viewURL)
                        End If

                    Else
                        Return View(viewURL)
                    End If

                Case 9
                    If NOATypeID = 2 Then
                        If selectedAction = "InitialApproval" Then
                            Dim fNOA_DALLAFEN_ELRATIA_ST112 As FamilyNOA_DALLAFEN_ELRATIA_ST112
                            fNOA_DALLAFEN_ELRATIA_ST112 = _FamilyNOARepository.FindDALLAFEN_ELRATIA_ST112(id)
                            TryUpdateModel(fNOA_DALLAFEN_ELRATIA_ST112, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_ELRATIA_ST112_New As FamilyNOA_DALLAFEN_ELRATIA_ST112 = _FamilyNOARepository.UpdateDALLAFEN_ELRATIA_ST112(fNOA_DALLAFEN_ELRATIA_ST112)

                            ' ELRATIA InitialApproval, Change, Denied and Determination redraw
                            ' with every child in the family.
                            ViewData("ChildrenList") = _FamilyNOARepository.getFamilyChildren(parentId)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_ELRATIA_ST112_New)
                        ElseIf selectedAction = "PaymentChange" Then
                            Dim fNOA_DALLAFEN_ELRATIA_ST115 As FamilyNOA_DALLAFEN_ELRATIA_ST115
                            fNOA_DALLAFEN_ELRATIA_ST115 = _FamilyNOARepository.FindDALLAFEN_ELRATIA_ST115(id)
                            TryUpdateModel(fNOA_DALLAFEN_ELRATIA_ST115, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_ELRATIA_ST115_New As FamilyNOA_DALLAFEN_ELRATIA_ST115 = _FamilyNOARepository.UpdateDALLAFEN_ELRATIA_ST115(fNOA_DALLAFEN_ELRATIA_ST115)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_ELRATIA_ST115_New)
                        ElseIf selectedAction = "Change" Then
                            Dim fNOA_DALLAFEN_ELRATIA_ST114 As FamilyNOA_DALLAFEN_ELRATIA_ST114
                            fNOA_DALLAFEN_ELRATIA_ST114 = _FamilyNOARepository.FindDALLAFEN_ELRATIA_ST114(id)
                            TryUpdateModel(fNOA_DALLAFEN_ELRATIA_ST114, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_ELRATIA_ST114_New As FamilyNOA_DALLAFEN_ELRATIA_ST114 = _FamilyNOARepository.UpdateDALLAFEN_ELRATIA_ST114(fNOA_DALLAFEN_ELRATIA_ST114)

                            ViewData("ChildrenList") = _FamilyNOARepository.getFamilyChildren(parentId)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_ELRATIA_ST114_New)
                        ElseIf selectedAction = "Denied" Then
                            Dim fNOA_DALLAFEN_ELRATIA_ST111 As FamilyNOA_DALLAFEN_ELRATIA_ST111
                            fNOA_DALLAFEN_ELRATIA_ST111 = _FamilyNOARepository.FindDALLAFEN_ELRATIA_ST111(id)
                            TryUpdateModel(fNOA_DALLAFEN_ELRATIA_ST111, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_ELRATIA_ST111_New As FamilyNOA_DALLAFEN_ELRATIA_ST111 = _FamilyNOARepository.UpdateDALLAFEN_ELRATIA_ST111(fNOA_DALLAFEN_ELRATIA_ST111)

                            ViewData("ChildrenList") = _FamilyNOARepository.getFamilyChildren(parentId)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_ELRATIA_ST111_New)
                        ElseIf selectedAction = "Terminated" Then
                            Dim fNOA_DALLAFEN_ELRATIA_ST113 As FamilyNOA_DALLAFEN_ELRATIA_ST113
                            fNOA_DALLAFEN_ELRATIA_ST113 = _FamilyNOARepository.FindDALLAFEN_ELRATIA_ST113(id)
                            TryUpdateModel(fNOA_DALLAFEN_ELRATIA_ST113, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_ELRATIA_ST113_New As FamilyNOA_DALLAFEN_ELRATIA_ST113 = _FamilyNOARepository.UpdateDALLAFEN_ELRATIA_ST113(fNOA_DALLAFEN_ELRATIA_ST113)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_ELRATIA_ST113_New)
                        ElseIf selectedAction = "Determination" Then
                            Dim fNOA_DALLAFEN_ELRATIA_ST110 As FamilyNOA_DALLAFEN_ELRATIA_ST110
                            fNOA_DALLAFEN_ELRATIA_ST110 = _FamilyNOARepository.FindDALLAFEN_ELRATIA_ST110(id)
                            TryUpdateModel(fNOA_DALLAFEN_ELRATIA_ST110, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_ELRATIA_ST110_New As FamilyNOA_DALLAFEN_ELRATIA_ST110 = _FamilyNOARepository.UpdateDALLAFEN_ELRATIA_ST110(fNOA_DALLAFEN_ELRATIA_ST110)

                            ViewData("ChildrenList") = _FamilyNOARepository.getFamilyChildren(parentId)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_ELRATIA_ST110_New)
                        Else
                            Return View(viewURL)
                        End If

                    ElseIf NOATypeID = 4 Then
                        If selectedAction = "InitialApproval" Then
                            Dim fNOA_ELRATIA_ST106_InitialApproval As FamilyNOA_ELRATIA_ST106_InitialApproval
                            fNOA_ELRATIA_ST106_InitialApproval = _FamilyNOARepository.FindDALLAFEN_ELRATIA_ST106_InitialApproval(id)
                            TryUpdateModel(fNOA_ELRATIA_ST106_InitialApproval, form.ToValueProvider)
                            Dim fNOA_ELRATIA_ST106_InitialApproval_New As FamilyNOA_ELRATIA_ST106_InitialApproval = _FamilyNOARepository.UpdateDALLAFEN_ELRATIA_ST106_InitialApproval(fNOA_ELRATIA_ST106_InitialApproval)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_ELRATIA_ST106_InitialApproval_New)
                        ElseIf selectedAction = "Denied" Then
                            Dim fNOA_ELRATIA_ST106_Denied As FamilyNOA_ELRATIA_ST106_Denied
                            fNOA_ELRATIA_ST106_Denied = _FamilyNOARepository.FindDALLAFEN_ELRATIA_ST106_Denied(id)
                            TryUpdateModel(fNOA_ELRATIA_ST106_Denied, form.ToValueProvider)
                            Dim fNOA_ELRATIA_ST106_Denied_New As FamilyNOA_ELRATIA_ST106_Denied = _FamilyNOARepository.UpdateDALLAFEN_ELRATIA_ST106_Denied(fNOA_ELRATIA_ST106_Denied)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_ELRATIA_ST106_Denied_New)
                        Else
                            Return View(viewURL)
                        End If
                    Else
                        Return View(viewURL)
                    End If

                Case 11
                    If NOATypeID = 2 Then
                        If selectedAction = "InitialApproval" Then
                            Dim fNOA_VALSATRO_ST112 As FamilyNOA_VALSATRO_ST112
                            fNOA_VALSATRO_ST112 = _FamilyNOARepository.FindDALLAFEN_VALSATRO_ST112(id)
                            TryUpdateModel(fNOA_VALSATRO_ST112, form.ToValueProvider)
                            Dim fNOA_VALSATRO_ST112_New As FamilyNOA_VALSATRO_ST112 = _FamilyNOARepository.UpdateDALLAFEN_VALSATRO_ST112(fNOA_VALSATRO_ST112)
                            ' Per-child days and hours are not part of the ST112 record. They are
                            ' parsed out of the posted field names and saved separately, before
                            ' the child list is reloaded.
                            UpdateDALLAFEN_VALSATRO_Child(form, "ST112")
                            TempData("notice") = "Reason For Action has been updated."
                            ' Reloaded after the child updates, so the form shows the values just
                            ' saved.
                            ViewData("ChildList") = _FamilyNOARepository.GetDALLAFEN_VALSATRO_ST112_ChildList(id)
                            Return View(viewURL, fNOA_VALSATRO_ST112_New)
                        ElseIf selectedAction = "PaymentChange" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST115 As FamilyNOA_DALLAFEN_TALREVAN_ST115
                            fNOA_DALLAFEN_TALREVAN_ST115 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST115(id)
                            TryUpdateModel(fNOA_DALLAFEN_TALREVAN_ST115, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_TALREVAN_ST115_New As FamilyNOA_DALLAFEN_TALREVAN_ST115 = _FamilyNOARepository.UpdateDALLAFEN_TALREVAN_ST115(fNOA_DALLAFEN_TALREVAN_ST115)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_TALREVAN_ST115_New)
                        ElseIf selectedAction = "Referral" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST109 As FamilyNOA_DALLAFEN_TALREVAN_ST109
                            fNOA_DALLAFEN_TALREVAN_ST109 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST109(id)

                            Dim DueDate As DateTime = FamilyNOA_DALLAFEN_TALREVAN_ST109Repository.getDALLAFEN_TALREVAN_ST109DueDate(id)
                            ViewData("DueDate") = IIf(DueDate = Nothing, Nothing, DueDate)
                            TryUpdateModel(fNOA_DALLAFEN_TALREVAN_ST109, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_TALREVAN_ST109_New As FamilyNOA_DALLAFEN_TALREVAN_ST109 = _FamilyNOARepository.UpdateDALLAFEN_TALREVAN_ST109(fNOA_DALLAFEN_TALREVAN_ST109)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_TALREVAN_ST109_New)
                        ElseIf selectedAction = "Denied" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST111 As FamilyNOA_DALLAFEN_TALREVAN_ST111
                            fNOA_DALLAFEN_TALREVAN_ST111 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST111(id)
                            TryUpdateModel(fNOA_DALLAFEN_TALREVAN_ST111, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_TALREVAN_ST111_New As FamilyNOA_DALLAFEN_TALREVAN_ST111 = _FamilyNOARepository.UpdateDALLAFEN_TALREVAN_ST111(fNOA_DALLAFEN_TALREVAN_ST111)
                            ViewData("ChildrenList") = _FamilyNOARepository.getActiveChildren(parentId, FamilyNOA.EffectiveDate.ToShortDateString)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_TALREVAN_ST111_New)
                        ElseIf selectedAction = "Change" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST114 As FamilyNOA_DALLAFEN_TALREVAN_ST114
                            fNOA_DALLAFEN_TALREVAN_ST114 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST114(id)
                            TryUpdateModel(fNOA_DALLAFEN_TALREVAN_ST114, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_TALREVAN_ST114_New As FamilyNOA_DALLAFEN_TALREVAN_ST114 = _FamilyNOARepository.UpdateDALLAFEN_TALREVAN_ST114(fNOA_DALLAFEN_TALREVAN_ST114)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_TALREVAN_ST114_New)
                        ElseIf selectedAction = "Terminated" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST113 As FamilyNOA_DALLAFEN_TALREVAN_ST113
                            fNOA_DALLAFEN_TALREVAN_ST113 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST113(id)
                            TryUpdateModel(fNOA_DALLAFEN_TALREVAN_ST113, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_TALREVAN_ST113_New As FamilyNOA_DALLAFEN_TALREVAN_ST113 = _FamilyNOARepository.UpdateDALLAFEN_TALREVAN_ST113(fNOA_DALLAFEN_TALREVAN_ST113)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_TALREVAN_ST113_New)
                        ElseIf selectedAction = "ReqRcpt" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST110 As FamilyNOA_DALLAFEN_TALREVAN_ST110
                            fNOA_DALLAFEN_TALREVAN_ST110 = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST110(id)
                            TryUpdateModel(fNOA_DALLAFEN_TALREVAN_ST110, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_TALREVAN_ST110_New As FamilyNOA_DALLAFEN_TALREVAN_ST110 = _FamilyNOARepository.UpdateDALLAFEN_TALREVAN_ST110(fNOA_DALLAFEN_TALREVAN_ST110)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_TALREVAN_ST110_New)
                        ElseIf selectedAction = "ReqChange" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST110B As FamilyNOA_DALLAFEN_TALREVAN_ST110B
                            fNOA_DALLAFEN_TALREVAN_ST110B = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST110B(id)
                            TryUpdateModel(fNOA_DALLAFEN_TALREVAN_ST110B, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_TALREVAN_ST110B_New As FamilyNOA_DALLAFEN_TALREVAN_ST110B = _FamilyNOARepository.UpdateDALLAFEN_TALREVAN_ST110B(fNOA_DALLAFEN_TALREVAN_ST110B)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_TALREVAN_ST110B_New)
                        ElseIf selectedAction = "Checklist" Then
                            Dim fNOA_DALLAFEN_TALREVAN_ST110A As FamilyNOA_DALLAFEN_TALREVAN_ST110A
                            fNOA_DALLAFEN_TALREVAN_ST110A = _FamilyNOARepository.FindDALLAFEN_TALREVAN_ST110A(id)
                            TryUpdateModel(fNOA_DALLAFEN_TALREVAN_ST110A, form.ToValueProvider)
                            Dim fNOA_DALLAFEN_TALREVAN_ST110A_New As FamilyNOA_DALLAFEN_TALREVAN_ST110A = _FamilyNOARepository.UpdateDALLAFEN_TALREVAN_ST110A(fNOA_DALLAFEN_TALREVAN_ST110A)

                            ViewData("DALLAFEN_CCRS_provider_AssignedDocuments") = _FamilyNOARepository.ProviderOtherDocuments(id, True)
                            ViewData("DALLAFEN_CCRS_participant_AssignedDocuments") = _FamilyNOARepository.participantOtherDocuments(id, True)

                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_DALLAFEN_TALREVAN_ST110A_New)
                        Else
                            Return View(viewURL)
                        End If

                    ElseIf NOATypeID = 4 Then
                        If selectedAction = "InitialApproval" Then
                            Dim fNOA_VALSATRO_ST106 As FamilyNOA_VALSATRO_ST106
                            fNOA_VALSATRO_ST106 = _FamilyNOARepository.FindDALLAFEN_VALSATRO_ST106(id)
                            TryUpdateModel(fNOA_VALSATRO_ST106, form.ToValueProvider)
                            Dim fNOA_VALSATRO_ST106_New As FamilyNOA_VALSATRO_ST106 = _FamilyNOARepository.UpdateDALLAFEN_VALSATRO_ST106(fNOA_VALSATRO_ST106)
                            ' Same per-child save as ST112, routed to the ST106 child rows.
                            UpdateDALLAFEN_VALSATRO_Child(form, "ST106")
                            TempData("notice") = "Reason For Action has been updated."
                            ViewData("ChildList") = _FamilyNOARepository.GetDALLAFEN_VALSATRO_ST106_ChildList(id)

                            Return View(viewURL, fNOA_VALSATRO_ST106_New)
                        ElseIf selectedAction = "Denied" Then
                            Dim fNOA_VALSATRO_ST106_Denied As FamilyNOA_VALSATRO_ST106_Denied
                            fNOA_VALSATRO_ST106_Denied = _FamilyNOARepository.FindDALLAFEN_VALSATRO_ST106_Denied(id)
                            TryUpdateModel(fNOA_VALSATRO_ST106_Denied, form.ToValueProvider)
                            Dim fNOA_VALSATRO_ST106_Denied_New As FamilyNOA_VALSATRO_ST106_Denied = _FamilyNOARepository.UpdateDALLAFEN_VALSATRO_ST106_Denied(fNOA_VALSATRO_ST106_Denied)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_VALSATRO_ST106_Denied_New)
                        ElseIf selectedAction = "Terminated" Then
                            Dim fNOA_VALSATRO_ST106_Termination As FamilyNOA_VALSATRO_ST106_Termination
                            fNOA_VALSATRO_ST106_Termination = _FamilyNOARepository.FindDALLAFEN_VALSATRO_ST106_Termination(id)
                            TryUpdateModel(fNOA_VALSATRO_ST106_Termination, form.ToValueProvider)
                            Dim fNOA_VALSATRO_ST106_Termination_New As FamilyNOA_VALSATRO_ST106_Termination = _FamilyNOARepository.UpdateDALLAFEN_VALSATRO_ST106_Terminated(fNOA_VALSATRO_ST106_Termination)
                            TempData("notice") = "Reason For Action has been updated."
                            Return View(viewURL, fNOA_VALSATRO_ST106_Termination_New)
                        Else
                            Return View(viewURL)
                        End If
                    Else
                        Return View(viewURL)
                    End If

                ' Format 5 does not check NOATypeID, so any type reaching it is handled as a type
                ' 2 default form.
                Case 5
                    If selectedAction = "InitialApproval" Then
                        Dim fNOA_DALLAFEN_Defualt_ST112 As FamilyNOA_DALLAFEN_Default_ST112
                        fNOA_DALLAFEN_Defualt_ST112 = _FamilyNOARepository.FindDALLAFEN_Default_ST112(id)
                        TryUpdateModel(fNOA_DALLAFEN_Defualt_ST112, form.ToValueProvider)
                        Dim fNOA_DALLAFEN_Defualt_ST112_New As FamilyNOA_DALLAFEN_Default_ST112 = _FamilyNOARepository.UpdateDALLAFEN_Default_ST112(fNOA_DALLAFEN_Defualt_ST112)
                        ' The default-format InitialApproval, Denied and Determination forms list
                        ' the children active on the NOA's stored effective date.
                        ViewData("ChildrenList") = _FamilyNOARepository.getActiveChildren(parentId, FamilyNOA.EffectiveDate.ToShortDateString)
                        TempData("notice") = "Reason For Action has been updated."
                        Return View(viewURL, fNOA_DALLAFEN_Defualt_ST112_New)
                    ElseIf selectedAction = "Denied" Then
                        Dim fNOA_DALLAFEN_Defualt_ST111 As FamilyNOA_DALLAFEN_Default_ST111
                        fNOA_DALLAFEN_Defualt_ST111 = _FamilyNOARepository.FindDALLAFEN_Default_ST111(id)
                        TryUpdateModel(fNOA_DALLAFEN_Defualt_ST111, form.ToValueProvider)
                        Dim fNOA_DALLAFEN_Defualt_ST111_New As FamilyNOA_DALLAFEN_Default_ST111 = _FamilyNOARepository.UpdateDALLAFEN_Default_ST111(fNOA_DALLAFEN_Defualt_ST111)
                        ViewData("ChildrenList") = _FamilyNOARepository.getActiveChildren(parentId, FamilyNOA.EffectiveDate.ToShortDateString)
                        TempData("notice") = "Reason For Action has been updated."
                        Return View(viewURL, fNOA_DALLAFEN_Defualt_ST111_New)
                    ElseIf selectedAction = "Change" Then
                        Dim fNOA_DALLAFEN_Defualt_ST115 As FamilyNOA_DALLAFEN_Default_ST115
                        fNOA_DALLAFEN_Defualt_ST115 = _FamilyNOARepository.FindDALLAFEN_Default_ST115(id)
                        TryUpdateModel(fNOA_DALLAFEN_Defualt_ST115, form.ToValueProvider)
                        Dim fNOA_DALLAFEN_Defualt_ST115_New As FamilyNOA_DALLAFEN_Default_ST115 = _FamilyNOARepository.UpdateDALLAFEN_Default_ST115(fNOA_DALLAFEN_Defualt_ST115)
                        TempData("notice") = "Reason For Action has been updated."
                        Return View(viewURL, fNOA_DALLAFEN_Defualt_ST115_New)
                    ElseIf selectedAction = "Terminated" Then
                        Dim fNOA_DALLAFEN_Defualt_ST113 As FamilyNOA_DALLAFEN_Default_ST113
                        fNOA_DALLAFEN_Defualt_ST113 = _FamilyNOARepository.FindDALLAFEN_Default_ST113(id)
                        TryUpdateModel(fNOA_DALLAFEN_Defualt_ST113, form.ToValueProvider)
                        Dim fNOA_DALLAFEN_Defualt_ST113_New As FamilyNOA_DALLAFEN_Default_ST113 = _FamilyNOARepository.UpdateDALLAFEN_Default_ST113(fNOA_DALLAFEN_Defualt_ST113)
                        TempData("notice") = "Reason For Action has been updated."
                        Return View(viewURL, fNOA_DALLAFEN_Defualt_ST113_New)
                    ElseIf selectedAction = "PaymentChange" Then
                        Dim fNOA_DALLAFEN_Defualt_ST115 As FamilyNOA_DALLAFEN_Default_ST115
                        fNOA_DALLAFEN_Defualt_ST115 = _FamilyNOARepository.FindDALLAFEN_Default_ST115(id)
                        TryUpdateModel(fNOA_DALLAFEN_Defualt_ST115, form.ToValueProvider)
                        Dim fNOA_DALLAFEN_Defualt_ST115_New As FamilyNOA_DALLAFEN_Default_ST115 = _FamilyNOARepository.UpdateDALLAFEN_Default_ST115(fNOA_DALLAFEN_Defualt_ST115)
                        TempData("notice") = "Reason For Action has been updated."
                        Return View(viewURL, fNOA_DALLAFEN_Defualt_ST115_New)
                    ElseIf selectedAction = "Determination" Then
                        Dim fNOA_DALLAFEN_Defualt_ST110 As FamilyNOA_DALLAFEN_Default_ST110
                        fNOA_DALLAFEN_Defualt_ST110 = _FamilyNOARepository.FindDALLAFEN_Default_ST110(id)
                        TryUpdateModel(fNOA_DALLAFEN_Defualt_ST110, form.ToValueProvider)
                        Dim fNOA_DALLAFEN_Defualt_ST110_New As FamilyNOA_DALLAFEN_Default_ST110 = _FamilyNOARepository.UpdateDALLAFEN_Default_ST110(fNOA_DALLAFEN_Defualt_ST110)
                        ViewData("ChildrenList") = _FamilyNOARepository.getActiveChildren(parentId, FamilyNOA.EffectiveDate.ToShortDateString)
                        TempData("notice") = "Reason For Action has been updated."
                        Return View(viewURL, fNOA_DALLAFEN_Defualt_ST110_New)
                    Else
                        Return View(viewURL)
                    End If
                Case Else
                    Return View(viewURL)
            End Select
        End Function

        ''' <summary>
        ''' Saves per-child days and hours of care posted in fields named Object_ChildID or
        ''' Object_ChildID_rest. Each one is sent to the ST112 or ST106 child update according to
        ''' reportName; any other report name changes nothing.
        ''' </summary>
        Function UpdateDALLAFEN_VALSATRO_Child(ByVal form As FormCollection, ByVal reportName As String) As Boolean
            Dim childID As Integer = 0
            Dim daysOfCare As String = ""
            Dim hoursOfCare As String = ""
            ' Iterates every posted key, including ones that have nothing to do with children.
            Dim keys As Specialized.NameObjectCollectionBase.KeysCollection = form.Keys

            For Each item In keys
                Dim newFieldName As String = item
                Dim fieldObject As String = ""

                ' find the first _
                Dim firstPosition As Int16 = 0
                ' find second _
                Dim secondPosition As Int16 = 0
                Dim hasObject As Boolean
                Dim tempChildID As Integer = 0

                ' Keys with no underscore are skipped. For example, the key DaysOfCare_42 gives
                ' the object DaysOfCare and the remainder 42.
                firstPosition = newFieldName.IndexOf("_")
                If firstPosition = -1 Then
                    ' _ not exist
                    hasObject = False
                Else
                    ' From here on the key has an object prefix, and the remainder must start with
                    ' a child ID.
                    hasObject = True
                    ' found _
                    ' get the object name
                    fieldObject = Left(newFieldName, firstPosition)
                    ' Drops the prefix and its underscore, so only the child ID part and anything
                    ' after it remain.
                    newFieldName = Right(newFieldName, Len(newFieldName) - (firstPosition + 1))
                End If

                If hasObject Then
                    ' look for the second _
                    secondPosition = newFieldName.IndexOf("_")
                    ' With a single underscore the remainder is the child ID, such as 42. With a
                    ' second one, the part before it is the ID, so HoursOfCare_42_x gives 42. The
                    ' ID text is converted implicitly and must be numeric.
                    If secondPosition = -1 Then
                        ' has one _  only
                        'get the ChildID
                        tempChildID = newFieldName
                        ' remove ChildID portion from the fieldname
                        newFieldName = ""
                    Else
                        ' found the second _ get the childID
                        tempChildID = Left(newFieldName, secondPosition)
                        ' remove ChildID portion from the fieldname
                        newFieldName = Right(newFieldName, Len(newFieldName) - (secondPosition + 1))
                    End If

                    ' new child
                    If tempChildID <> childID Then
                        ' A new child ID starts with empty days and hours, so one child's values
                        ' are not carried over to the next. This relies on each child's fields
                        ' appearing next to each other in the form.
                        daysOfCare = ""
                        hoursOfCare = ""
                        childID = tempChildID
                    End If
                    ' Only the DaysOfCare and HoursOfCare prefixes set values. Other prefixes
                    ' still trigger the update with whatever has been gathered so far.
                    If fieldObject = "DaysOfCare" Then
                        daysOfCare = form(item)
                    End If
                    If fieldObject = "HoursOfCare" Then
                        hoursOfCare = form(item)
                    End If

                    ' The update runs for every underscored key, so a child is written once per
                    ' field. For example, DaysOfCare_42 then HoursOfCare_42 call (42, days, "")
                    ' and then (42, days, hours).
                    If reportName = "ST112" Then
                        _FamilyNOARepository.UpdateDALLAFEN_VALSATRO_ST112_Child(tempChildID, daysOfCare, hoursOfCare)

                    ElseIf reportName = "ST106" Then
                        _FamilyNOARepository.UpdateDALLAFEN_VALSATRO_ST106_Child(tempChildID, daysOfCare, hoursOfCare)
                    End If


                End If
            Next

        End Function

#Region "ST110 A"
        ''' <summary>
        ''' Returns the NOA's assigned ST110A documents as JSON, as an ID-to-name dictionary:
        ''' provider documents for docType 0 and participant documents for any other value.
        ''' </summary>
        Function DALLAFEN_TALREVAN_Documents(ByVal parentID As Integer, ByVal id As Integer, ByVal docType As Integer) As JsonResult
            Dim otherProviderDocs As List(Of CAREData.FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)
            Dim otherParticipantDocs As List(Of CAREData.FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument)
            Dim docArray As New Dictionary(Of String, String)

            ' Both lists are loaded whatever docType is, and only one of them is returned.
            otherProviderDocs = _FamilyNOARepository.ProviderOtherDocuments(id, True)
            otherParticipantDocs = _FamilyNOARepository.participantOtherDocuments(id, True)


            If docType = 0 Then
                For Each item As CAREData.FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument In otherProviderDocs
                    docArray.Add(item.ID.ToString, item.Name)
                Next
            Else
                For Each item As CAREData.FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument In otherParticipantDocs
                    docArray.Add(item.ID.ToString, item.Name)
                Next

            End If

            Return Json(New With {.docs = docArray}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Shows the participant document picker from a fixed TALREVAN view path. The assigned and
        ''' unassigned participant documents are the True and False lists.
        ''' </summary>
        <HttpGet>
        Function ParticipantDocumentSelector(ByVal parentID As Integer, ByVal id As Integer?) As ActionResult
            Dim viewURL As String = "~/Areas/CaseManagement/Views/FamilyNOA/DALLAFEN/TALREVAN/ParticipantDocumentSelector.ascx"
            ViewData("ViewURL") = viewURL

            ViewData("FamilyID") = parentID
            ViewData("FamilyNOAID") = id

            ViewData("DALLAFEN_CCRS_participant_AssignedDocuments") = _FamilyNOARepository.participantOtherDocuments(id, True)
            ViewData("DALLAFEN_TALREVAN_participant_UnassignedDocuments") = _FamilyNOARepository.participantOtherDocuments(id, False)

            Return View(viewURL)
        End Function

        ''' <summary>
        ''' Shows the provider document picker from a fixed TALREVAN view path. The assigned and
        ''' unassigned provider documents are the True and False lists.
        ''' </summary>
        <HttpGet>
        Function ProviderDocumentSelector(ByVal parentID As Integer, ByVal id As Integer?) As ActionResult
            Dim viewURL As String = "~/Areas/CaseManagement/Views/FamilyNOA/DALLAFEN/TALREVAN/ProviderDocumentSelector.ascx"
            ViewData("FamilyID") = parentID
            ViewData("FamilyNOAID") = id
            ViewData("ViewURL") = viewURL

            ViewData("DALLAFEN_CCRS_provider_AssignedDocuments") = _FamilyNOARepository.ProviderOtherDocuments(id, True)
            ViewData("DALLAFEN_TALREVAN_provider_UnassignedDocuments") = _FamilyNOARepository.ProviderOtherDocuments(id, False)

            Return View(viewURL)
        End Function

        ''' <summary>
        ''' Saves the provider (docType 0) or participant (any other value) documents assigned to an
        ''' ST110A checklist, then renders the view path posted with the form.
        ''' </summary>
        <HttpPost()>
        Function Update_DALLAFEN_TALREVAN_ST110A_Documents(ByVal parentID As Integer, ByVal id As Integer, ByVal form As FormCollection, ByVal docType As Integer) As ActionResult

            ViewData("FamilyID") = parentID
            ViewData("FamilyNOAID") = id

            ' The lists shown are loaded before the update, so the rendered selector reflects the
            ' state before this save.
            If docType = 0 Then
                ViewData("DALLAFEN_CCRS_provider_AssignedDocuments") = _FamilyNOARepository.ProviderOtherDocuments(id, True)
                ViewData("DALLAFEN_TALREVAN_provider_UnassignedDocuments") = _FamilyNOARepository.ProviderOtherDocuments(id, False)
            Else
                ViewData("DALLAFEN_CCRS_participant_AssignedDocuments") = _FamilyNOARepository.participantOtherDocuments(id, True)
                ViewData("DALLAFEN_TALREVAN_participant_UnassignedDocuments") = _FamilyNOARepository.participantOtherDocuments(id, False)

            End If

            Dim FamilyNOA As New FamilyNOA
            Dim assignedDocuments As String() = New String() {}

            ' With no assigned_documents field, the update receives an empty array.
            If form("assigned_documents") IsNot Nothing Then
                assignedDocuments = form("assigned_documents").Split(",")
            End If

            Try
                ' Update assigned documents
                FamilyNOA = _FamilyNOARepository.Find(id)

                ' Provider and participant documents are saved through separate repository calls,
                ' selected by the same docType test.
                If docType = 0 Then
                    _FamilyNOARepository.UpdateProviderDocuments(id, assignedDocuments, parentID)
                Else
                    _FamilyNOARepository.UpdateParticipantDocuments(id, assignedDocuments, parentID)

                End If

                ' The documents are already saved when this path check runs, so a 400 here leaves
                ' the update in place.
                Dim viewURL As String = form.GetValue("ViewURL").AttemptedValue
                If Not IsNOAViewPath(viewURL) Then
                    Return New HttpStatusCodeResult(400)
                End If
                Return View(viewURL)
            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                ' On error the action's default view is rendered with the exception text.
                Return View()
            End Try
        End Function

        ''' <summary>
        ''' Accepts only view paths inside the FamilyNOA views folder, so a posted ViewURL cannot
        ''' pick a view outside it.
        ''' </summary>
        Private Function IsNOAViewPath(ByVal viewPath As String) As Boolean
            Const root As String = "~/Areas/CaseManagement/Views/FamilyNOA"
            ' Empty paths and any path containing ".." are refused outright, so a path that starts
            ' inside the folder cannot climb out of it.
            If String.IsNullOrEmpty(viewPath) OrElse viewPath.Contains("..") Then
                Return False
            End If
            ' The match ignores case, and a "/" is required after the root. A sibling folder such
            ' as FamilyNOAOld therefore fails, while
            ' ~/Areas/CaseManagement/Views/FamilyNOA/DALLAFEN/TALREVAN/ST1-12.ascx passes.
            Return viewPath.Equals(root, StringComparison.OrdinalIgnoreCase) OrElse
                viewPath.StartsWith(root & "/", StringComparison.OrdinalIgnoreCase)
        End Function

        'TALREVAN ST1-06 Begins
        Public Sub setValidation_TALREVAN_ST106_Denied()
            '' validate ZIP code 
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateZipCode("ProviderZipCode", "You must enter a 5 or 9 digit zipcode."))
            ' This and the other set-validation methods follow one rule. If an earlier step in
            ' this request already stored a client-rule list, all of the validator's current
            ' client rules are appended to it; otherwise the validator's list itself is stored.
            ' ViewData holds the list as Object, so AddRange is late-bound.
            If ViewData("ClientSideValidations") IsNot Nothing Then
                ViewData("ClientSideValidations").AddRange(Validator.ClientSideValidations)
            Else
                ViewData("ClientSideValidations") = Validator.ClientSideValidations
            End If
        End Sub

        Public Sub setValidation_TALREVAN_ST106_Termination()
            ' The LastDayOfService check is added on top of whatever this request's validator
            ' already holds.
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("LastDayOfService", "You must enter a 5 or 9 digit zipcode."))
            If ViewData("ClientSideValidations") IsNot Nothing Then
                ViewData("ClientSideValidations").AddRange(Validator.ClientSideValidations)
            Else
                ViewData("ClientSideValidations") = Validator.ClientSideValidations
            End If
        End Sub
#End Region

        ''' <summary>
        ''' Adds the default-format checks for the chosen action. Actions not listed add none, but
        ''' still merge the validator's rules into ViewData.
        ''' </summary>
        Sub setValidationsForActionForm_FormatDefault(ByVal selectedAction As String)
            If selectedAction = "InitialApproval" Then
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "The service start date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("EndDate", "The approval end date entered is invalid."))
            ElseIf selectedAction = "Terminated" Then
                ' Terminated checks two dates and the referral agency phone.
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("AuthorizationExpiring12MonthEffectiveDate", "The 12-month authorization end date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("ProgramTransferEffectiveDate", "The child care transfer date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidatePhone("ReferralAgencyTelephone", "A valid phone number is required. Please enter a 10-digit phone number starting with area code."))
            ElseIf selectedAction = "Change" Then
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "The start date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "The stop date entered is invalid."))
                ' Change and PaymentChange add the same four checks: start and stop dates plus
                ' numeric old and new rates.
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNumeric("RateOld", "You must enter a numeric value for old rate field."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNumeric("RateNew", "You must enter a numeric value for new rate rate field."))
            ElseIf selectedAction = "Denied" Then
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("ChildSpecialNeedProofRequestDate", "The proof date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidatePhone("ReferralAgencyTelephone", "A valid phone number is required. Please enter a 10-digit phone number starting with area code."))
            ElseIf selectedAction = "Determination" Then
                ' Determination checks two dates and the referral phone number.
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("EffectiveDate_Action", "The effective date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("AdditionInformationFrom", "The additional information date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidatePhone("RequestRefferedPhoneNumber", "A valid phone number is required. Please enter a 10-digit phone number starting with area code."))
            ElseIf selectedAction = "PaymentChange" Then
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "The start date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "The stop date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNumeric("RateOld", "You must enter a numeric value for old rate field."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNumeric("RateNew", "You must enter a numeric value for new rate rate field."))
            End If
            If ViewData("ClientSideValidations") IsNot Nothing Then
                ViewData("ClientSideValidations").AddRange(Validator.ClientSideValidations)
            Else
                ViewData("ClientSideValidations") = Validator.ClientSideValidations
            End If

        End Sub
        ''' <summary>
        ''' Adds the TALREVAN-format checks for the chosen action. DisplayActionForm and
        ''' UpdateAction call this for formats 8 and 11.
        ''' </summary>
        Sub setValidationsForActionForms_FormatTALREVAN(ByVal selectedAction As String)
            If selectedAction = "InitialApproval" Then
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "The start date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "The stop date entered is invalid."))
                ' StopDate must fall on or after StartDate.
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "The stop date must be on or after start date."))
            ElseIf selectedAction = "PaymentChange" Then
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "The start date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "The stop date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("EndDate", "The stop date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNumeric("RateOld", "You must enter a numeric value for old rate field."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNumeric("RateNew", "You must enter a numeric value for new rate rate field."))
                ' For PaymentChange the range runs from StartDate to EndDate, while StopDate only
                ' has to be a valid date.
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("StartDate", "EndDate", "The stop date must be on or after start date."))
            ElseIf selectedAction = "Referral" Then
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("InitialDueDate", "The due date entered is invalid."))
                ' InitialDueDate is both format-checked and required.
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("InitialDueDate", "The due date must have a date."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("VacancyDate", "The vancancy date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidatePhone("PhoneNumber", "A valid phone number is required. Please enter a 10-digit phone number starting with area code."))
            ElseIf selectedAction = "Denied" Or selectedAction = "Change" Or selectedAction = "ReqRcpt" Then
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("EffectiveDate_Action", "The effective date entered is invalid."))
            ElseIf selectedAction = "Terminated" Then
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("EffectiveDate_Action", "The effective date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("ForwardedDate", "The forwarded date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidatePhone("AgencyPhoneNumber", "A valid phone number is required. Please enter a 10-digit phone number starting with area code."))
            ElseIf selectedAction = "ReqChange" Then
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidatePhone("AgencyPhoneNumber", "A valid phone number is required. Please enter a 10-digit phone number starting with area code."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateZipCode("AgencyZipCode", "You must enter a 5 or 9 digit zipcode."))
            ElseIf selectedAction = "Checklist" Then
                ' The checklist only checks the coordinator phone, the field whose default
                ' DisplayActionForm formats.
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidatePhone("GainCoordinatorPhoneNo", "A valid phone number is required. Please enter a 10-digit phone number starting with area code."))
            End If
            If ViewData("ClientSideValidations") IsNot Nothing Then
                ViewData("ClientSideValidations").AddRange(Validator.ClientSideValidations)
            Else
                ViewData("ClientSideValidations") = Validator.ClientSideValidations
            End If
        End Sub

        ''' <summary>
        ''' Adds the ELRATIA-format checks. InitialApproval and PaymentChange match the TALREVAN
        ''' rules, and Terminated checks only ForwardedDate.
        ''' </summary>
        Sub setValidationsForActionForms_FormatELRATIA(ByVal selectedAction As String)
            If selectedAction = "InitialApproval" Then
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "The start date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "The stop date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "The stop date must be on or after start date."))
            ElseIf selectedAction = "PaymentChange" Then
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "The start date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "The stop date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("EndDate", "The stop date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNumeric("RateOld", "You must enter a numeric value for old rate field."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNumeric("RateNew", "You must enter a numeric value for new rate rate field."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("StartDate", "EndDate", "The stop date must be on or after start date."))
            ElseIf selectedAction = "Terminated" Then
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("ForwardedDate", "The effective date entered is invalid."))
            End If
            If ViewData("ClientSideValidations") IsNot Nothing Then
                ViewData("ClientSideValidations").AddRange(Validator.ClientSideValidations)
            Else
                ViewData("ClientSideValidations") = Validator.ClientSideValidations
            End If
        End Sub

        ''' <summary>
        ''' Adds the ZENROVEX-format checks for the six actions that DisplayActionForm and
        ''' UpdateAction handle under format 10.
        ''' </summary>
        Sub setValidationsForActionForms_FormatZENROVEX(ByVal selectedAction As String)
            If selectedAction = "InitialApproval" Then
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("ApplicationDate", "The Application date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("CaliforniaStatePreschoolDate", "The California State Preschool date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("AlternativePaymentDate", "The Alternative Payment date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("CalWORKsStage3Date", "The CalWORKsStage3 date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("GeneralChildCareDate", "The General ChildCare date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("CalWORKsStage2Date", "The CalWORKsStage2 date entered is invalid."))
                ' FamilyFeeEffectiveDate is checked as a date here, as it is in the Change and
                ' Recertification branches.
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("FamilyFeeEffectiveDate", "The Previous Family income has to be a dollar amount."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateCurrency("FirstFamilyPayment", "The First Family Payment has to be a dollar amount."))
            ElseIf selectedAction = "Change" Then
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("ChangeEffectiveDate", "The Change Effective date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("FamilyFeeEffectiveDate", "The Family Fee Effective date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("ScheduleEffectiveDate", "The Schedule Effective date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("LimitedServiceStartDate", "The Limited Start date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("LimitedServiceStopDate", "The Limited Stop date entered is invalid."))
                ' LimitedServiceStopDate must not come before LimitedServiceStartDate.
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("LimitedServiceStartDate", "LimitedServiceStopDate", "The Limited Service Stop Date has to be on of after the Stop Date."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNumeric("CurrentFamilySize", "The Current Family Size has to be a numeric value."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNumeric("PreviousFamilySize", "The Previous Family Size has to be numeric value."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateCurrency("PreviousFamilyIncome", "The Previous Family income has to be a dollar amount."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateCurrency("CurrentFamilyIncome", "The Current Family income has to be a dollar amount."))
            ElseIf selectedAction = "Recertification" Then
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("RecertificationEffectiveDate", "The Recertification Effective date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("FamilyFeeEffectiveDate", "The Family Fee Effective date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNumeric("CurrentFamilySize", "The Current Family Size has to be a numeric value."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNumeric("PreviousFamilySize", "The Previous Family Size has to be numeric value."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateCurrency("PreviousFamilyIncome", "The Previous Family income has to be a dollar amount."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateCurrency("CurrentFamilyIncome", "The Current Family income has to be a dollar amount."))
            ElseIf selectedAction = "DelinquentFee" Then
                ' DelinquentFee checks the termination date, up to eight birth dates (DOB1 to
                ' DOB8) and three currency amounts.
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("TerminationDate", "The Termination date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB1", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB2", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB3", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB4", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB5", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB6", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB7", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB8", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateCurrency("FamileFeeRateFullTime", "The Current Full Time rate has to be a dollar amount."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateCurrency("FamileFeeRatePartTime", "The Previous Family income has to be a dollar amount."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateCurrency("TotalAmountUnpaid", "The Current Family income has to be a dollar amount."))
            ElseIf selectedAction = "Denied" Then
                ' Denied checks the application date and the same eight birth-date fields.
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("ApplicationDate", "The Application date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB1", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB2", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB3", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB4", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB5", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB6", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB7", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB8", "The BirthDate entered in invalid"))
            ElseIf selectedAction = "Terminated" Then
                ' Terminated checks the termination date and the same eight birth-date fields.
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("TerminationDate", "The Termination date entered is invalid."))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB1", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB2", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB3", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB4", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB5", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB6", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB7", "The BirthDate entered in invalid"))
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("DOB8", "The BirthDate entered in invalid"))
            End If
            ' Merges into ViewData the same way as the other set-validation methods.
            If ViewData("ClientSideValidations") IsNot Nothing Then
                ViewData("ClientSideValidations").AddRange(Validator.ClientSideValidations)
            Else
                ViewData("ClientSideValidations") = Validator.ClientSideValidations
            End If
        End Sub


    End Class
End Namespace

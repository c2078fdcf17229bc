' Serves the provider record pages of the case-management area. Before every action,
' OnActionExecuting resolves the provider id from the route or query string, builds a per-user
' data repository and a provider repository for that id, and registers it as the primary
' repository. It also fills shared ViewData such as sub-form rights, client-side rules and
' red-flag status. Tab actions then load the provider through that repository, fall back to a
' blank Provider when the lookup throws, and render a view. POST actions bind a fixed whitelist of
' form fields, swap in the tab's validator and save, while several GET actions return JSON for
' lookups, duplicate checks and rate-book choices.
Imports System.Web.Mvc
Imports CAREData
Imports System.Web.UI

Namespace CAREWeb.Areas.CaseManagement.Controllers
    ''' <summary>
    ''' Generic show, create, update and delete come from EntityController(Of Provider). The
    ''' overrides here mostly set CustomPropertyObjectName to ProviderInformationForm or adjust the
    ''' posted form before handing off to the base implementation.
    ''' </summary>
    Public Class ProviderController
        Inherits EntityController(Of Provider)

        ''' <summary>
        ''' Bound to the provider id that OnActionExecuting resolves, and replaced on every request
        ''' before any action runs, so actions use it without a Nothing check.
        ''' </summary>
        Private ProviderRepository As ProviderRepository
        ''' <summary>
        ''' These four repositories are created only on demand, by the actions that need them
        ''' (duplicate tax-ID check, schedule validation, rate book), so they stay Nothing for most
        ''' requests.
        ''' </summary>
        Private FamilyRepository As FamilyRepository
        Private ChildRepository As ChildRepository
        Private ScheduleRepository As ScheduleRepository
        Private RateBookRepository As RateBookRepository
        ''' <summary>
        ''' Rules accumulate on this one instance: OnActionExecuting adds the provider-ID rules, and
        ''' ShowSearch or ShowProviderTrustline append their own. Those search views therefore
        ''' receive both sets.
        ''' </summary>
        Public Validator As CriteriaValidator = New CriteriaValidator

        ''' <summary>
        ''' Runs before every action and builds the state all actions rely on: the repositories,
        ''' success messages, security rights and shared ViewData. The base OnActionExecuting is
        ''' called last, so it sees everything already prepared.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            ' A new entity context is created per request and passed the signed-in user name along
            ' with it.
            CAREDataRepository = New CAREDataRepository(New CAREEntities, User.Identity.Name)
            ' CInt of a missing route value (Nothing) gives 0, so 0 here means the route carried
            ' no id.
            Dim providerId = CInt(filterContext.RouteData.Values.Item("id"))

            ' Falls back to an id parameter in the query string. If that is also absent,
            ' CInt(Nothing) again gives 0 and the repository is built for id 0.
            If providerId = 0 Then
                providerId = CInt(filterContext.HttpContext.Request.QueryString.Item("id"))
            End If
            ' Find, RedFlagStatus and the validation sets used by the actions all come from this
            ' id-scoped repository.
            ProviderRepository = CAREDataRepository.ProviderRepository(providerId)
            ' Registers this repository as the primary one for the inherited create, update and
            ' show paths, and adds its provider rule set as a validator.
            SetPrimaryRepository(ProviderRepository)
            AddValidator(ProviderRepository.ProviderValidations)
            ' Used by the inherited CRUD actions. UpdateSuccessMessage is also reused as the
            ' notice in General, UpdateCharacteristics and UpdateTrustline.
            CreateSuccessMessage = "The provider record was successfully created."
            DeleteSuccessMessage = "The provider record was successfully deleted."
            UpdateSuccessMessage = "The provider record was successfully updated."

            'Get security access
            Dim PropertyList = New List(Of String)
            ' Names of the sub-forms whose access rights the provider views need.
            ' FindAllObjectRights looks them all up in one call, and the result is stored under
            ' SubFormSecurity so each tab can decide what to show.
            PropertyList.Add("ProviderForm")
            PropertyList.Add("ClassroomForm")
            PropertyList.Add("ProviderStatusForm")
            PropertyList.Add("ProviderOnScheduleForm")
            PropertyList.Add("ProviderDocumentForm")
            PropertyList.Add("ProviderLaserficheDocumentForm")
            PropertyList.Add("ProviderRMRForm")
            PropertyList.Add("Provider_subProgramsForm")
            PropertyList.Add("Provider_subRatebookForm")
            PropertyList.Add("Provider_subNonOperationalDaysForm")
            PropertyList.Add("Provider_subTrustlineForm")
            PropertyList.Add("ProviderComplianceForm")
            PropertyList.Add("ProviderPaymentAlertsForm")
            PropertyList.Add("ProviderDirectDepositNotificationForm")
            PropertyList.Add("ProviderATSLoginForm")
            PropertyList.Add("ProviderCommunicationForm")
            PropertyList.Add("ProviderNOAReport")

            ViewData("SubFormSecurity") = CAREDataRepository.SecurityRepository.FindAllObjectRights(PropertyList)

            ' Reads the SaveDataNotification system option for the unsaved-data warning;
            ' DefaultIfEmpty substitutes 0 when the option comes back empty.
            ViewData("UnsavedDataWarningOpt") = DefaultIfEmpty(New DatabaseUtilities(ProviderRepository.Entities.Connection).GetSystemOption("SaveDataNotification"), CInt(0))

            ' These rules back the provider-ID lookup box. ClientSideValidations turns the list
            ' into client rules stored in ViewData, and Add, Characteristics and
            ' UpdateCharacteristics later extend that stored list with AddRange rather than
            ' replacing it.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("ProviderID", "You must enter a provider ID"))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("ProviderID", "A valid provider ID is required."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            Dim PreviousControllerID As Integer = CInt(Session("PreviousID"))

            ' RedFlagStatus is written to ViewData only when true, so it is absent otherwise. A
            ' missing entry compares as False in Show's checks.
            Dim RedFlagStatus As Boolean = ProviderRepository.RedFlagStatus(providerId)
            If RedFlagStatus = True Then ViewData("RedFlagStatus") = True
            ViewData("UserAgent") = Request.Headers("User-Agent")
            ViewData("UserName") = (User.Identity.Name)
            MyBase.OnActionExecuting(filterContext)
        End Sub
        ''' <summary>
        ''' Called by the inherited create and update paths. It binds only the listed
        ''' main-information fields onto the provider, so any other posted field cannot change the
        ''' record. Names go into the member PropertyList, not the local of the same name in
        ''' OnActionExecuting.
        ''' </summary>
        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object
            Dim Provider As Provider = entityRecord
            PropertyList.Add("Name")
            PropertyList.Add("PayeeName")
            PropertyList.Add("PaymentTechnician")
            PropertyList.Add("Contact")
            PropertyList.Add("ProviderTypeID")
            PropertyList.Add("SpecialistID")
            PropertyList.Add("Category")
            PropertyList.Add("Address1")
            PropertyList.Add("Address2")
            PropertyList.Add("City")
            PropertyList.Add("State")
            PropertyList.Add("ZipCode")
            PropertyList.Add("CountyID")
            PropertyList.Add("MailAddress1")
            PropertyList.Add("MailAddress2")
            PropertyList.Add("MailCity")
            PropertyList.Add("MailState")
            PropertyList.Add("MailFIPSCountyID")
            PropertyList.Add("MailZipCode")
            PropertyList.Add("Phone")
            PropertyList.Add("Extension")
            PropertyList.Add("CellPhone")
            PropertyList.Add("AddSMS")
            PropertyList.Add("Fax")
            PropertyList.Add("Email")
            PropertyList.Add("NativeLanguageID")
            PropertyList.Add("AccreditationStatusID")
            PropertyList.Add("QRISParticipationStatusID")
            PropertyList.Add("AlternativeProviderID")
            PropertyList.Add("BankAccountNumber")
            PropertyList.Add("BankTransitNumber")
            ' InitialSave is in the list so the True that Create writes into the form is bound
            ' onto a new record.
            PropertyList.Add("InitialSave")

            ' TryUpdateModel returns False when a bound value fails model validation. Both
            ' branches return the same object, because Provider and entityRecord refer to one
            ' instance, which may already hold some of the bound values.
            If TryUpdateModel(Provider, PropertyList.ToArray, form.ToValueProvider) Then
                Return Provider
            Else
                Return entityRecord
            End If
        End Function
        ''' <summary>
        ''' Supplies the id for a new record from GetNextID, keyed by "ProviderID".
        ''' </summary>
        Public Overrides Function GetNewID() As Integer
            Return GetNextID("ProviderID")
        End Function
        ''' <summary>
        ''' Decides whether to show the main information page or send the user to the Status tab. A
        ''' Nothing PreviousController in session always redirects to Status.
        ''' </summary>
        Public Overrides Function Show(ByVal id As Integer) As ActionResult
            Dim PreviousController As String = CStr(Session("PreviousController"))
            If Not PreviousController Is Nothing Then
                ' If the session says the user came from "Provider" or "Home" and the provider is
                ' red-flagged, the user goes to Status. For example, "Provider" with a red flag
                ' goes to Status, "Provider" without one shows normally, and any other controller
                ' name shows normally even with a red flag.
                If CBool(ViewData("RedFlagStatus") = True) And PreviousController.Equals("Provider") Then
                    Return RedirectToAction("Status", "Provider", New With {.ID = id})
                ElseIf CBool(ViewData("RedFlagStatus") = True) And PreviousController.Equals("Home") Then
                    Return RedirectToAction("Status", "Provider", New With {.ID = id})
                Else
                    ' Tells the base Show which custom-property form to load. The option read next
                    ' is passed to the view unchanged.
                    Me.CustomPropertyObjectName = "ProviderInformationForm"
                    ViewData("ProviderDisableNotificationOfCopyMainAddress") = CAREDataRepository.GetSystemOption("ProviderDisableNotificationOfCopyMainAddress")
                    Return MyBase.Show(id)
                End If
            Else
                Return RedirectToAction("Status", "Provider", New With {.ID = id})
            End If
        End Function
        ''' <summary>
        ''' Before delegating, hyphens are stripped from both ZIP fields, so a ZIP+4 entered as
        ''' 12345-6789 is posted as 123456789.
        ''' </summary>
        Public Overrides Function Create(ByVal form As FormCollection) As ActionResult
            'If a Zip Code has a '-' in the zip code, remove it before proceeding
            form("ZipCode") = form("ZipCode").Replace("-", "")
            form("MailZipCode") = form("MailZipCode").Replace("-", "")
            ' New records start with InitialSave set. Characteristics loads custom properties with
            ' the flag True while it is set, and UpdateCharacteristics clears it on the first
            ' save.
            form("InitialSave") = True

            Me.CustomPropertyObjectName = "ProviderInformationForm"
            Return MyBase.Create(form)
        End Function
        ''' <summary>
        ''' Same custom-property form name as Create and Show, then the inherited update does the
        ''' binding (via BindModel) and saving.
        ''' </summary>
        Public Overrides Function Update(ByVal id As Integer, ByVal form As FormCollection) As ActionResult
            Me.CustomPropertyObjectName = "ProviderInformationForm"
            Return MyBase.Update(id, form)
        End Function
        ''' <summary>
        ''' Builds the blank add form. Custom properties for the information form are loaded first,
        ''' so their client-side rules and hidden fields exist before they are read below.
        ''' </summary>
        Public Overrides Function Add() As ActionResult
            ProviderRepository.CustomPropertiesValidations.GetCustomProperties("ProviderInformationForm", True)
            Me.CustomPropertyObjectName = "ProviderInformationForm"
            Dim valList As New List(Of CAREData.ModelValidation.ValidationBase)
            valList.AddRange(ProviderRepository.ProviderValidations.ClientSideValidations())
            valList.AddRange(ProviderRepository.CustomPropertiesValidations.ClientSideValidations())
            ' Appends to the list OnActionExecuting stored, so the provider-ID rules stay
            ' alongside the provider and custom-property rules.
            ViewData("ClientSideValidations").AddRange(valList)
            ViewData("HiddenFields") = ProviderRepository.CustomPropertiesValidations.HiddenFields()
            ViewData("ProviderDisableNotificationOfCopyMainAddress") = CAREDataRepository.GetSystemOption("ProviderDisableNotificationOfCopyMainAddress")

            ViewData("Mode") = "Add"
            Dim entityRecord As Provider
            Try
                ' A validation error while creating the new entity still renders the form, with a
                ' plain Provider and the errors. Any other error sends the user to Show instead.
                entityRecord = ProviderRepository.[New]
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ProviderRepository)
                entityRecord = New Provider
            Catch ex As Exception
                ProcessSystemError(ex)
                Return RedirectToAction("Show")
            End Try
            Return View(entityRecord)
        End Function
        ''' <summary>
        ''' Handles the provider-ID jump box by reading which tab the user was on from the referring
        ''' URL, then redirecting to that same tab for the requested provider.
        ''' </summary>
        <System.Web.Mvc.HttpPost()>
        Public Function LookupID(ByVal providerID As Integer) As ActionResult
            Dim viewname As String
            Dim urlList() As String = Request.UrlReferrer.Segments
            ' The second-to-last segment is the action name. For example, a referrer of
            ' /CaseManagement/Provider/Documents/42 has segments ending "Documents/" and "42", so
            ' viewname becomes "Documents". An action such as "UpdateTrustline" becomes
            ' "Trustline" once "Update" is removed.
            viewname = urlList(urlList.Length - 2)
            viewname = viewname.Replace("/", "")
            viewname = viewname.Replace("Update", "")
            ' Referrers whose action segment reads Provider or Add have no tab to return to, so
            ' they go to Show.
            If viewname = "Provider" Or viewname = "Add" Then
                viewname = "Show"
            End If
            Dim origProviderID As Integer = 0

            ' The last segment is the id of the provider currently on screen when it is numeric;
            ' otherwise origProviderID stays 0.
            If IsNumeric(urlList(urlList.Length - 1).Replace("/", "")) Then
                origProviderID = CInt(urlList(urlList.Length - 1).Replace("/", ""))
            End If
            Try
                Dim p = ProviderRepository.Find(providerID)
                ' A found record with ID 0 means no match. The redirect then returns to the
                ' original provider, and a notice explains why.
                If p.ID = 0 Then
                    providerID = origProviderID
                    DisplayNotice("The provider you searched for was not found.")
                End If
                ' A red-flagged provider is sent to Status only when the user switches to a
                ' different provider, so re-entering the current id keeps the current tab.
                If ProviderRepository.RedFlagStatus(p.ID) = True And Not origProviderID = p.ID Then
                    viewname = "Status"
                End If
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ProviderRepository)
            Catch ex As Exception
                ProcessSystemError(ex)
            End Try
            ' Errors are reported through the base helpers, but the redirect still happens, using
            ' whatever viewname and providerID had been reached.
            Return RedirectToAction(viewname, New With {.ID = providerID})
        End Function
        ''' <summary>
        ''' Returns, as JSON, the provider's red-flag entries for the StartDate to StopDate period
        ''' and the message from the schedule repository's inactive-provider check. It also returns
        ''' a code for how an inactive provider should be handled.
        ''' </summary>
        <System.Web.Mvc.HttpGet()>
        Public Function ValidateProvider(ByVal id As Integer, ByVal StartDate As Nullable(Of Date),
                                          ByVal StopDate As Nullable(Of Date)) As JsonResult
            ' The schedule repository is built on first use with id 0, only to run the
            ' inactive-provider check.
            If ScheduleRepository Is Nothing Then ScheduleRepository = CAREDataRepository.ScheduleRepository(0)
            Dim ErrorText = ""
            ' Ends as -1 when an exception stopped the checks and 0 when the inactive check
            ' returned no message. Otherwise it holds the InactiveProviderValidation system
            ' option, or 0 if that option is empty.
            Dim myError = -1
            Dim provider As Provider
            Dim redflag As List(Of String)
            Dim validateError As String

            Try
                provider = ProviderRepository.Find(id)
                redflag = ProviderRepository.RedFlagStatusForSchedule(id, StartDate, StopDate)
                validateError = ScheduleRepository.ValidateInactiveProvider(id, StartDate, StopDate, 0)
                If validateError <> "" Then
                    myError = DefaultIfEmpty(CAREDataRepository.GetSystemOption("InactiveProviderValidation"), CInt(0))
                Else
                    myError = 0
                End If
            Catch ex As Exception
                ErrorText = ex.Message
            End Try
            ' The same code is sent under both invalidPVOption and inactiveProviderOptions.
            ' pvHasType is true only when the provider was found and has a ProviderType.
            Return Json(New With {.redFlagStatus = redflag, .invalidPvMsg = validateError, .invalidPVOption = myError,
                                  .inactiveProviderOptions = myError, .[error] = ErrorText, .pvHasType = (Not provider Is Nothing AndAlso Not provider.ProviderType Is Nothing)}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Returns the provider's name, phone and both addresses as one projected row, plus the
        ''' display names of its type and native language.
        ''' </summary>
        <System.Web.Mvc.HttpGet()>
        Public Function LookupName(ByVal id As Integer) As JsonResult
            Dim provider = ProviderRepository.Find(id)

            ' Only the listed columns are selected, so fields such as TaxID and the bank numbers
            ' never reach the JSON. FirstOrDefault yields Nothing when no row has this id.
            Dim ExactMatchResult = (From e In CAREDataRepository.Entities.Providers
                                   Where e.ID = id
                                   Select e.Name, e.Phone, e.Address1, e.Address2, e.City, e.State, e.ZipCode, e.MailAddress1, e.MailAddress2, e.MailCity, e.MailState, e.MailZipCode,
                                                e.ProviderTypeID).FirstOrDefault()
            ' Related names come from the entity Find returned. Each is guarded, so a missing type
            ' or language becomes null in the JSON.
            Dim ProviderType = If(provider.ProviderType IsNot Nothing, provider.ProviderType.Name, Nothing)
            Dim NativeLanguage = If(provider.NativeLanguage IsNot Nothing, provider.NativeLanguage.Name, Nothing)

            Return Json(New With {.providers = ExactMatchResult, .providerType = ProviderType, .NativeLanguage = NativeLanguage}, JsonRequestBehavior.AllowGet)
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function LookupName_NOA(ByVal id As Integer) As JsonResult
            Dim ExactMatchResult = (From e In CAREDataRepository.Entities.Providers
                                   Where e.ID = id
                                   Select e.Name, e.Phone, e.Address1, e.Address2, e.City, e.State, e.ZipCode, e.MailAddress1, e.MailAddress2, e.MailCity, e.MailState, e.MailZipCode,
                                                e.ProviderTypeID).FirstOrDefault()
            Return Json(ExactMatchResult, JsonRequestBehavior.AllowGet)
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function ShowSearch() As ActionResult
            ' The ZIP and phone rules for the search criteria are added to a validator that
            ' already holds the provider-ID rules from OnActionExecuting.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateZipCode("CriteriaZipCode_Provider", "You must enter a 5 or 9 digit zipcode."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidatePhone("CriteriaPhoneNumber_Provider", "You must enter a valid phone number."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidatePhone("CriteriaCellPhoneNumber_Provider", "You must enter a valid cell phone number."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            Return View("_Search")
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function ShowProviderTrustline() As ActionResult
            ' The numeric rules for the trustline search criteria are appended the same way as in
            ' ShowSearch.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNumeric("SecondaryID", "You must enter a numeric value for Secondary ID."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNumeric("Criteria_ProviderID", "You must enter a numeric value for Provider ID."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            Return View("_Search_Trustline")
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function Search_Trustline(ByVal providerID As Integer?, ByVal SecondaryID As String,
                              ByVal ProviderName As String, ByVal CaseNumber As String) As ActionResult
            ' Criteria go straight to the repository, and ToList runs the query here, so the
            ' partial gets a materialized list.
            Dim providers = ProviderRepository.Search_TrustLine(providerID, SecondaryID, ProviderName, CaseNumber).ToList()
            Return View("_SearchResult_Trustline", providers)
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function Search(ByVal providerID As Integer?, ByVal providerName As String, ByVal payeeName As String, ByVal APID As String, ByVal taxID As String,
            ByVal licenseNumber As String, ByVal phoneNumber As String, ByVal CellPhoneNumber As String, ByVal Email As String, ByVal streetAddress As String, ByVal city As String,
                ByVal state As String, ByVal zipCode As String, ByVal denied As Short) As ActionResult
            ' providerName is supplied twice, and the trailing Boolean arguments and the
            ' repository's UserID are fixed values. ToList runs the query before the results
            ' partial renders.
            Dim providers = ProviderRepository.Search(providerID, providerName, payeeName, APID, taxID, licenseNumber, phoneNumber, CellPhoneNumber, Email, streetAddress, state, city, zipCode, denied, providerName, False, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, ProviderRepository.UserID).ToList()
            Return View("_SearchResults", providers)
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function Classroom(ByVal id As Integer) As ActionResult
            ' Viewbase Required Data
            Dim provider As Provider
            ' Any error is swallowed: the view gets a blank Provider and no notice is shown.
            Try
                provider = ProviderRepository.Find(id)
            Catch ex As Exception
                provider = New Provider()
            End Try
            Return View(provider)
        End Function
        ''' <summary>
        ''' Renders the children partial. includeChildMode and includeScheduleMode default to 2 and
        ''' go straight to ProviderRepository.Children as its filters.
        ''' </summary>
        <System.Web.Mvc.HttpGet()>
        Public Function Children_Detail(ByVal id As Integer?, Optional includeChildMode As Integer = 2, Optional includeScheduleMode As Integer = 2) As ActionResult
            ' Viewbase Required Data
            Try
                ' Find is called only so that access or validation errors surface through the base
                ' helpers; its result is discarded.
                ProviderRepository.Find(id)
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ProviderRepository)
                Dim notUsed As New Provider()
            Catch ex As Exception
                ProcessSystemError(ex)
                Dim notUsed As New Provider()
            End Try

            Dim children As List(Of Provider_Child)
            Try
                children = ProviderRepository.Children(id, includeChildMode, includeScheduleMode)
                ' parentId is set only when the children load succeeds.
                ViewData("parentId") = id
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ProviderRepository)
                children = New List(Of Provider_Child)()
            Catch ex As Exception
                ProcessSystemError(ex)
                children = New List(Of Provider_Child)()
            End Try

            Return View("_ProviderChildren", children)
        End Function
        ''' <summary>
        ''' For the full children tab, the inactive child and schedule filters start from the
        ''' DefaultValue of the ChildInactiveFilter and ScheduleInactiveFilter custom properties, or
        ''' 0 when a property is missing. The chosen values also go to ViewData, so the filter
        ''' controls open in that state.
        ''' </summary>
        <System.Web.Mvc.HttpGet()>
        Public Function Children(ByVal id As Integer?) As ActionResult
            ' Viewbase Required Data
            Dim provider As Provider
            Try
                provider = ProviderRepository.Find(id)
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ProviderRepository)
                provider = New Provider()
            Catch ex As Exception
                ProcessSystemError(ex)
                provider = New Provider()
            End Try
            Try
                Dim inactiveChildFilter As Integer = 0
                ' GetCustomProperty returns Nothing when the property has no value, which keeps
                ' the 0 default. A stored value of, say, 1 becomes the child filter passed to
                ' Children below.
                Dim tmp = ProviderRepository.CustomPropertiesValidations.GetCustomProperty(Nothing, "ChildInactiveFilter", "DefaultValue")
                If Not tmp Is Nothing Then
                    inactiveChildFilter = CType(tmp, Integer)
                End If

                Dim inactiveScheduleFilter As Integer = 0
                tmp = ProviderRepository.CustomPropertiesValidations.GetCustomProperty(Nothing, "ScheduleInactiveFilter", "DefaultValue")
                If Not tmp Is Nothing Then
                    inactiveScheduleFilter = CType(tmp, Integer)
                End If

                ViewData("Children") = ProviderRepository.Children(id, inactiveChildFilter, inactiveScheduleFilter)
                ViewData("ChildInactiveFilter") = inactiveChildFilter
                ViewData("ScheduleInactiveFilter") = inactiveScheduleFilter
                ViewData("parentId") = id
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ProviderRepository)
                ' On failure the tab still renders, with an empty children list and the error
                ' shown through the base helpers.
                ViewData("Children") = New List(Of Child)()
            Catch ex As Exception
                ProcessSystemError(ex)
                ViewData("Children") = New List(Of Child)()
            End Try

            Return View(provider)
        End Function
        ''' <summary>
        ''' Custom properties for the information form are loaded with the flag True while
        ''' InitialSave is still set, and False once the characteristics have been saved. Their
        ''' client-side rules and the characteristics rules are then appended to the list from
        ''' OnActionExecuting.
        ''' </summary>
        <System.Web.Mvc.HttpGet()>
        Public Function Characteristics(ByVal id As Integer) As ActionResult
            Dim valList As New List(Of CAREData.ModelValidation.ValidationBase)

            Dim provider As Provider
            Try
                provider = ProviderRepository.Find(id)

                If provider.InitialSave = True Then
                    ProviderRepository.CustomPropertiesValidations.GetCustomProperties("ProviderInformationForm", True)
                Else
                    ProviderRepository.CustomPropertiesValidations.GetCustomProperties("ProviderInformationForm", False)
                End If
                valList.AddRange(ProviderRepository.CustomPropertiesValidations.ClientSideValidations())
                valList.AddRange(ProviderRepository.ProviderCharacteristicsValidations.ClientSideValidations())
                ViewData("ClientSideValidations").AddRange(valList)
            Catch
                ' Any failure, including one from the custom-property loading, gives a blank
                ' Provider without a notice.
                provider = New Provider()
            End Try
            Return View(provider)
        End Function
        ''' <summary>
        ''' Has no verb attribute, so it answers any HTTP method. Validation and system errors are
        ''' reported before the blank Provider is shown.
        ''' </summary>
        Function Contact(ByVal id As Integer?) As ActionResult
            ' Viewbase Required Data
            Dim provider As Provider
            Try
                provider = ProviderRepository.Find(id)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ProviderRepository)
                provider = New Provider
            Catch ex As Exception
                ProcessSystemError(ex)
                provider = New Provider
            End Try
            Return View(provider)
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function Reminder(ByVal id As Integer) As ActionResult
            ' Viewbase Required Data
            Dim provider As Provider
            Try
                ' Like the other simple tabs, a failed lookup shows a blank Provider silently.
                provider = ProviderRepository.Find(id)
            Catch
                provider = New Provider()

            End Try
            Return View(provider)
        End Function
        ''' <summary>
        ''' query is a comma-separated list of filter values for the documents view. Nothing
        ''' compares equal to "" in VB, so a missing query also takes the blank branch.
        ''' </summary>
        <System.Web.Mvc.HttpGet()>
        Public Function Documents(ByVal id As Integer?, Optional ByVal query As String = Nothing) As ActionResult
            If query <> "" Then
                ViewData("query") = query.Split(",")
            Else
                ' The blank default has three empty entries, so the view can read indexes 0 to 2
                ' without a query.
                ViewData("query") = New String() {"", "", ""}
            End If

            ' parentId holds the raw id, which may be Nothing.
            ViewData("parentId") = id

            ' Viewbase Required Data
            Dim provider As Provider
            Try
                provider = ProviderRepository.Find(id)
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ProviderRepository)
                provider = New Provider()
            Catch ex As Exception
                ProcessSystemError(ex)
                provider = New Provider()
            End Try
            Return View(provider)
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function GAIN(ByVal id As Integer) As ActionResult
            ' Viewbase Required Data
            Dim provider As Provider
            Try
                ' Errors are swallowed and a blank Provider is rendered.
                provider = ProviderRepository.Find(id)
            Catch
                provider = New Provider()
            End Try
            Return View(provider)
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function Garnishments(ByVal id As Integer) As ActionResult
            ' Viewbase Required Data
            Dim provider As Provider
            Try
                ' Same silent fallback to a blank Provider as GAIN.
                provider = ProviderRepository.Find(id)
            Catch
                provider = New Provider()
            End Try
            Return View(provider)
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function General(ByVal id As Integer) As ActionResult
            ' Cleared here, unlike Show, Add and Update, which set it to ProviderInformationForm.
            CustomPropertyObjectName = Nothing
            ' Viewbase Required Data
            Dim provider As Provider
            ' The enrollment count is computed before the try block, so an exception from it is
            ' not caught by this action.
            Dim currentEnrollmentCount As Integer = ProviderRepository.CurrentEnrollment(id)

            SetClientSideValidations()

            ' Rights for the tax ID, accounts-payable ID and bank data let the view restrict those
            ' fields. The POST handler rebuilds the same ViewData, because it renders the view
            ' directly.
            Dim accessList = New List(Of String)
            accessList.Add("ProviderTaxID")
            ViewData("TaxIDRights") = CAREDataRepository.SecurityRepository.FindAllObjectRights(accessList).FirstOrDefault()
            ViewData("AccPayableID") = CAREDataRepository.SecurityRepository.FindObjectRights("ProviderAPID")
            ViewData("BankAccRights") = CAREDataRepository.SecurityRepository.FindObjectRights("ProviderBankDataForm")
            ViewData("CurrentEnrollment") = currentEnrollmentCount
            Try
                provider = ProviderRepository.Find(id)
            Catch
                provider = New Provider()

            End Try
            Return View(provider)
        End Function
        ''' <summary>
        ''' Saves the General tab: only the listed fields are bound, then the record is updated with
        ''' the general-tab rule set.
        ''' </summary>
        <System.Web.Mvc.HttpPost()>
        Public Function General(ByVal id As Integer, ByVal form As FormCollection) As ActionResult
            Dim propertyList = New List(Of String)
            propertyList.Add("Description")
            propertyList.Add("APID")
            propertyList.Add("TaxID")
            propertyList.Add("TermNotices")
            propertyList.Add("ServiceStartDate")
            propertyList.Add("ServiceStopDate")
            propertyList.Add("SubsidyStartDate")
            propertyList.Add("SubsidyStopDate")
            propertyList.Add("ContractDate")
            propertyList.Add("ClassificationID")
            propertyList.Add("RMRDescriptionID")
            propertyList.Add("DataTransferID")
            propertyList.Add("MaximumEnrollment")
            propertyList.Add("VacationsAllowed")
            propertyList.Add("Denied")
            propertyList.Add("DenialDate")
            propertyList.Add("ReasonClosed")
            propertyList.Add("ZENROVEXPayment")
            propertyList.Add("Stage1Payment")
            propertyList.Add("DirectDeposit")
            propertyList.Add("DirectDepositAccountTypeID")
            propertyList.Add("DirectDepositStartDate")
            propertyList.Add("DirectDepositStopDate")
            propertyList.Add("BankTransitNumber")
            propertyList.Add("BankAccountNumber")
            propertyList.Add("RemittanceDeliveryTypeID")
            propertyList.Add("AddressCode")

            SetClientSideValidations()
            Dim currentEnrollmentCount As Integer = ProviderRepository.CurrentEnrollment(id)
            ViewData("CurrentEnrollment") = currentEnrollmentCount

            Dim accessList = New List(Of String)
            accessList.Add("ProviderTaxID")
            ViewData("TaxIDRights") = CAREDataRepository.SecurityRepository.FindAllObjectRights(accessList).FirstOrDefault()
            ViewData("AccPayableID") = CAREDataRepository.SecurityRepository.FindObjectRights("ProviderAPID")
            ViewData("BankAccRights") = CAREDataRepository.SecurityRepository.FindObjectRights("ProviderBankDataForm")

            Dim provider As Provider
            Try
                ' The lookup goes through the base controller's RepositoryInterface, and errors
                ' are reported against PrimaryRepository.
                provider = RepositoryInterface.Find(id)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                ' CancelValidation is raised only around New, so security validation does not
                ' block building the placeholder record. It is lowered straight after, so later
                ' calls are checked again.
                PrimaryRepository.SecurityValidations.CancelValidation = True
                provider = RepositoryInterface.New
                PrimaryRepository.SecurityValidations.CancelValidation = False
            Catch ex As Exception
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                provider = RepositoryInterface.New
                PrimaryRepository.SecurityValidations.CancelValidation = False
            End Try

            ' When binding fails, the posted values are discarded and a blank new Provider is
            ' rendered instead.
            If TryUpdateModel(provider, propertyList.ToArray, form.ToValueProvider) Then
                Try
                    ' The tab-specific rule set is installed as PrimaryValidator before Update, so
                    ' the save is checked against the general-tab rules.
                    ProviderRepository.PrimaryValidator = ProviderRepository.ProviderGeneralValidations
                    RepositoryInterface.Update(provider)
                    ' The record is re-read after saving so the view shows the stored values.
                    provider = ProviderRepository.Find(id)
                    DisplayNotice(UpdateSuccessMessage)
                Catch ex As ModelValidation.ModelValidationException
                    ' On a validation failure the bound but unsaved values stay in the model, so
                    ' the user can correct them; the message also feeds the error summary.
                    ViewData("ErrorSummary") = ex.Message
                    ProcessValidationErrors(ex, PrimaryRepository)
                End Try
            Else
                PrimaryRepository.SecurityValidations.CancelValidation = True
                provider = RepositoryInterface.New
                PrimaryRepository.SecurityValidations.CancelValidation = False
            End If

            Return View(provider)
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function LaserficheDocuments(ByVal id As Integer?, Optional ByVal query As String = Nothing) As ActionResult
            ' Handles query and parentId the same way as Documents, including the three-slot blank
            ' default.
            If query <> "" Then
                ViewData("query") = query.Split(",")
            Else
                ViewData("query") = New String() {"", "", ""}
            End If

            ViewData("parentId") = id
            ' Viewbase Required Data
            Dim provider As Provider
            Try
                provider = ProviderRepository.Find(id)
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ProviderRepository)
                provider = New Provider()
            Catch ex As Exception
                ProcessSystemError(ex)
                provider = New Provider()
            End Try

            Return View(provider)
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function LogNotes(ByVal id As Integer, Optional ByVal query As String = Nothing) As ActionResult
            ' The blank default here has two slots, not three, and the program list is added for
            ' the notes view.
            If query <> "" Then
                ViewData("query") = query.Split(",")
            Else
                ViewData("query") = New String() {"", ""}
            End If

            ' Viewbase Required Data
            Dim provider As Provider
            Try
                provider = ProviderRepository.Find(id)
            Catch
                provider = New Provider()
            End Try
            ViewData("Programs") = CAREDataRepository.Programs
            Return View(provider)
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function NonOperationalDays(ByVal id As Integer?, Optional ByVal query As String = Nothing) As ActionResult
            ' Same two-slot query default as LogNotes; a failed lookup renders a blank Provider
            ' silently.
            If query <> "" Then
                ViewData("query") = query.Split(",")
            Else
                ViewData("query") = New String() {"", ""}
            End If

            Dim provider As Provider
            Try
                provider = ProviderRepository.Find(id)
            Catch
                provider = New Provider()
            End Try
            Return View(provider)
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function Programs(ByVal id As Integer) As ActionResult
            ' Viewbase Required Data
            Dim provider As Provider
            Try
                provider = ProviderRepository.Find(id)

                ' These two lists feed the program assignment control. UpdatePrograms posts back
                ' the assigned ids.
                ViewData("AssignedPrograms") = ProviderRepository.AssignedPrograms(id)
                ViewData("UnassignedPrograms") = ProviderRepository.UnassignedPrograms(id)

            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ProviderRepository)
                provider = New Provider
            Catch ex As Exception
                ProcessSystemError(ex)
                provider = New Provider
            End Try

            Return View(provider)
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function PaymentAlert(ByVal id As Integer) As ActionResult
            ' Viewbase Required Data
            Dim provider As Provider
            Try
                provider = ProviderRepository.Find(id)
            Catch
                provider = New Provider()

            End Try
            Return View(provider)
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function DirectDeposit(ByVal id As Integer) As ActionResult
            ' Viewbase Required Data
            Dim provider As Provider
            Try
                provider = ProviderRepository.Find(id)
            Catch
                provider = New Provider()

            End Try
            Return View(provider)
        End Function
        ''' <summary>
        ''' Prepares the rate-book dropdowns: the descriptions of the provider's rate book, the
        ''' first description that has an effective date as the selected one, and that description's
        ''' effective dates.
        ''' </summary>
        <System.Web.Mvc.HttpGet()>
        Public Function RateBook(ByVal id As Integer) As ActionResult
            Dim provider As Provider
            Try
                provider = ProviderRepository.Find(id)
                Dim key1
                Dim key2
                Dim effectiveDate
                ' A provider without a rate book uses id 0, so both branches request the
                ' descriptions of rate book 0 when RateBookID is Nothing. Only the branch with a
                ' rate book loads effective dates.
                Dim rateBookId = DefaultIfEmpty(provider.RateBookID, 0)
                If RateBookRepository Is Nothing Then RateBookRepository = CAREDataRepository.RateBookRepository

                If provider.RateBookID IsNot Nothing Then
                    key1 = RateBookRepository.RateBookDetail_Description(CInt(rateBookId), 0)
                    key2 = RateBookRepository.FindDescriptionWithEffectiveDate(CInt(rateBookId))
                    ' Example: if key2 is {7, 9}, description 7 is selected and its effective
                    ' dates are loaded for the provider's rate book. An empty key2 gives an empty
                    ' date list and a selected id of 0.
                    If key2.count > 0 Then
                        effectiveDate = RateBookRepository.RateBook_EffectiveDate(CInt(key2(0)), CInt(rateBookId), 0)
                    Else
                        effectiveDate = New List(Of SelectListItem)
                    End If
                Else
                    key1 = RateBookRepository.RateBookDetail_Description(CInt(rateBookId), 0)
                    key2 = RateBookRepository.FindDescriptionWithEffectiveDate(CInt(rateBookId))
                    effectiveDate = New List(Of SelectListItem)
                End If
                ViewData("SelectedDescriptionID") = If(key2.count > 0, key2(0), 0)
                ViewData("Description") = key1
                ViewData("EffectiveDate") = effectiveDate
            Catch ex As Exception
                Dim message = ex.Message
                DisplayNotice(message)
                provider = New Provider()
            End Try

            Return View(provider)
        End Function
        <System.Web.Mvc.HttpPost()>
        Public Function RateBook(ByVal id As Integer?, ByVal form As FormCollection) As ActionResult
            ' RateBookID may arrive comma-joined when the field is posted more than once. Only the
            ' first part is used.
            Dim value = form("RateBookID").Split(",")
            Dim provider As Provider
            Try
                provider = ProviderRepository.Find(id)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ProviderRepository)
                provider = New Provider()
                Return View(provider)
            Catch ex As Exception
                ProcessSystemError(ex)
                provider = New Provider()
                Return View(provider)
            End Try
            ' Examples: "12,12" stores 12. "" splits to a single empty entry, so it stores
            ' Nothing, which clears the rate book.
            provider.RateBookID = If(value.Length > 0 AndAlso value(0) <> "", CInt(value(0)), CType(Nothing, Integer?))
            ProviderRepository.UpdateRateBook(provider)
            If RateBookRepository Is Nothing Then RateBookRepository = CAREDataRepository.RateBookRepository

            ' The description list is read back for the saved rate book, using 0 when it was
            ' cleared. The effective dates follow the first description's
            ' RateBookDetailDescriptionID.
            ViewData("Description") = RateBookRepository.RateBookDetail_Description(If(provider.RateBookID, 0), 0)
            If ViewData("Description").Count > 0 Then
                ViewData("EffectiveDate") = RateBookRepository.RateBook_EffectiveDate(CInt(ViewData("Description")(0).RateBookDetailDescriptionID), provider.RateBookID, 0)
            Else
                ViewData("EffectiveDate") = New List(Of SelectListItem)
            End If
            Return View(provider)
        End Function
        ''' <summary>
        ''' Saves a rate-book choice from the client and echoes back selectedDescriptionID and
        ''' RateBookID, so the client can restore its selection. If the lookup fails, the same
        ''' values come back with the error message and nothing is saved.
        ''' </summary>
        Function SaveRateBook(ByVal id As Integer, ByVal RateBookID As Integer?, ByVal SelectedDescriptionID As Integer) As JsonResult
            Dim provider As Provider
            Try
                provider = ProviderRepository.Find(id)
            Catch ex As Exception
                provider = New Provider()
                Return Json(New With {.selectedDescriptionID = SelectedDescriptionID, .RateBookID = RateBookID, .[error] = ex.Message}, JsonRequestBehavior.AllowGet)
            End Try
            ' A Nothing RateBookID is written as-is, which clears the provider's rate book.
            provider.RateBookID = RateBookID
            ProviderRepository.UpdateRateBook(provider)
            If RateBookRepository Is Nothing Then RateBookRepository = CAREDataRepository.RateBookRepository
            Return Json(New With {.selectedDescriptionID = SelectedDescriptionID, .RateBookID = RateBookID}, JsonRequestBehavior.AllowGet)
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function RequestForDocumentation(ByVal id As Integer) As ActionResult
            ' Viewbase Required Data
            Dim provider As Provider
            Try
                provider = ProviderRepository.Find(id)
            Catch
                provider = New Provider()

            End Try
            Return View(provider)
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function Status(ByVal id As Integer) As ActionResult
            ' Viewbase Required Data
            Dim provider As Provider
            Try
                ' This is the tab Show and LookupID redirect to for red-flagged providers; a
                ' failed lookup renders a blank Provider.
                provider = ProviderRepository.Find(id)
            Catch
                provider = New Provider()

            End Try
            Return View(provider)
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function Trustline(ByVal id As Integer) As ActionResult

            SetClientSideValidations()

            ' The DatePacketGiven system option, or 0 when empty, goes to the view as the number
            ' of days to add.
            ViewData("DatePacketGivenDaysToAdd") = DefaultIfEmpty(New DatabaseUtilities(ProviderRepository.Entities.Connection).GetSystemOption("DatePacketGiven"), 0)
            ' Viewbase Required Data
            Dim provider As Provider
            Try
                provider = ProviderRepository.Find(id)
            Catch
                provider = New Provider()

            End Try
            Return View(provider)
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function TrustLineCaseNumberListing(ByVal ProviderID As Integer) As ActionResult
            ' The list's count is also placed in ViewData for the partial.
            Dim TrustLineCaseNumberList = ProviderRepository.TrustLineCaseNumberListing(ProviderID)
            ViewData("Count") = TrustLineCaseNumberList.Count
            Return View("_TrustLineCaseNumberListing", TrustLineCaseNumberList)
        End Function
        <System.Web.Mvc.HttpPost()>
        Public Function UpdateCharacteristics(ByVal id As Integer, ByVal form As FormCollection) As ActionResult
            Dim propertyList = New List(Of String)
            propertyList.Add("LicCapInf")
            propertyList.Add("LicenseNoInfant")
            propertyList.Add("LicCapPS")
            propertyList.Add("LicenseNoPreSchool")
            propertyList.Add("LicCapSA")
            propertyList.Add("LicenseNoSchool")
            propertyList.Add("LicCapFCC")
            propertyList.Add("LicenseNoFCC")
            propertyList.Add("DateUpdated")
            propertyList.Add("AgesFrom")
            propertyList.Add("AgesFromMonths")
            propertyList.Add("AgesTo")
            propertyList.Add("AgesToMonths")
            propertyList.Add("LicenseDate")
            propertyList.Add("SchoolAgeOption")
            propertyList.Add("HoursFrom")
            propertyList.Add("HoursTo")
            propertyList.Add("MondayHoursFrom")
            propertyList.Add("MondayHoursTo")
            propertyList.Add("TuesdayHoursFrom")
            propertyList.Add("TuesdayHoursTo")
            propertyList.Add("WednesdayHoursFrom")
            propertyList.Add("WednesdayHoursTo")
            propertyList.Add("ThursdayHoursFrom")
            propertyList.Add("ThursdayHoursTo")
            propertyList.Add("FridayHoursFrom")
            propertyList.Add("FridayHoursTo")
            propertyList.Add("SaturdayHoursFrom")
            propertyList.Add("SaturdayHoursTo")
            propertyList.Add("SundayHoursFrom")
            propertyList.Add("SundayHoursTo")
            propertyList.Add("HoursMonday")
            propertyList.Add("HoursTuesday")
            propertyList.Add("HoursWednesday")
            propertyList.Add("HoursThursday")
            propertyList.Add("HoursFriday")
            propertyList.Add("HoursSaturday")
            propertyList.Add("HoursSunday")
            propertyList.Add("Hours24")
            propertyList.Add("HoursFlex")
            propertyList.Add("NonTraditionalHours")
            propertyList.Add("AgencyOwnedCenter")
            propertyList.Add("InHomeCare")
            propertyList.Add("SectarianCare")
            propertyList.Add("FCCNetwork")
            propertyList.Add("SpanishSpeaking")
            propertyList.Add("HoldPayments")
            propertyList.Add("AbsenceCharge")
            propertyList.Add("Purge")
            propertyList.Add("FRPMSite")
            propertyList.Add("ICReport")
            propertyList.Add("NativeLanguageID")
            propertyList.Add("Paperless")
            propertyList.Add("ReceiveTextMessages")
            propertyList.Add("InitialSave")
            Dim provider As Provider

            ' The client-side rules are appended before the lookup, so every return path renders
            ' them.
            Dim valList As New List(Of CAREData.ModelValidation.ValidationBase)
            valList.AddRange(ProviderRepository.ProviderCharacteristicsValidations.ClientSideValidations())
            ViewData("ClientSideValidations").AddRange(valList)

            Try
                provider = RepositoryInterface.Find(id)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                provider = RepositoryInterface.New
                PrimaryRepository.SecurityValidations.CancelValidation = False
                Return View("Characteristics", provider)
            Catch ex As Exception
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                provider = RepositoryInterface.New
                PrimaryRepository.SecurityValidations.CancelValidation = False
                Return View("Characteristics", provider)
            End Try
            ' InitialSave is cleared before binding. Because it is also in the bound list, a
            ' posted InitialSave value would override this.
            provider.InitialSave = False

            If TryUpdateModel(provider, propertyList.ToArray, form.ToValueProvider) Then
                Try
                    ' Characteristics rules replace the primary validator before Update, as
                    ' General does with its own set.
                    ProviderRepository.PrimaryValidator = ProviderRepository.ProviderCharacteristicsValidations
                    RepositoryInterface.Update(provider)
                    DisplayNotice(UpdateSuccessMessage)
                    Return RedirectToAction("Characteristics", New With {.ID = id})
                Catch ex As ModelValidation.ModelValidationException
                    ViewData("ErrorSummary") = ex.Message
                    ProcessValidationErrors(ex, PrimaryRepository)
                    Return View("Characteristics", provider)
                End Try
            Else
                PrimaryRepository.SecurityValidations.CancelValidation = True
                provider = RepositoryInterface.New
                PrimaryRepository.SecurityValidations.CancelValidation = False
                Return View("Characteristics", provider)
            End If

        End Function
        <System.Web.Mvc.HttpPost()>
        Public Function UpdatePrograms(ByVal id As Integer, ByVal form As FormCollection) As ActionResult
            ' Starts as an empty array, so a post with no assigned_programs field passes an empty
            ' list to UpdatePrograms.
            Dim programList = New String() {}

            ' The lists are loaded before saving, so an error re-render of Programs has them. They
            ' show the state from before this save.
            ViewData("AssignedPrograms") = ProviderRepository.AssignedPrograms(id)
            ViewData("UnassignedPrograms") = ProviderRepository.UnassignedPrograms(id)
            If Not form("assigned_programs") Is Nothing Then
                programList = form("assigned_programs").Split(",")
            End If
            Dim provider As Provider
            Try
                ProviderRepository.UpdatePrograms(id, programList)
                Return RedirectToAction("Programs", New With {.ID = id})
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ProviderRepository)
                provider = New Provider
                ' Only the ID is set on the placeholder, so the re-rendered Programs view still
                ' refers to this provider.
                provider.ID = id
            Catch ex As Exception
                ProcessSystemError(ex)
                provider = New Provider
                provider.ID = id
            End Try
            Return View("Programs", provider)

        End Function
        <System.Web.Mvc.HttpPost()>
        Public Function UpdateTrustline(ByVal id As Integer, ByVal form As FormCollection) As ActionResult
            Dim propertyList = New List(Of String)
            propertyList.Add("SecondaryID")
            propertyList.Add("DatePacketGiven")
            propertyList.Add("TrustlinePacketDueDate")
            propertyList.Add("TrustlineResultID")
            propertyList.Add("TrustlineResultDate")
            propertyList.Add("TrustlineApproval")
            propertyList.Add("TrustlineReAppDate")
            propertyList.Add("TrustlineReturnedForCorrectionDate")
            propertyList.Add("TrustlineForwardToDOJDate")
            propertyList.Add("TrustlineReturnedDate")
            propertyList.Add("CaseNumber")
            propertyList.Add("TrustlineSpecialistID")
            propertyList.Add("TrustlineNotes")

            SetClientSideValidations()

            Dim provider As Provider
            Try
                provider = RepositoryInterface.Find(id)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                provider = RepositoryInterface.New
                PrimaryRepository.SecurityValidations.CancelValidation = False
                Return View("Trustline", provider)
            Catch ex As Exception
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                provider = RepositoryInterface.New
                PrimaryRepository.SecurityValidations.CancelValidation = False
                Return View("Trustline", provider)
            End Try
            ' The binding result is kept, and the denial rule below runs on the bound values
            ' before the result is checked.
            Dim boolResult As Boolean = TryUpdateModel(provider, propertyList.ToArray, form.ToValueProvider)
            ' TrustlineResultID is nullable, so each comparison gives Nothing when it is empty.
            ' Nothing Or Nothing is Nothing, which If treats as False. A result id of 3 or 4 marks
            ' the provider denied, with the denial date copied from the trustline result date.
            Dim trustlineApprovalByGENDER As Boolean? = provider.TrustlineResultID = 3
            Dim trustlineApprovalBIOLOGICAL As Boolean? = provider.TrustlineResultID = 4
            If trustlineApprovalByGENDER Or trustlineApprovalBIOLOGICAL Then
                provider.Denied = True
                provider.DenialDate = provider.TrustlineResultDate
            End If

            If boolResult Then
                Try
                    ProviderRepository.PrimaryValidator = ProviderRepository.ProviderTrustlineValidations
                    ' Unlike the other tabs, the update goes through ProviderRepository.Update
                    ' with the "TrustLine" argument, after the trustline rule set is installed.
                    ProviderRepository.Update(provider, "TrustLine")
                    DisplayNotice(UpdateSuccessMessage)
                    Return RedirectToAction("Trustline", New With {.ID = id})
                Catch ex As ModelValidation.ModelValidationException
                    ViewData("ErrorSummary") = ex.Message
                    ProcessValidationErrors(ex, PrimaryRepository)
                    Return View("Trustline", provider)
                End Try
            Else
                ' When binding fails, the posted values are discarded and a blank record is
                ' rendered, as in General.
                PrimaryRepository.SecurityValidations.CancelValidation = True
                provider = RepositoryInterface.New
                PrimaryRepository.SecurityValidations.CancelValidation = False
                Return View("Trustline", provider)
            End If

        End Function
        ''' <summary>
        ''' Has no verb attribute, so it answers any HTTP method. Errors are reported before a blank
        ''' Provider is shown.
        ''' </summary>
        Public Function ATSLogins(ByVal id As Integer?) As ActionResult
            ' Viewbase Required Data
            Dim provider As Provider
            Try
                provider = ProviderRepository.Find(id)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ProviderRepository)
                provider = New Provider
            Catch ex As Exception
                ProcessSystemError(ex)
                provider = New Provider
            End Try
            Return View(provider)
        End Function

        ''' <summary>
        ''' Returns the encoded form of the entered password for the client to keep; nothing is
        ''' saved here. Len(Nothing) is 0, so an empty or missing password returns an empty string.
        ''' </summary>
        <System.Web.Mvc.HttpPost()>
        Public Function UpdatePassword(ByVal Password As String) As JsonResult
            Dim newPassword = ""
            If Len(Password) > 0 Then
                newPassword = Global.CAREWeb.Utilities.StrEncode(Password, 1, 1, True)
            End If

            Return Json(New With {
                .encryptedPassword = newPassword
            }, JsonRequestBehavior.AllowGet)
        End Function

        <System.Web.Mvc.HttpGet()>
        Public Function CheckForDuplicateBankAccountNumber(bankAccountNumber As String, providerID As Integer) As JsonResult
            Dim sameBankAccount As New List(Of CAREData.Provider)
            Dim validBool As Boolean = False
            Dim duplicateProviderMessage As String = ""

            ' An empty account number skips the lookup, so the response reports no duplicate.
            If bankAccountNumber <> "" Then
                sameBankAccount = ProviderRepository.FindByBankAccountNumber(bankAccountNumber, providerID)
            End If
            If sameBankAccount.Count > 0 Then
                For Each provider In sameBankAccount
                    duplicateProviderMessage = duplicateProviderMessage & "<br><br>" & String.Format("Provider {0} (ID {1}) has the same bank account number.", Server.HtmlEncode(provider.Name), provider.ID)
                Next
                validBool = True
            End If

            Return Json(New With {
                .isDuplicate = validBool,
                .message = duplicateProviderMessage
            }, JsonRequestBehavior.AllowGet)
        End Function
        <System.Web.Mvc.HttpGet()>
        Public Function CheckForDuplicateTaxID(ProviderTaxID As String, ProviderID As Integer) As JsonResult
            ' The family and child repositories are built on first use with id 0, used only for
            ' the SSN lookups below.
            If FamilyRepository Is Nothing Then FamilyRepository = CAREDataRepository.FamilyRepository(0)
            If ChildRepository Is Nothing Then ChildRepository = CAREDataRepository.ChildRepository(0)

            Dim duplicateTaxIDFamily As New List(Of CAREData.Family)
            Dim duplicateTaxIDProvider As New List(Of CAREData.Provider)
            Dim duplicateTaxIDChild As New List(Of CAREData.Child)
            Dim validBool As Boolean = False
            Dim duplicateFamilyMessage As String = ""

            ' The tax ID is compared with family primary SSNs, other providers' tax IDs and child
            ' SSNs. ProviderID goes only to the provider lookup; the other two pass 0.
            If ProviderTaxID <> "" Then
                duplicateTaxIDFamily = FamilyRepository.FindByPrimarySSN(ProviderTaxID, 0)
                duplicateTaxIDProvider = ProviderRepository.FindByTaxID(ProviderTaxID, ProviderID)
                duplicateTaxIDChild = ChildRepository.FindBySSN(ProviderTaxID, 0)
            End If
            ' Messages build up in the order families, providers, children. For example, if family
            ' 5 and child 8 match, message is "<br><br>Family ID 5 …<br><br>Child ID 8 …" and
            ' isDuplicate is True.
            If duplicateTaxIDFamily.Count > 0 Then
                For Each family In duplicateTaxIDFamily
                    duplicateFamilyMessage = duplicateFamilyMessage & "<br><br>" & String.Format("Family ID {0} has an SSN matching the provider's Tax ID.", family.ID)
                Next
                validBool = True
            End If
            If duplicateTaxIDProvider.Count > 0 Then
                For Each provider In duplicateTaxIDProvider
                    duplicateFamilyMessage = duplicateFamilyMessage & "<br><br>" & String.Format("Provider ID {0} has the same provider Tax ID.", provider.ID)
                Next
                validBool = True
            End If
            If duplicateTaxIDChild.Count > 0 Then
                For Each child In duplicateTaxIDChild
                    duplicateFamilyMessage = duplicateFamilyMessage & "<br><br>" & String.Format("Child ID {0} has an SSN matching the provider's Tax ID.", child.ID)
                Next
                validBool = True
            End If

            Return Json(New With {
                .isDuplicate = validBool,
                .message = duplicateFamilyMessage
            }, JsonRequestBehavior.AllowGet)
        End Function
        ''' <summary>
        ''' Holds an open list of rules. Callers append rules and read ClientSideValidations for the
        ''' view, and Validate runs each rule against the form data it is given.
        ''' </summary>
        Public Class CriteriaValidator
            Inherits CAREData.ModelValidation.ValidatorBase
            Implements CAREData.ModelValidation.ICustomEntityValidator(Of Object)

            ''' <summary>
            ''' Keeps the data passed to the most recent Validate call.
            ''' </summary>
            Public FormData As Object

            Public Sub New()
                MyBase.New()
                ' Starts with an empty rule list, so callers can add rules right after
                ' construction.
                Validations = New List(Of CAREData.ModelValidation.ValidationBase)
            End Sub
            ''' <summary>
            ''' Every rule runs even after one fails. IsValid is only ever set to False here, so
            ''' once a rule fails it stays False for this instance, and the result otherwise depends
            ''' on IsValid's starting value in the base class.
            ''' </summary>
            Public Function Validate(ByRef FormData As Object) As Boolean Implements CAREData.ModelValidation.ICustomEntityValidator(Of Object).Validate
                Me.FormData = FormData
                For Each rule In Validations
                    If Not rule.Validate(Me.FormData) Then
                        IsValid = False
                    End If
                Next
                Return IsValid
            End Function
        End Class
    End Class
End Namespace

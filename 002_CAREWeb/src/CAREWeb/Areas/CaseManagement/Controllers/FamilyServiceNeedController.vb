' Serves the web pages that create, edit, copy, list and delete a family's service needs, along
' with each need's contact rows and weekly schedule. Every request first passes through
' OnActionExecuting, which builds the data repository for the signed-in user and for the parent
' family taken from the route, then fills shared view data that later actions rely on. Create,
' Update and CopySchedule bind posted fields onto a need through BindModel and save it. They then
' hand the same form to SaveContactInfo and SaveScheduleInfo, which read numbered row fields whose
' usable upper bound comes from LastRowIndex. Validation failures arrive as
' ModelValidationException and are turned into view messages or redirects, not error pages.
Imports System.Linq
Imports System.Web.Mvc
Imports CAREData.ModelValidation
Imports CAREWeb.Helpers
Imports Newtonsoft.Json

Namespace CAREWeb.Areas.CaseManagement.Controllers


    ''' <summary>
    ''' The base list controller supplies RepositoryInterface, PrimaryRepository, PropertyList,
    ''' InlineStyleListing and the base Edit used here. The repository fields below are filled per
    ''' request rather than once per controller.
    ''' </summary>
    Public Class FamilyServiceNeedController : Inherits EntityListController(Of CAREData.FamilyServiceNeed)
        Private FamilyServiceNeedRepository As CAREData.FamilyServiceNeedRepository
        ''' <summary>
        ''' Created on first use by SaveScheduleInfo with an argument of 0, so it is not scoped by
        ''' the route's parent id.
        ''' </summary>
        Private FamilyServiceNeedScheduleRepository As CAREData.FamilyServiceNeedScheduleRepository
        ''' <summary>
        ''' Created on first use by Add, Edit or SaveContactInfo, likewise with an argument of 0.
        ''' </summary>
        Private FamilyServiceNeedContactRepository As CAREData.FamilyServiceNeedContactsRepository
        ''' <summary>
        ''' Holds extra validations for this request. Add and Edit each append a GradesReceived date
        ''' check to it before reading its client-side rules.
        ''' </summary>
        Public Validator As New CriteriaValidator
        ''' <summary>
        ''' Rows per page for the paginated need lists built by NeedListContent and ListContentPage.
        ''' </summary>
        Private Const pageSize = 5

        ''' <summary>
        ''' Runs before every action and sets up the repositories, validators, messages and view
        ''' data that all actions below depend on.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            Dim parentId = filterContext.RouteData.Values("parentId")
            ' parentId is the raw route value and scopes the need repository to one family. It can
            ' be Nothing when the route carries no parent.
            FamilyServiceNeedRepository = CAREDataRepository.FamilyServiceNeedRepository(parentId)
            SetPrimaryRepository(FamilyServiceNeedRepository)
            CustomPropertyObjectName = "FamilyServiceNeedForm"
            AddValidator(FamilyServiceNeedRepository.FamilyServiceNeedValidations)
            CreateSuccessMessage = "The need status record was successfully created."
            DeleteSuccessMessage = "The need status record was successfully deleted."
            UpdateSuccessMessage = "The need status record was successfully updated."
            ViewData("IndustryType") = FamilyServiceNeedRepository.FamilyIndustries
            ' The view uses this flag to decide whether address and schedule entry is offered for
            ' every need. Create and Update read the same setting to decide whether to save
            ' contacts.
            ViewData("ShowAddressForAllNeed") = FamilyServiceNeedRepository.AllowNeedScheduleForAllNeeds()
            ' The base call comes last so the base class sees the primary repository and
            ' validators configured above.
            MyBase.OnActionExecuting(filterContext)
        End Sub

        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object
            Dim familyserviceneed = DirectCast(entityRecord, CAREData.FamilyServiceNeed)
            ' Only the names listed here are copied by TryUpdateModel. Other posted fields,
            ' including Employment and School, are handled by hand below.
            PropertyList.Add("FamilyID")
            PropertyList.Add("NeedStatusID")
            PropertyList.Add("IndustryTypeID")
            PropertyList.Add("FamilyMemberID")
            PropertyList.Add("ServiceStartDate")
            PropertyList.Add("ServiceStopDate")
            PropertyList.Add("Name")
            PropertyList.Add("Address1")
            PropertyList.Add("Address2")
            PropertyList.Add("City")
            PropertyList.Add("State")
            PropertyList.Add("ZipCode")
            PropertyList.Add("StartDate")
            PropertyList.Add("StopDate")
            PropertyList.Add("GradesReceived")
            PropertyList.Add("Notes")
            Dim retVal As Boolean = TryUpdateModel(Of CAREData.FamilyServiceNeed)(familyserviceneed, PropertyList.ToArray, form.ToValueProvider)
            ' A posted value of 1 sets the flag to 1, and any other value sets it to 0. An
            ' unchecked box therefore clears the flag.
            familyserviceneed.Employment = If(form("Employment") = 1, 1, 0)
            familyserviceneed.School = If(form("School") = 1, 1, 0)
            ' StartDate and StopDate always end up equal to the service dates, overriding anything
            ' posted for them. For example, ServiceStartDate 3/1 posted with StartDate 4/1 leaves
            ' both at 3/1.
            familyserviceneed.StartDate = familyserviceneed.ServiceStartDate
            familyserviceneed.StopDate = familyserviceneed.ServiceStopDate

            ' Both branches return the same object, because familyserviceneed is just entityRecord
            ' cast. retVal only reports whether binding succeeded, and the flag and date
            ' assignments above apply either way.
            If retVal Then
                Return familyserviceneed
            Else
                Return entityRecord
            End If
        End Function
        ''' <summary>
        ''' Prepares the blank entry form, including its client validation rules, its lists and the
        ''' contacts for the new record.
        ''' </summary>
        Public Overrides Function Add(Optional ByVal parentId As Integer = 0) As System.Web.Mvc.ActionResult
            Dim contact As New List(Of CAREData.FamilyServiceNeedContact)
            ' Loads the custom property definitions for the form before the client rules are
            ' gathered, so their validations are included in the merge below.
            FamilyServiceNeedRepository.CustomPropertiesValidations.GetCustomProperties(CustomPropertyObjectName, True)
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("GradesReceived", "A valid date is required."))
            Dim jsValidations As New List(Of CAREData.ModelValidation.ValidationBase)
            ' Client-side rules are merged from three sources: the need validations, the custom
            ' property validations and the local Validator.
            jsValidations.AddRange(FamilyServiceNeedRepository.FamilyServiceNeedValidations.ClientSideValidations)
            jsValidations.AddRange(FamilyServiceNeedRepository.CustomPropertiesValidations.ClientSideValidations)
            jsValidations.AddRange(Validator.ClientSideValidations)
            ViewData("ClientSideValidations") = jsValidations
            ViewData("parentId") = parentId
            ViewData("ParentList") = FamilyServiceNeedRepository.ParentsList(parentId)
            ViewData("NeedList") = CustomNeedList().Content
            ViewData("SecurityRights_Schedule") = CAREDataRepository.SecurityRepository.FindObjectRights("FamilyServiceNeedScheduleForm")
            Try
                Dim retVal = DirectCast(RepositoryInterface.[New](), CAREData.FamilyServiceNeed)
                If FamilyServiceNeedContactRepository Is Nothing Then FamilyServiceNeedContactRepository = CAREDataRepository.FamilyServiceNeedContactsRepository(0)
                ' Contacts are listed by the new record's ID and passed to the view in the same
                ' ViewData key that Edit uses.
                contact = FamilyServiceNeedContactRepository.List(retVal.ID)
                ViewData("Contacts") = contact

                Return View(retVal)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                ' With security validation turned off, the second New call can build a blank
                ' record after the first one raised. The flag stays off for the rest of this
                ' request.
                PrimaryRepository.SecurityValidations.CancelValidation = True
                Dim retVal = RepositoryInterface.[New]
                Return View(retVal)
            End Try
        End Function
        ''' <summary>
        ''' Returns the schedule partial with an empty schedule. parentid is only passed through to
        ''' the view.
        ''' </summary>
        Public Function ScheduleInfo(ByVal parentid As Integer?) As System.Web.Mvc.ActionResult
            Dim retVal = New CAREData.FamilyServiceNeedSchedule

            ViewData("parentid") = parentid
            Return View("_ScheduleInfo", retVal)
        End Function
        ''' <summary>
        ''' Unlike Add, this sends only the local Validator's client rules. The need's contacts are
        ''' read by id before the base Edit renders the record.
        ''' </summary>
        Public Overrides Function Edit(ByVal id As Integer, Optional ByVal parentId As Integer = 0, Optional ByVal url As String = "") As System.Web.Mvc.ActionResult
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("GradesReceived", "A valid date is required."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations
            ViewData("ParentList") = FamilyServiceNeedRepository.ParentsList(parentId)
            ViewData("NeedList") = CustomNeedList().Content
            Dim contact As New List(Of CAREData.FamilyServiceNeedContact)
            If FamilyServiceNeedContactRepository Is Nothing Then FamilyServiceNeedContactRepository = CAREDataRepository.FamilyServiceNeedContactsRepository(0)
            contact = FamilyServiceNeedContactRepository.List(id)
            ViewData("Contacts") = contact
            Return MyBase.Edit(id, parentId, url)
        End Function
        ''' <summary>
        ''' Renders the _CopyNeed partial for an existing need, together with the parent and
        ''' need-status lists.
        ''' </summary>
        Public Function CopyNeed(ByVal id As Integer, Optional ByVal parentId As Integer = 0) As System.Web.Mvc.ActionResult
            Dim retVal = FamilyServiceNeedRepository.Find(id)
            ViewData("ParentList") = FamilyServiceNeedRepository.ParentsList(parentId)
            ViewData("NeedList") = CustomNeedList().Content
            Return View("_CopyNeed", retVal)
        End Function
        Public Function NeedListContent(Optional ByVal parentId As Integer = 0) As System.Web.Mvc.ActionResult
            ViewData("parentId") = parentId
            Try
                ' Despite its name, this holds the number of needs returned and is passed as the
                ' last PaginatedList argument. It stays 0 when List returns Nothing.
                Dim ParentFamilyNeedID As Nullable(Of Integer) = 0
                Dim retVal As List(Of CAREData.FamilyServiceNeed) = FamilyServiceNeedRepository.List(parentId)
                'Add contact for display
                Dim listContact = CAREDataRepository.Entities.FamilyServiceNeed_lstContacts(parentId).ToList
                ViewData("Contacts") = listContact
                If (Not retVal Is Nothing) Then ParentFamilyNeedID = retVal.Count
                ' Always shows page 1. The route values carry Page -1 and the parent id for the
                ' pager, whose links target ListContentPage.
                Dim obj = New PaginatedList(Of CAREData.FamilyServiceNeed)(retVal.AsQueryable, "FamilyServiceNeedSummary", 1, pageSize, 9, "FamilyServiceNeed", "ListContentPage", New With {.Page = -1, .parentID = parentId}, True, ParentFamilyNeedID)
                Return View("ListContent", obj)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                Dim obj As New List(Of CAREData.FamilyServiceNeed)
                ' On any failure, the view gets an empty list so the page still renders after the
                ' error has been recorded.
                Return View("ListContent", obj)
            Catch ex As Exception
                ProcessSystemError(ex)
                'Default some result
                Dim obj As New List(Of CAREData.FamilyServiceNeed)
                Return View("ListContent", obj)
            End Try
        End Function
        ''' <summary>
        ''' Builds the same list as NeedListContent, but for the requested page. It has no exception
        ''' handling, so errors propagate out of this action.
        ''' </summary>
        Public Function ListContentPage(ByVal Page As Nullable(Of Integer), Optional ByVal parentId As Integer = 0) As System.Web.Mvc.ActionResult
            Dim ParentFamilyNeedID As Nullable(Of Integer) = 0
            Dim retVal As List(Of CAREData.FamilyServiceNeed) = FamilyServiceNeedRepository.List(parentId)
            'Add contact for display
            Dim listContact = CAREDataRepository.Entities.FamilyServiceNeed_lstContacts(parentId).ToList
            ViewData("Contacts") = listContact

            ViewData("parentId") = parentId
            If (Not retVal Is Nothing) Then ParentFamilyNeedID = retVal.Count
            Dim obj = New PaginatedList(Of CAREData.FamilyServiceNeed)(retVal.AsQueryable, "FamilyServiceNeedSummary", Page, pageSize, 9, "FamilyServiceNeed", "ListContentPage", New With {.Page = Page, .parentID = parentId}, True, ParentFamilyNeedID)
            Return View("ListContent", obj)
        End Function

        ''' <summary>
        ''' Returns the unpaged list of the family's needs with their contacts. On either kind of
        ''' error, the view receives an empty list instead.
        ''' </summary>
        Public Overrides Function ListContent(Optional ByVal parentId As Integer = 0) As System.Web.Mvc.ActionResult
            ViewData("parentId") = parentId
            Dim retVal As List(Of CAREData.FamilyServiceNeed)
            Try
                retVal = FamilyServiceNeedRepository.List(parentId)
                Dim listContact = CAREDataRepository.Entities.FamilyServiceNeed_lstContacts(parentId).ToList
                ViewData("Contacts") = listContact
                Return View(retVal)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                retVal = New List(Of CAREData.FamilyServiceNeed)
            Catch ex As Exception
                ProcessSystemError(ex)

                retVal = New List(Of CAREData.FamilyServiceNeed)
            End Try
            Return View(retVal)
        End Function

        ''' <summary>
        ''' Request validation is switched off for this action, so posted values containing markup
        ''' reach BindModel.
        ''' </summary>
        <System.Web.Mvc.ValidateInput(False)>
        Public Overrides Function Create(ByVal form As System.Web.Mvc.FormCollection, Optional ByVal parentId As Integer = 0) As System.Web.Mvc.ActionResult
            ViewData("parentId") = parentId
            SetClientSideValidations()
            Dim record As New Object
            Dim CreatedFamilyServiceNeed As CAREData.FamilyServiceNeed
            ' A value of 1 means contacts and schedules are saved for every need, not only for
            ' school or employment needs.
            Dim AllowNeedScheduleForAllNeeds As Integer = FamilyServiceNeedRepository.AllowNeedScheduleForAllNeeds

            Try
                CreatedFamilyServiceNeed = RepositoryInterface.[New]
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                ' Security validation is suspended only for the retry, so a blank record can still
                ' be built. It is switched back on before binding.
                PrimaryRepository.SecurityValidations.CancelValidation = True
                CreatedFamilyServiceNeed = RepositoryInterface.[New]
                PrimaryRepository.SecurityValidations.CancelValidation = False
            End Try

            record = CreatedFamilyServiceNeed
            record = BindModel(record, form)

            ' When binding leaves ID at 0, the hidden ID field from the form is used instead.
            If Not record.ID Is Nothing And record.ID = 0 Then
                record.ID = form("ID")
            End If

            Try
                record = FamilyServiceNeedRepository.Create(DirectCast(record, CAREData.FamilyServiceNeed))
                ' Schedule and contacts are saved only once the need exists, and only for school
                ' or employment needs or for any need when the setting is 1. For example, School
                ' 0, Employment 1 and setting 0 saves them, while all three at 0 skips both.
                If record.ID > 0 And (record.School = True Or record.Employment = True Or AllowNeedScheduleForAllNeeds = 1) Then '' Check Need Status in school or dependent care
                    ' A schedule is added only when HasSchedule is 1. Passing schedule id 0,
                    ' isCopy 0 and mode Add selects the create branch of SaveScheduleInfo.
                    If form("HasSchedule") = 1 Then SaveScheduleInfo(0, record.ID, form, 0, "Add")
                    SaveContactInfo(record.ID, form)
                End If
                DisplayNotice(CreateSuccessMessage)
                ' On success the user is redirected to the new need's Show page, carrying the
                ' parent id.
                Return (RedirectToAction("Show", New With {.id = record.ID, .parentId = parentId}))
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                DisplayNotice(ex.Message)
                ViewData("Error") = ex.Message
                ViewData("ParentList") = FamilyServiceNeedRepository.ParentsList(parentId)
                ViewData("NeedList") = CustomNeedList().Content
                ' The Add view is re-rendered with the bound record so the input is kept. Its
                ' parent and need-status lists are reloaded because this action never set them.
                Return View("Add", record)
            Catch ex As Exception
                ProcessSystemError(ex)
                ViewData("ParentList") = FamilyServiceNeedRepository.ParentsList(parentId)
                ViewData("NeedList") = CustomNeedList().Content
                Return View("Add", record)

            End Try
        End Function
        ''' <summary>
        ''' Request validation is off here too, so markup in posted values is not rejected before
        ''' binding.
        ''' </summary>
        <System.Web.Mvc.ValidateInput(False)>
        Public Overrides Function Update(ByVal id As System.Int32, ByVal form As System.Web.Mvc.FormCollection, Optional ByVal parentId As Integer = 0) As System.Web.Mvc.ActionResult
            ViewData("parentId") = parentId
            SetClientSideValidations()
            ' Copying view data into TempData carries the client validations and parent id to the
            ' page reached by a redirect below.
            ViewData.CopyTo(TempData)
            Dim record As New Object
            Dim EditedFamilyServiceNeed As CAREData.FamilyServiceNeed
            Try
                EditedFamilyServiceNeed = RepositoryInterface.Find(id)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                EditedFamilyServiceNeed = RepositoryInterface.[New]
                PrimaryRepository.SecurityValidations.CancelValidation = False
                ' Non-inline listings go back to the Show page. Inline listings re-render Edit
                ' with a blank record.
                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
                Else
                    Return View("Edit", EditedFamilyServiceNeed)
                End If
            Catch ex As Exception
                ProcessSystemError(ex)

                PrimaryRepository.SecurityValidations.CancelValidation = True
                EditedFamilyServiceNeed = RepositoryInterface.[New]
                PrimaryRepository.SecurityValidations.CancelValidation = False
                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
                Else
                    Return View("Edit", EditedFamilyServiceNeed)
                End If
            End Try
            record = EditedFamilyServiceNeed
            record = BindModel(record, form)

            Try
                record = RepositoryInterface.Update(DirectCast(record, CAREData.FamilyServiceNeed))
                ' The flags are read from EditedFamilyServiceNeed, which BindModel changed in
                ' place, so they reflect the posted School and Employment values. Update saves
                ' contacts only and never calls SaveScheduleInfo.
                If record.ID > 0 And (EditedFamilyServiceNeed.School Or EditedFamilyServiceNeed.Employment Or FamilyServiceNeedRepository.AllowNeedScheduleForAllNeeds = 1) Then
                    SaveContactInfo(record.ID, form)
                End If
                ' The outcome depends on the listing style: a redirect to Show with a notice, or
                ' the Show view rendered inline.
                If InlineStyleListing = False Then
                    DisplayNotice(UpdateSuccessMessage)
                    Return RedirectToAction("Show", New With {.id = record.ID, .parentId = parentId})
                Else
                    Return View("Show", record)
                End If

            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)

                DisplayNotice(ex.Message)
                ViewData("Error") = ex.Message
                ' This parent list uses the record's own family id rather than the route's
                ' parentId.
                ViewData("ParentList") = FamilyServiceNeedRepository.ParentsList(record.familyID)
                ViewData("NeedList") = CustomNeedList().Content
                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = record.ID, .parentId = parentId})
                Else
                    Return View("Edit", record)
                End If

            Catch ex As Exception

                ProcessSystemError(ex)
                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = record.ID, .parentId = parentId})
                Else
                    Return View("Edit", record)
                End If
            End Try
        End Function

        ''' <summary>
        ''' Deletes only on POST. On success the response is just the plain success message text,
        ''' not a page.
        ''' </summary>
        <System.Web.Mvc.HttpPost()>
        Public Overrides Function Delete(ByVal id As System.Int32, Optional ByVal parentId As Integer = 0) As System.Web.Mvc.ActionResult
            SetClientSideValidations()

            ViewData("parentId") = parentId
            Dim deleteFamilyServiceNeed As CAREData.FamilyServiceNeed
            Try
                deleteFamilyServiceNeed = RepositoryInterface.Find(id)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)

                PrimaryRepository.SecurityValidations.CancelValidation = True
                ' If the record cannot be loaded, Show is rendered with a blank record and
                ' security validation switched off.
                Return View("Show", RepositoryInterface.[New])

            End Try
            Try
                FamilyServiceNeedRepository.Delete(deleteFamilyServiceNeed)
                Return Content(DeleteSuccessMessage)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                If InlineStyleListing = False Then
                    DisplayNotice(ex.Message)
                    Return RedirectToAction("ListContent", New With {.parentId = parentId})
                Else
                    ' For inline listings, the family's needs are listed again and the record is
                    ' picked by ID, so Show displays the still-existing need alongside the error.
                    Dim retVal As CAREData.FamilyServiceNeed = FamilyServiceNeedRepository.List(parentId).Find(Function(e) e.ID = deleteFamilyServiceNeed.ID)
                    DisplayNotice(ex.Message)
                    Return View("Show", retVal)
                End If

            End Try

        End Function
        ''' <summary>
        ''' Returns an object with result 1 whatever id is passed.
        ''' </summary>
        Public Function ContactDetails(ByVal id As Integer) As System.Web.Mvc.JsonResult
            Dim obj = New With {.result = 1}
            Return Json(obj)

        End Function
        ''' <summary>
        ''' Replaces an existing need with a new one posted from the copy form. The old need is
        ''' given the posted OldStopDate as its stop date, and the new need gets the status from
        ''' FamilyNeedStatusID and a copied schedule.
        ''' </summary>
        <System.Web.Mvc.ValidateInput(False)>
        <System.Web.Mvc.HttpPost()>
        Public Function CopySchedule(ByVal form As System.Web.Mvc.FormCollection) As System.Web.Mvc.JsonResult
            SetClientSideValidations()

            'copy---------------------------------------------------------------
            Dim record As New Object
            Dim CreatedFamilyServiceNeed As CAREData.FamilyServiceNeed
            Try
                CreatedFamilyServiceNeed = RepositoryInterface.[New]
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                CreatedFamilyServiceNeed = RepositoryInterface.[New]
                PrimaryRepository.SecurityValidations.CancelValidation = False
            End Try

            record = CreatedFamilyServiceNeed
            record = BindModel(record, form)

            ' As in Create, a zero ID after binding falls back to the form's ID field.
            If Not record.ID Is Nothing And record.ID = 0 Then
                record.ID = form("ID")
            End If

            Try
                ' FamilyNeedID identifies the need being replaced, and it is looked up within the
                ' route-scoped repository.
                Dim strFamilyNeedID = form("FamilyNeedID")
                Dim OldNeed = FamilyServiceNeedRepository.Find(strFamilyNeedID)
                OldNeed.StopDate = DefaultIfEmpty(FixDataType(form("OldStopDate"), SqlDbType.DateTime), Nothing)
                ' The old need is saved before the new one is created, so a failure in Create
                ' still leaves the old need's stop date saved.
                FamilyServiceNeedRepository.Update(OldNeed)
                ' The status from FamilyNeedStatusID overrides the NeedStatusID that BindModel
                ' bound.
                record.NeedStatusID = form("FamilyNeedStatusID")
                record = FamilyServiceNeedRepository.Create(DirectCast(record, CAREData.FamilyServiceNeed))
                If record.ID > 0 Then
                    ' isCopy 1 makes SaveScheduleInfo read WeeklyHoursTotalCopy, RowCnt and the
                    ' underscore-suffixed row fields.
                    SaveScheduleInfo(0, record.ID, form, 1, "Add")
                End If
                DisplayNotice(CreateSuccessMessage)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                DisplayNotice(ex.Message)
                ViewData("NeedList") = CustomNeedList().Content
                ' Both failure paths answer with result 1, the same value ContactDetails returns.
                Return Json(New With {.result = 1})
            Catch ex As Exception
                ProcessSystemError(ex)
                Return Json(New With {.result = 1})
            End Try
        End Function
        ''' <summary>
        ''' Inserts one contact per posted contact row for the given need, reading the fields
        ''' ContactName, ContactTypeID, PhoneNumber and Extension followed by the row number.
        ''' </summary>
        Public Sub SaveContactInfo(ByVal FamilyServiceNeedID As Integer, ByVal form As System.Web.Mvc.FormCollection)
            If FamilyServiceNeedContactRepository Is Nothing Then FamilyServiceNeedContactRepository = CAREDataRepository.FamilyServiceNeedContactsRepository(0)
            Dim ID As Integer
            Try
                ' Rows are numbered from 1. The bound is the smaller of ContactRowCount and the
                ' highest ContactName number actually posted. For example, a count of 5 with only
                ' ContactName1 and ContactName3 posted loops from 1 to 3.
                For MyCount As Integer = 1 To LastRowIndex(form, "ContactName", form("ContactRowCount"))
                    Dim newcontact As New CAREData.FamilyServiceNeedContact
                    ' Rows removed on the page leave gaps in the numbering, and a missing
                    ' ContactName skips that number.
                    If form("ContactName" + MyCount.ToString) IsNot Nothing Then
                        newcontact.FamilyServiceNeedID = FamilyServiceNeedID
                        newcontact.ContactName = form("ContactName" + MyCount.ToString)
                        newcontact.CommTypeID = form("ContactTypeID" + MyCount.ToString)
                        newcontact.PhoneNumber = form("PhoneNumber" + MyCount.ToString)
                        ' A missing or blank extension is stored as Nothing rather than as an
                        ' empty string.
                        newcontact.Extension = If(form("Extension" + MyCount.ToString) Is Nothing Or form("Extension" + MyCount.ToString) = "", Nothing, form("Extension" + MyCount.ToString))
                        ' Every row is inserted as a new contact through CreateDetail. Nothing in
                        ' this method updates or removes contacts already saved.
                        ID = FamilyServiceNeedContactRepository.CreateDetail(newcontact).ID
                    End If
                Next
            Catch ex As Exception
                ' Errors are rethrown unchanged to the calling action, which reports them.
                Throw
            End Try
        End Sub
        ''' <summary>
        ''' Writes one schedule header and its detail rows. isCopy 1 takes precedence over Mode;
        ''' otherwise Mode "Edit" updates the header found by scheduleID, and any other Mode creates
        ''' a new header for FamilyServiceNeedID.
        ''' </summary>
        Public Sub SaveScheduleInfo(ByVal scheduleID As Integer, ByVal FamilyServiceNeedID As Integer, ByVal form As System.Web.Mvc.FormCollection, ByVal isCopy As Integer, ByVal Mode As String)
            Dim Newschedule As New CAREData.FamilyServiceNeedSchedule
            If FamilyServiceNeedScheduleRepository Is Nothing Then FamilyServiceNeedScheduleRepository = CAREDataRepository.FamilyServiceNeedScheduleRepository(0)
            ' The default DateTime stands for "no lock date" throughout this method.
            Dim lastReportDate As DateTime = New Date
            Dim DateList As List(Of CAREData.FENVARIO8501Queue) = CAREDataRepository._8501QueueRepository.List(form("FamilyID"))
            If (DateList.Count > 0) Then
                ' The lock date is the latest EffectiveDate among the family's entries from
                ' _8501QueueRepository. A null maximum becomes the default date.
                lastReportDate = (From lr In DateList Select lr.EffectiveDate).Max.GetValueOrDefault()
                lastReportDate = ReplaceValue(lastReportDate, New Date, Nothing)
            End If

            ' Saving is allowed when there is no lock date, when no EffectiveDate was posted, or
            ' when the posted date is on or after the lock date. For example, a lock date of 3/1
            ' with EffectiveDate 2/15 throws below, while 3/1 is accepted.
            If lastReportDate = Nothing OrElse String.IsNullOrEmpty(form("EffectiveDate")) OrElse CDate(form("EffectiveDate")) >= CDate(lastReportDate) Then

                Try
                    If isCopy = 1 Then '--Copy saveschedule
                        Newschedule.FamilyServiceNeedID = FamilyServiceNeedID
                        ' The copy branch reads WeeklyHoursTotalCopy, RowCnt and fields ending in
                        ' an underscore and row number, such as Hours_2, unlike the other two
                        ' branches.
                        Newschedule.WeeklyHours = If(form("WeeklyHoursTotalCopy") = "", Nothing, form("WeeklyHoursTotalCopy"))
                        Newschedule.EffectiveDate = form("EffectiveDate")
                        Newschedule.Memo = form("Memo")
                        Dim forschedule = FamilyServiceNeedScheduleRepository.Create(Newschedule)
                        ' The header is saved first because its new ID links every detail row
                        ' created below.
                        Dim forscheduleid As Integer = forschedule.ID
                        For Mycount As Integer = 1 To LastRowIndex(form, "Hours_", form("RowCnt"))
                            Dim NewscheduleDetail As New CAREData.FamilyServiceNeedScheduleDetail
                            Dim DetailID As Integer
                            If form("Hours_" + Mycount.ToString) IsNot Nothing Then
                                ' Times are parsed onto the fixed date 1900-01-01, so only the
                                ' time of day carries meaning, and a blank field gives Nothing.
                                ' For example, 08:30 AM becomes 1900-01-01 08:30.
                                Dim start = IIf(form("StartTime_" + Mycount.ToString) = "", Nothing, DateTime.Parse("1900-01-01 " + form("StartTime_" + Mycount.ToString)))
                                Dim [stop] = IIf(form("StopTime_" + Mycount.ToString) = "", Nothing, DateTime.Parse("1900-01-01 " + form("StopTime_" + Mycount.ToString)))
                                NewscheduleDetail.FamilyServiceNeedScheduleID = forscheduleid
                                NewscheduleDetail.Variable = GetCheckboxValue(form("Variable_" + Mycount.ToString))
                                NewscheduleDetail.Sunday = GetCheckboxValue(form("Sunday_" + Mycount.ToString))
                                NewscheduleDetail.Monday = GetCheckboxValue(form("Monday_" + Mycount.ToString))
                                NewscheduleDetail.Tuesday = GetCheckboxValue(form("Tuesday_" + Mycount.ToString))
                                NewscheduleDetail.Wednesday = GetCheckboxValue(form("Wednesday_" + Mycount.ToString))
                                NewscheduleDetail.Thursday = GetCheckboxValue(form("Thursday_" + Mycount.ToString))
                                NewscheduleDetail.Friday = GetCheckboxValue(form("Friday_" + Mycount.ToString))
                                NewscheduleDetail.Saturday = GetCheckboxValue(form("Saturday_" + Mycount.ToString))
                                NewscheduleDetail.StartTime = start
                                NewscheduleDetail.StopTime = [stop]
                                NewscheduleDetail.StartTravelTimeMinutes = If(form("StartTravelTime" + Mycount.ToString) = "", Nothing, form("StartTravelTime" + Mycount.ToString))
                                NewscheduleDetail.EndTravelTimeMinutes = If(form("EndTravelTime" + Mycount.ToString) = "", Nothing, form("EndTravelTime" + Mycount.ToString))
                                NewscheduleDetail.Hours = form("Hours_" + Mycount.ToString)
                                ' Each detail row stores the header's weekly hours total as it was
                                ' saved.
                                NewscheduleDetail.WeeklyHours = forschedule.WeeklyHours
                                DetailID = FamilyServiceNeedScheduleRepository.CreateDetail(NewscheduleDetail).ID
                            End If
                        Next
                    ElseIf Mode = "Edit" Then
                        'Edit Schedule Need Info
                        Newschedule = FamilyServiceNeedScheduleRepository.Find(scheduleID)
                        ' This branch loads the existing header by scheduleID, so the
                        ' FamilyServiceNeedID argument is not used here.
                        Newschedule.WeeklyHours = If(form("WeeklyHoursTotal") = "", Nothing, form("WeeklyHoursTotal"))
                        Newschedule.EffectiveDate = form("EffectiveDate")
                        Newschedule.Memo = form("Memo")
                        'Update Need
                        Dim forschedule = FamilyServiceNeedScheduleRepository.Update(Newschedule)
                        ' Detail rows are created for the updated header through CreateDetail.
                        ' Existing detail rows are not removed in this method.
                        For Mycount As Integer = 1 To LastRowIndex(form, "Hours", form("RowCount"))
                            Dim NewscheduleDetail As New CAREData.FamilyServiceNeedScheduleDetail
                            Dim DetailID As Integer
                            If form("Hours" + Mycount.ToString) IsNot Nothing Then
                                Dim start = IIf(form("StartTime" + Mycount.ToString) = "", Nothing, DateTime.Parse("1900-01-01 " + form("StartTime" + Mycount.ToString)))
                                Dim [stop] = IIf(form("StopTime" + Mycount.ToString) = "", Nothing, DateTime.Parse("1900-01-01 " + form("StopTime" + Mycount.ToString)))
                                NewscheduleDetail.FamilyServiceNeedScheduleID = forschedule.ID
                                NewscheduleDetail.Variable = GetCheckboxValue(form("Variable" + Mycount.ToString))
                                NewscheduleDetail.Sunday = GetCheckboxValue(form("Sunday" + Mycount.ToString))
                                NewscheduleDetail.Monday = GetCheckboxValue(form("Monday" + Mycount.ToString))
                                NewscheduleDetail.Tuesday = GetCheckboxValue(form("Tuesday" + Mycount.ToString))
                                NewscheduleDetail.Wednesday = GetCheckboxValue(form("Wednesday" + Mycount.ToString))
                                NewscheduleDetail.Thursday = GetCheckboxValue(form("Thursday" + Mycount.ToString))
                                NewscheduleDetail.Friday = GetCheckboxValue(form("Friday" + Mycount.ToString))
                                NewscheduleDetail.Saturday = GetCheckboxValue(form("Saturday" + Mycount.ToString))
                                NewscheduleDetail.StartTime = start
                                NewscheduleDetail.StopTime = [stop]
                                NewscheduleDetail.StartTravelTimeMinutes = If(form("StartTravelTime" + Mycount.ToString) = "", Nothing, form("StartTravelTime" + Mycount.ToString))
                                NewscheduleDetail.EndTravelTimeMinutes = If(form("EndTravelTime" + Mycount.ToString) = "", Nothing, form("EndTravelTime" + Mycount.ToString))
                                NewscheduleDetail.Hours = form("Hours" + Mycount.ToString)
                                NewscheduleDetail.WeeklyHours = forschedule.WeeklyHours
                                DetailID = FamilyServiceNeedScheduleRepository.CreateDetail(NewscheduleDetail).ID
                            End If
                        Next
                    Else '--Add Schedule Schedule Need Info
                        Newschedule.FamilyServiceNeedID = FamilyServiceNeedID
                        Newschedule.WeeklyHours = If(form("WeeklyHoursTotal") = "", Nothing, form("WeeklyHoursTotal"))
                        ' When no EffectiveDate is posted, the form's ServiceStartDate is used, so
                        ' the new header still gets a date when the service start is filled in.
                        Newschedule.EffectiveDate = If(form("EffectiveDate") = "", form("ServiceStartDate"), form("EffectiveDate"))
                        Newschedule.Memo = form("Memo")
                        'Create New
                        Dim forschedule = FamilyServiceNeedScheduleRepository.Create(Newschedule)
                        Dim forscheduleid As Integer = forschedule.ID
                        ' With the prefix Hours, keys such as Hours_2 do not count, because the
                        ' text after the prefix must parse as a whole number.
                        For Mycount As Integer = 1 To LastRowIndex(form, "Hours", form("RowCount"))
                            Dim NewscheduleDetail As New CAREData.FamilyServiceNeedScheduleDetail
                            Dim DetailID As Integer
                            If form("Hours" + Mycount.ToString) IsNot Nothing Then
                                Dim start = IIf(form("StartTime" + Mycount.ToString) = "", Nothing, DateTime.Parse("1900-01-01 " + form("StartTime" + Mycount.ToString)))
                                Dim [stop] = IIf(form("StopTime" + Mycount.ToString) = "", Nothing, DateTime.Parse("1900-01-01 " + form("StopTime" + Mycount.ToString)))
                                NewscheduleDetail.FamilyServiceNeedScheduleID = forscheduleid
                                NewscheduleDetail.Variable = GetCheckboxValue(form("Variable" + Mycount.ToString))
                                NewscheduleDetail.Sunday = GetCheckboxValue(form("Sunday" + Mycount.ToString))
                                NewscheduleDetail.Monday = GetCheckboxValue(form("Monday" + Mycount.ToString))
                                NewscheduleDetail.Tuesday = GetCheckboxValue(form("Tuesday" + Mycount.ToString))
                                NewscheduleDetail.Wednesday = GetCheckboxValue(form("Wednesday" + Mycount.ToString))
                                NewscheduleDetail.Thursday = GetCheckboxValue(form("Thursday" + Mycount.ToString))
                                NewscheduleDetail.Friday = GetCheckboxValue(form("Friday" + Mycount.ToString))
                                NewscheduleDetail.Saturday = GetCheckboxValue(form("Saturday" + Mycount.ToString))
                                NewscheduleDetail.StartTime = start
                                NewscheduleDetail.StopTime = [stop]
                                NewscheduleDetail.StartTravelTimeMinutes = If(form("StartTravelTime" + Mycount.ToString) = "", Nothing, form("StartTravelTime" + Mycount.ToString))
                                NewscheduleDetail.EndTravelTimeMinutes = If(form("EndTravelTime" + Mycount.ToString) = "", Nothing, form("EndTravelTime" + Mycount.ToString))

                                NewscheduleDetail.Hours = form("Hours" + Mycount.ToString)
                                NewscheduleDetail.WeeklyHours = forschedule.WeeklyHours
                                DetailID = FamilyServiceNeedScheduleRepository.CreateDetail(NewscheduleDetail).ID
                            End If
                        Next
                    End If
                Catch ex As Exception
                    ' Errors are rethrown to the caller, so a failed detail row leaves the header
                    ' and any earlier rows already saved.
                    Throw
                End Try
            Else
                ' The midnight time text is removed from the date string so the message shows only
                ' the lock date.
                Throw New ModelValidationException("This family's information has been locked as of " + lastReportDate.ToString.Replace("12:00:00 AM", "") + ". Please contact a system administrator to unlock the family's record.")
            End If
        End Sub
        ''' <summary>
        ''' Finds the highest n among keys made of the prefix followed by an integer, using a
        ''' case-sensitive ordinal match, then caps it at rowCount. For example, keys Hours1, Hours4
        ''' and Hours_2 with prefix Hours and rowCount 3 give 4, and the method returns 3. With no
        ''' matching keys it returns 0, so the callers' loops from 1 do not run.
        ''' </summary>
        Private Shared Function LastRowIndex(ByVal form As System.Web.Mvc.FormCollection, ByVal prefix As String, ByVal rowCount As Integer) As Integer
            Dim last As Integer = 0
            For Each key As String In form.AllKeys
                Dim n As Integer
                If key IsNot Nothing AndAlso key.StartsWith(prefix, StringComparison.Ordinal) AndAlso Integer.TryParse(key.Substring(prefix.Length), n) AndAlso n > last Then last = n
            Next
            Return Math.Min(rowCount, last)
        End Function
        ''' <summary>
        ''' Builds the need-status dropdown as HTML option text: a blank first option with code 0,
        ''' then one option per status carrying its Code in a code attribute and its ID as the
        ''' value. Callers store the Content string in the NeedList view data.
        ''' </summary>
        Public Function CustomNeedList() As ContentResult
            Dim retVal = "<option code =0 value=''></option>"

            Dim NeedStatuses As List(Of CAREData.NeedStatus) = CAREDataRepository.NeedStatuses(0)
            For Each Status As CAREData.NeedStatus In NeedStatuses
                retVal = retVal & "<option code=" & Status.Code & " value=" & ChrW(34) & Status.ID.ToString() & ChrW(34) & ">" & Status.Name & "</option>"
            Next
            Return Content(retVal, "text/html")
        End Function

    End Class
End Namespace

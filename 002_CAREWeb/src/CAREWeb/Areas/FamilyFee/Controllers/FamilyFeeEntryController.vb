' Serves the family fee screens of an MVC area. It has a criteria page and JSON actions that
' calculate, clear, duplicate-check and submit fees for a family, child, division, program,
' specialist, provider and date range. It also has paged family summaries and add, edit, update
' and delete actions for single fee entries. Before each action, OnActionExecuting builds the
' repositories for the signed-in user and loads the shared criteria rules into Validator; most
' actions then read or write through _FamilyFeeEntryRepository. The same criteria set, with
' previouslyBilled defaulting to 2 when not posted, is passed from action to action and copied
' into ViewData for the views, and form actions append their own rules to Validator before sending
' its client-side rules to the view.
Imports CAREData
Imports System.Web.Mvc
Imports CAREWeb.Helpers
Imports CAREWeb.CustomValidators
Imports CAREWeb.Utilities
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.FamilyFee.Controllers
    ''' <summary>
    ''' Controller for family fee entry; all state it holds is set up per request in
    ''' OnActionExecuting, so no action runs against an unset repository field.
    ''' </summary>
    Public Class FamilyFeeEntryController
        Inherits SecureController
        ' GET: FamilyFee/FamilyFeeEntry
        Private _CAREDataRepository As CAREDataRepository
        ''' <summary>
        ''' Assigned in OnActionExecuting from the CAREData repository and also registered as the
        ''' primary repository, which is the PrimaryRepository that Create passes to
        ''' ProcessValidationErrors.
        ''' </summary>
        Private _FamilyFeeEntryRepository As FamilyFeeEntryRepository
        ''' <summary>
        ''' Rules accumulate in this one list: OnActionExecuting adds the shared criteria rules, and
        ''' Add, Edit, FamilyFeeByClassroom and NewFeeEntry append rules for their own field names,
        ''' so each form's client-side set holds both.
        ''' </summary>
        Public Validator As New CriteriaValidator
        ''' <summary>
        ''' Rows per page passed to PaginatedList by ShowDetail and ShowDetailPage; the grand total
        ''' ignores it and always covers every row.
        ''' </summary>
        Private Const pageSize As Integer = 20

        ''' <summary>
        ''' Runs before every action: the base call comes first, then both repositories are built
        ''' from _CAREContext and the user's name, so every action can use them without null checks.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ' The repository is given the signed-in user's name, so data access for the request is
            ' made under that user.
            _CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            _FamilyFeeEntryRepository = _CAREDataRepository.FamilyFeeEntryRepository()
            ' Makes ProcessValidationErrors in Create map repository validation errors against
            ' this repository.
            SetPrimaryRepository(_FamilyFeeEntryRepository)
            ' Add server side validation rules to the ModelState
            ' Note:  You should also add javascript in the view page to validate.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            ' Calculate reads these ID fields through DefaultIfEmpty, so an empty ID reaches the
            ' repository as 0.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("ChildID", "A valid child ID is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate", "A valid date is required for the start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate", "A valid date is required for the stop date."))
            ' These two range rules compare the same pair of fields, which limits a calculation to
            ' one month with stop on or after start: 3/5 to 3/20 passes both, 3/20 to 4/2 fails
            ' the same-month rule, 3/20 to 3/5 fails the order rule.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRangeSameMonth("StartDate", "StopDate", "Start date and stop date must be in the same month."))
            ' CriteriaValidator.Validate runs every rule without stopping at the first failure, so
            ' the not-empty rules being listed after the date rules does not skip them.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("StopDate", "You must enter a stop date."))

            ' Built once the shared rules are in the list; actions that add rules set this entry
            ' again so their view gets the longer set.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            ' The browser's User-Agent header is passed through to the views unchanged.
            ViewData("UserAgent") = Request.Headers("User-Agent")

        End Sub

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' This is the starting point for maintaining the family fees.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks>Control must be passed to this entry point from the form that receives a request to process the family fees for a particular date range.</remarks>
        Function Index() As ActionResult
            'set default month and year for start of week drop down
            Dim today = Date.Now
            ' First day of the current month, the base for both default dates below.
            Dim currMonth As New Date(today.Year, today.Month, 1)
            ' Default start is the first of next month: on 15 Jan the base is 1 Jan and the start
            ' becomes 1 Feb.
            ViewData("StartDate") = DateAdd(DateInterval.Month, 1, currMonth)
            ' Two months on from the base, minus one day, is the last day of next month: from 1
            ' Jan, 1 Mar minus a day gives 28 or 29 Feb, matching the same-month rule.
            ViewData("StopDate") = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 2, currMonth))
            'Checking to see if the user has access to the recoup form or not...based on that the recoup icon on the modal will be shown
            ViewData("FFQueueRights") = _CAREDataRepository.SecurityRepository.FindObjectRights("FamilyFeeQueueForm")
            ' The criteria view gets the two default dates and the queue form rights only; all
            ' further work is done by the posted actions.
            Return View()
        End Function
        ''' <summary>
        ''' Only this action runs the posted criteria through Validator; the others take bound
        ''' parameters and skip these server-side rules.
        ''' </summary>
        <HttpPost()>
        Function Calculate(formData As FormCollection) As JsonResult
            Try
                ' Validate returns IsValid, which its loop can only set to False; a failure gives
                ' one generic message, not the individual rule messages.
                If Validator.Validate(formData) Then
                    Dim startDate As Date
                    Dim stopDate As Date

                    ' Empty ID fields become 0 before conversion, and 0 is what the repository
                    ' receives for an unused filter.
                    Dim familyID As Integer = CInt(Utilities.DefaultIfEmpty(formData("FamilyID"), 0))
                    Dim childID As Integer = CInt(Utilities.DefaultIfEmpty(formData("ChildID"), 0))
                    Dim divisionID As Integer = CInt(Utilities.DefaultIfEmpty(formData("DivisionID"), 0))
                    Dim programID As Integer = CInt(Utilities.DefaultIfEmpty(formData("ProgramID"), 0))
                    Dim specialistID As Integer = CInt(Utilities.DefaultIfEmpty(formData("SpecialistID"), 0))
                    Dim providerID As Integer = CInt(Utilities.DefaultIfEmpty(formData("ProviderID"), 0))
                    ' Dates go through FixDataType with DataType.Date; the rules above have
                    ' already checked that both are present and valid.
                    startDate = FixDataType(formData("StartDate"), DataType.Date)
                    stopDate = FixDataType(formData("StopDate"), DataType.Date)
                    ' When PreviouslyBilled is not posted it becomes 2, the same value the other
                    ' actions use as their optional default.
                    Dim previouslyBilled As Int16 = CShort(DefaultIfEmpty(formData("PreviouslyBilled"), 2))
                    ' The repository returns a status byte rather than a boolean.
                    Dim success As Byte = _FamilyFeeEntryRepository.Calculate(familyID, childID, divisionID, programID, specialistID, providerID, startDate, stopDate, previouslyBilled)
                    ' A status of 0 counts as success; any other value gives result False with no
                    ' message.
                    Return Json(New With {.result = (success = 0)})
                Else
                    Return Json(New With {.result = False, .message = "Unable to calculate."})
                End If
            Catch ex As ModelValidationException
                'Return JSON response for error
                Return Json(New With {.result = False, .message = ex.Message})
            Catch ex As Exception
                'Return JSON response for error
                Return Json(New With {.result = False, .message = ex.Message})
            End Try
        End Function

        ''' <summary>
        ''' Criteria come from model binding and are not run through Validator; null IDs become 0
        ''' while the nullable dates pass through as they are. Errors return result -1 instead of
        ''' False, so the caller gets either a boolean or -1.
        ''' </summary>
        <HttpPost()>
        Function Clear(familyID As Nullable(Of Integer), childID As Nullable(Of Integer), divisionID As Nullable(Of Integer), programID As Nullable(Of Integer), specialistID As Nullable(Of Integer), providerID As Nullable(Of Integer), startDate As Nullable(Of Date), stopDate As Nullable(Of Date), Optional previouslyBilled As Int16 = 2) As JsonResult
            Try
                ' Each nullable ID is turned into 0 when missing, e.g. a null childID with
                ' familyID 12 clears for family 12 and child 0.
                Dim success As Boolean = _FamilyFeeEntryRepository.Clear(CInt(DefaultIfEmpty(familyID, 0)), CInt(DefaultIfEmpty(childID, 0)), CInt(DefaultIfEmpty(divisionID, 0)), CInt(DefaultIfEmpty(programID, 0)), CInt(DefaultIfEmpty(specialistID, 0)), CInt(DefaultIfEmpty(providerID, 0)), startDate, stopDate, previouslyBilled)
                Return Json(New With {.result = success})
            Catch ex As ModelValidationException
                'Return JSON response for error
                Return Json(New With {.result = -1, .message = ex.Message})
            Catch ex As Exception
                'Return JSON response for error
                Return Json(New With {.result = -1, .message = ex.Message})
            End Try
        End Function

        ''' <summary>
        ''' The repository returns a message string; any non-empty string marks a duplicate and is
        ''' sent back as the message, and an empty string gives duplicate False. Unlike Clear and
        ''' Submit, repository exceptions are not caught in this action.
        ''' </summary>
        <HttpPost()>
        Function CheckDuplicate(familyID As Nullable(Of Integer), childID As Nullable(Of Integer), divisionID As Nullable(Of Integer), programID As Nullable(Of Integer), specialistID As Nullable(Of Integer), providerID As Nullable(Of Integer), startDate As Nullable(Of Date), stopDate As Nullable(Of Date), Optional previouslyBilled As Int16 = 2) As JsonResult
            Dim result As String = _FamilyFeeEntryRepository.CheckDuplicate(CInt(DefaultIfEmpty(familyID, 0)), CInt(DefaultIfEmpty(childID, 0)), CInt(DefaultIfEmpty(divisionID, 0)), CInt(DefaultIfEmpty(programID, 0)), CInt(DefaultIfEmpty(specialistID, 0)), CInt(DefaultIfEmpty(providerID, 0)), startDate, stopDate, previouslyBilled)
            Return Json(New With {.duplicate = (result <> ""), .message = result})
        End Function

        ''' <summary>
        ''' Same argument handling and error shape as Clear: null IDs become 0, result is the
        ''' repository's boolean on success, and any exception gives -1 with its message.
        ''' </summary>
        <HttpPost()>
        Function Submit(familyID As Nullable(Of Integer), childID As Nullable(Of Integer), divisionID As Nullable(Of Integer), programID As Nullable(Of Integer), specialistID As Nullable(Of Integer), providerID As Nullable(Of Integer), startDate As Nullable(Of Date), stopDate As Nullable(Of Date), Optional previouslyBilled As Int16 = 2) As JsonResult
            Try
                Dim success As Boolean = _FamilyFeeEntryRepository.Submit(CInt(DefaultIfEmpty(familyID, 0)), CInt(DefaultIfEmpty(childID, 0)), CInt(DefaultIfEmpty(divisionID, 0)), CInt(DefaultIfEmpty(programID, 0)), CInt(DefaultIfEmpty(specialistID, 0)), CInt(DefaultIfEmpty(providerID, 0)), startDate, stopDate, previouslyBilled)
                Return Json(New With {.result = success})
            Catch ex As ModelValidationException
                'Return JSON response for error
                Return Json(New With {.result = -1, .message = ex.Message})
            Catch ex As Exception
                'Return JSON response for error
                Return Json(New With {.result = -1, .message = ex.Message})
            End Try
        End Function

        ''' <summary>
        ''' Returns the repository's family name for the nullable ID as plain text content.
        ''' </summary>
        <HttpGet()>
        Function PopulateFamilyName(familyID As Nullable(Of Integer)) As ContentResult
            Return Content(_FamilyFeeEntryRepository.FamilyName(familyID))
        End Function

        ''' <summary>
        ''' Besides serving requests, Create, Edit and Update call this directly and put its Content
        ''' string into ViewData("ProviderName").
        ''' </summary>
        <HttpGet()>
        Function PopulateProviderName(providerID As Nullable(Of Integer)) As ContentResult
            Return Content(_FamilyFeeEntryRepository.ProviderName(providerID))
        End Function
        ''' <summary>
        ''' First page of the family summary: it counts the rows and passes that count to
        ''' PaginatedList, while ShowDetailPage serves later pages without a count.
        ''' </summary>
        <HttpGet()>
        Function ShowDetail(familyID As Nullable(Of Integer), childID As Nullable(Of Integer), divisionID As Nullable(Of Integer), programID As Nullable(Of Integer), specialistID As Nullable(Of Integer), providerID As Nullable(Of Integer), startDate As Nullable(Of Date), stopDate As Nullable(Of Date), Optional previouslyBilled As Int16 = 2) As ActionResult

            'Create new count variable which we will intialize in the datasourceResult call.  This is required to populate the grand total
            '     for the page.
            Dim totalCount As New Nullable(Of Integer)(0)
            ' FamilyList gets the raw nullable criteria, unlike the JSON actions, which turn
            ' missing IDs into 0.
            Dim q = _FamilyFeeEntryRepository.FamilyList(familyID, childID, divisionID, programID, specialistID, providerID, startDate, stopDate, previouslyBilled)


            ' totalCount stays 0 when the repository returns Nothing.
            If q IsNot Nothing Then
                totalCount = q.Count
            End If

            ' Page 1 with pageSize rows; the route values carry every criterion plus Page = -1 for
            ' ShowDetailPage links, and only this first page passes True with the row count.
            Dim summary As New PaginatedList(Of FamilyFeeEntry_Families)(q.AsQueryable, _
                                                                           "FamilyFeeEntrySummary", 1, _
                                                                           pageSize, 9, "FamilyFeeEntry", _
                                                                           "ShowDetailPage", _
                                                                           New With {.Page = -1, divisionID, familyID, childID, startDate, stopDate, programID, specialistID, providerID, previouslyBilled}, _
                                                                           True, totalCount.Value)

            ' The grand total sums Total over every row of q, not just the shown page, with a
            ' missing Total counted as 0: totals of 100, Nothing and 25.50 give 125.50.
            Dim grandtotal As Decimal = 0
            For Each d In q
                grandtotal += DefaultIfEmpty(d.Total, 0)
            Next

            ViewData("GrandTotal") = grandtotal
            ' The criteria are copied to ViewData for the FamilySummary view; familyID is not
            ' among them.
            ViewData("ChildID") = childID
            ViewData("DivisionID") = divisionID
            ViewData("ProgramID") = programID
            ViewData("SpecialistID") = specialistID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate

            Return View("FamilySummary", summary)

        End Function

        ''' <summary>
        ''' Serves the summary's paging links: same query, grand total and ViewData as ShowDetail,
        ''' but for the requested Page and with False and 0 in place of the count. Page.Value is
        ''' read directly, so every request must supply Page.
        ''' </summary>
        Function ShowDetailPage(Page As Nullable(Of Integer), familyID As Nullable(Of Integer), childID As Nullable(Of Integer), divisionID As Nullable(Of Integer), programID As Nullable(Of Integer), specialistID As Nullable(Of Integer), providerID As Nullable(Of Integer), startDate As Nullable(Of Date), stopDate As Nullable(Of Date), Optional previouslyBilled As Int16 = 2) As ActionResult

            'Create new count variable which we will intialize in the datasourceResult call.  This is required to populate the grand total
            '     for the page.
            Dim totalCount As New Nullable(Of Integer)(0)
            ' The whole list is fetched again for each page; both the page rows and the grand
            ' total come from it.
            Dim q = _FamilyFeeEntryRepository.FamilyList(familyID, childID, divisionID, programID, specialistID, providerID, startDate, stopDate, previouslyBilled)

            If q IsNot Nothing Then
                totalCount = q.Count
            End If

            Dim summary As New PaginatedList(Of FamilyFeeEntry_Families)(q.AsQueryable, _
                                                                           "FamilyFeeEntrySummary", Page.Value, _
                                                                           pageSize, 9, "FamilyFeeEntry", _
                                                                           "ShowDetailPage", _
                                                                           New With {.Page = -1, divisionID, familyID, childID, startDate, stopDate, programID, specialistID, providerID, previouslyBilled}, _
                                                                           False, 0)

            ' Summed over every row again, so the grand total is the same on every page.
            Dim grandtotal As Decimal = 0
            For Each d In q
                grandtotal += DefaultIfEmpty(d.Total, 0)
            Next

            ViewData("GrandTotal") = grandtotal
            ViewData("ChildID") = childID
            ViewData("DivisionID") = divisionID
            ViewData("ProgramID") = programID
            ViewData("SpecialistID") = specialistID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate
            Return View("FamilySummary", summary)

        End Function


        ''' <summary>
        ''' familyID is a non-nullable Integer here, so a request must supply it; the view gets the
        ''' criteria plus the security rights the repository returns for that family.
        ''' </summary>
        <HttpGet()>
        Function List(familyID As Integer, childID As Nullable(Of Integer), divisionID As Nullable(Of Integer), programID As Nullable(Of Integer), specialistID As Nullable(Of Integer), providerID As Nullable(Of Integer), startDate As Nullable(Of Date), stopDate As Nullable(Of Date), Optional previouslyBilled As Int16 = 2) As ActionResult
            ViewData("FamilyID") = familyID
            ViewData("ChildID") = childID
            ViewData("DivisionID") = divisionID
            ViewData("ProgramID") = programID
            ViewData("SpecialistID") = specialistID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate
            ViewData("PreviouslyBilled") = previouslyBilled
            ' The ID is wrapped as a nullable, the same type ListContent passes to
            ' ReturnSecurityRights.
            ViewData("SecurityRights") = _FamilyFeeEntryRepository.ReturnSecurityRights(New Nullable(Of Integer)(familyID))
            Return View()
        End Function

        ''' <summary>
        ''' Same criteria and rights as List, plus the fee entries from the repository's List as the
        ''' view model.
        ''' </summary>
        <HttpGet()>
        Function ListContent(familyID As Nullable(Of Integer), childID As Nullable(Of Integer), divisionID As Nullable(Of Integer), programID As Nullable(Of Integer), specialistID As Nullable(Of Integer), providerID As Nullable(Of Integer), startDate As Nullable(Of Date), stopDate As Nullable(Of Date), Optional previouslyBilled As Int16 = 2) As ActionResult
            Dim data = _FamilyFeeEntryRepository.List(familyID, childID, divisionID, programID, specialistID, providerID, startDate, stopDate, previouslyBilled)
            ViewData("FamilyID") = familyID
            ViewData("ChildID") = childID
            ViewData("DivisionID") = divisionID
            ViewData("ProgramID") = programID
            ViewData("SpecialistID") = specialistID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate
            ViewData("PreviouslyBilled") = previouslyBilled
            ViewData("SecurityRights") = _FamilyFeeEntryRepository.ReturnSecurityRights(familyID)
            Return View(data)
        End Function

        ''' <summary>
        ''' Adds rules for the add form's suffixed fields to the shared rules, then builds a blank
        ''' entry for the family. Only the order rule, not the same-month rule, applies to these
        ''' entry dates.
        ''' </summary>
        <HttpGet()>
        Function Add(familyID As Nullable(Of Integer), childID As Nullable(Of Integer), divisionID As Nullable(Of Integer), programID As Nullable(Of Integer), specialistID As Nullable(Of Integer), providerID As Nullable(Of Integer), startDate As Nullable(Of Date), stopDate As Nullable(Of Date)) As ActionResult

            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("ChildID_new", "You must enter a Child."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("ProgramID_new", "You must enter a Program."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("CareTimeID", "You must enter a Care Time."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("RateTypeID", "You must enter a Rate Type."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Rate_new", "You must enter a Rate."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Units_new", "You must enter Units."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Total_new", "You must enter Total."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("StartDate_listItem", "You must enter a start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("StopDate_listItem", "You must enter a stop date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate_listItem", "A valid date is required for the start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate_listItem", "A valid date is required for the stop date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate_listItem", "StopDate_listItem", "Stop date must be on or after start date."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            ' New is bracketed because it is a keyword; familyID.Value is read directly, so the
            ' request must supply familyID.
            Dim model As FamilyFeeEntry = _FamilyFeeEntryRepository.[New](familyID.Value)
            ViewData("FamilyID") = familyID
            ViewData("ChildID") = childID
            ViewData("DivisionID") = divisionID
            ViewData("ProgramID") = programID
            ViewData("SpecialistID") = specialistID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate
            ViewData("UserName") = User.Identity.Name
            Return View(model)

        End Function

        ''' <summary>
        ''' Builds an entry for the family, binds the form onto it and, when the add form's provider
        ''' field is posted, copies the suffixed fields by hand. The repository Create runs only
        ''' after a successful bind; a repository error returns the Add view, and every other path
        ''' shows Show.
        ''' </summary>
        <HttpPost()>
        Function Create(familyID As Nullable(Of Integer), form As FormCollection) As ActionResult

            ' When familyID isn't bound it is read from the form: commas are removed and leading
            ' spaces trimmed before conversion, so " 1,234" becomes 1234.
            If IsNothing(familyID) Then
                Dim FamID As String = form("familyID")
                familyID = CType(LTrim(FamID.Replace(",", "")), Integer)
            End If

            Dim fam As FamilyFeeEntry = _FamilyFeeEntryRepository.[New](familyID.Value)
            ' TryUpdateModel fills properties whose names match form keys and reports whether
            ' binding and validation passed; the assignments below run whatever its result.
            Dim isValid As Boolean = TryUpdateModel(fam, form.ToValueProvider())
            ' The suffixed names don't match the entity's properties, so each is copied by hand; a
            ' CType on an empty or non-numeric field throws here, before the Try below.
            If form("ProviderID_add") <> Nothing Then
                fam.ProviderID = CType(form("ProviderID_add"), Integer)
                fam.ChildID = CType(form("ChildID_new"), Integer)
                fam.ProgramID = CType(form("ProgramID_new"), Integer)
                fam.StartDate = CType(form("StartDate_listItem"), Date)
                fam.StopDate = CType(form("StopDate_listItem"), Date)
                fam.CareTimeID = CType(form("CareTimeID"), Integer)
                fam.RateTypeID = CType(form("RateTypeID"), Integer)
                fam.Rate = CType(form("Rate_new"), Decimal)
                fam.Units = CType(form("Units_new"), Decimal)
                fam.Total = CType(form("Total_new"), Decimal)
            End If

            ' isValid reflects only the TryUpdateModel step, not the values copied by hand.
            If isValid Then
                Try
                    'Sends the action Add to the repository Create
                    fam = _FamilyFeeEntryRepository.Create(fam)
                    ' The provider name for the Show view is looked up from the posted add-form
                    ' provider field.
                    ViewData("ProviderName") = PopulateProviderName(CType(form("ProviderID_add"), Integer)).Content
                Catch ex As ModelValidationException
                    ' Repository validation errors go into ModelState through the primary
                    ' repository before the Add view is shown again.
                    ProcessValidationErrors(ex, PrimaryRepository)
                    DisplayNotice(ex.Message) 'Add error message
                    Return View("Add", fam)
                Catch ex As Exception
                    DisplayNotice(ex.Message) 'Add error message
                    Return View("Add", fam)
                End Try
            Else
                ' After a failed bind nothing is saved; the Show view still renders the unsaved
                ' entry with this error.
                ModelState.AddModelError("message", "There was an error adding the family fee.  Please review the errors below.")
            End If

            ViewData("FamilyID") = familyID
            Return View("Show", fam)
        End Function

        <HttpPost()>
        Function Delete(familyFeeEntryID As Integer) As ActionResult
            ' The entry is loaded by ID so the repository's Delete receives the entity itself;
            ' exceptions are not caught here.
            Dim fam As FamilyFeeEntry = _FamilyFeeEntryRepository.Find(familyFeeEntryID)
            _FamilyFeeEntryRepository.Delete(fam)
            ' A fixed confirmation string is returned as plain content.
            Return Content("The family fee was successfully deleted.")
        End Function

        <HttpGet()>
        Function Edit(familyFeeEntryID As Integer, familyID As Nullable(Of Integer), childID As Nullable(Of Integer), divisionID As Nullable(Of Integer), programID As Nullable(Of Integer), specialistID As Nullable(Of Integer), providerID As Nullable(Of Integer), startDate As Nullable(Of Date), stopDate As Nullable(Of Date), Optional previouslyBilled As Int16 = 2) As ActionResult

            ' Only date rules for the edit form's _listItem fields are added on top of the shared
            ' rules.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate_listItem", "A valid date is required for the start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate_listItem", "A valid date is required for the stop date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate_listItem", "StopDate_listItem", "Stop date must be on or after start date."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            ' The entry is loaded by ID and its provider ID is used to look up the name shown on
            ' the form.
            Dim model As FamilyFeeEntry = _FamilyFeeEntryRepository.Find(familyFeeEntryID)
            ViewData("ProviderName") = PopulateProviderName(model.ProviderID).Content
            ViewData("FamilyID") = familyID
            ViewData("ChildID") = childID
            ViewData("DivisionID") = divisionID
            ViewData("ProgramID") = programID
            ViewData("SpecialistID") = specialistID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate
            ViewData("PreviouslyBilled") = previouslyBilled
            ViewData("UserName") = User.Identity.Name

            Return View(model)

        End Function

        ''' <summary>
        ''' Reloads the entry, binds the form over it and copies the edit form's suffixed provider
        ''' and program fields by hand. The repository Update runs only after a successful bind, and
        ''' both paths return the Show view with any errors in ModelState.
        ''' </summary>
        <HttpPost()>
        Function Update(familyFeeEntryID As Integer, form As FormCollection) As ActionResult

            Dim fam As FamilyFeeEntry = _FamilyFeeEntryRepository.Find(familyFeeEntryID)
            Dim isValid As Boolean = TryUpdateModel(fam, form.ToValueProvider())
            ' These conversions run before the isValid check, so an empty or non-numeric field
            ' throws here whatever the bind result.
            fam.ProviderID = CType(form("ProviderID_edit"), Integer)
            fam.ProgramID = CType(form("ProgramID_edit"), Integer)

            ViewData("ProviderName") = PopulateProviderName(CType(form("ProviderID_edit"), Integer)).Content
            If isValid Then
                Try
                    fam = _FamilyFeeEntryRepository.Update(fam)
                Catch ex As Exception
                    ' Unlike Create, a repository error stays on the Show view, with the message
                    ' added to ModelState and also shown as a notice.
                    ModelState.AddModelError("message", "There was an error updating the family fee.  " & ex.Message)
                    DisplayNotice(ex.Message)
                End Try
            Else
                ModelState.AddModelError("message", "There was an error updating the family fee.  Please review the errors below.")
            End If

            Return View("Show", fam)
        End Function

        Function GetFamilyChildren(familyID As Integer) As JsonResult
            ' The children's IDs and names: the entities themselves refer back to their family (a circular reference).
            Dim model = _CAREDataRepository.Children(familyID).Select(Function(c) New With {.ID = c.ID, .Name = c.ChildName}).ToList()
            ' AllowGet is required because MVC refuses to return JSON to a GET request by default.
            Return Json(New With {.children = model}, JsonRequestBehavior.AllowGet)
        End Function
        ''' <summary>
        ''' Renders the classroom form with the criteria in ViewData; its date rules target the
        ''' _FFClassroom fields. DataSource is a non-nullable Integer, so a request must supply it.
        ''' </summary>
        Function FamilyFeeByClassroom(DivisionID As Nullable(Of Integer), FamilyID As Nullable(Of Integer), ChildID As Nullable(Of Integer), ProviderID As Nullable(Of Integer), ProgramID As Nullable(Of Integer), SpecialistID As Nullable(Of Integer), StartDate As Nullable(Of Date), StopDate As Nullable(Of Date), DataSource As Integer, Optional previouslyBilled As Int16 = 2) As ActionResult

            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("ChildID", "A valid child ID is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate_FFClassroom", "A valid service start date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate_FFClassroom", "A valid service stop date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate_FFClassroom", "StopDate_FFClassroom", "The service stop date must be on or after the service start date."))

            ' Set again so the view gets the shared rules plus the classroom rules above.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            ViewData("DivisionID") = DivisionID
            ViewData("FamilyID") = FamilyID
            ViewData("ChildID") = ChildID
            ViewData("ProviderID") = ProviderID
            ViewData("StartDate") = StartDate
            ViewData("StopDate") = StopDate
            ViewData("ProgramID") = ProgramID
            ViewData("SpecialistID") = SpecialistID
            ViewData("UserName") = _FamilyFeeEntryRepository.Username
            ViewData("DataSource") = DataSource
            ViewData("PreviouslyBilled") = previouslyBilled

            'return view
            Return View()

        End Function
        ''' <summary>
        ''' Shows the New view with an empty entry; its rules target the _subform fields plus Rate,
        ''' Units and Total, which get currency and numeric checks rather than the not-empty checks
        ''' that Add uses.
        ''' </summary>
        Function NewFeeEntry() As ActionResult

            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("FamilyID_subform", "A valid family ID is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("ChildID_subform", "A valid child ID is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate_subform", "A valid date is required for the start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate_subform", "A valid date is required for the stop date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate_subform", "StopDate_subform", "Stop date must be on or after start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("ProgramID_subform", "You must select a Program."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("CareTimeID", "You must select a Care Time."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("RateTypeID", "You must select a Rate Type."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateCurrency("Rate", "The rates must be a numeric value."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNumeric("Units", "The units must be a numeric value."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateCurrency("Total", "The totals must be a numeric value."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("ChildID_subform", "You must select a Child."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("FamilyID_subform", "You must select a Family."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            ' The repository's user ID is passed to the New view.
            ViewData("UserID") = _FamilyFeeEntryRepository.UserID

            'Return view
            Return View("New", New FamilyFeeEntry)

        End Function
        ''' <summary>
        ''' Sums Total over the repository list for the criteria and returns it as JSON over GET.
        ''' The family parameter is named famID, so a request must send famID for the family filter
        ''' to bind: entries of 40.00 and 12.50 give FeeTotal 52.50, and an empty list gives 0.
        ''' </summary>
        Function UpdateTotals(famID As Nullable(Of Integer), childID As Nullable(Of Integer), divisionID As Nullable(Of Integer), programID As Nullable(Of Integer), specialistID As Nullable(Of Integer), providerID As Nullable(Of Integer), startDate As Nullable(Of Date), stopDate As Nullable(Of Date), Optional previouslyBilled As Int16 = 2) As JsonResult
            Dim familyFeeList = _FamilyFeeEntryRepository.List(famID, childID, divisionID, programID, specialistID, providerID, startDate, stopDate, previouslyBilled)

            Dim total As Decimal = 0
            For Each item In familyFeeList
                total = total + item.Total
            Next
            Return Json(New With {.FeeTotal = total}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>Validator to check parameters for showing a list or summary of data.</summary>
        Public Class CriteriaValidator
            Inherits ModelValidation.ValidatorBase
            Implements ModelValidation.ICustomEntityValidator(Of Object)

#Region "Interface implementations"
            ''' <summary>
            ''' Holds the last form passed to Validate; each rule receives this copy.
            ''' </summary>
            Public FormData As Object

            ''' <summary>Validate properties to be sure all values are acceptable to the controller.</summary>
            ''' <returns>Be default, validation is an AND of all items validated.  Set IsValid to False if value is False.</returns>
            Public Overloads Function Validate(ByRef FormData As Object) As Boolean Implements ModelValidation.ICustomEntityValidator(Of Object).Validate
                'Set local copy of form data
                Me.FormData = FormData
                'All properties that require validation should have a rule listed here
                For Each item In Validations
                    ' Every rule runs even after one fails, and this class only ever sets IsValid
                    ' to False, so one failed rule makes the whole result False.
                    If Not item.Validate(Me.FormData) Then IsValid = False
                Next
                ' IsValid starts from whatever the base class holds; no line in this class sets it
                ' to True.
                Return IsValid
            End Function
#End Region
            ''' <summary>
            ''' Starts with an empty rule list, which the controller fills in OnActionExecuting and
            ''' in its form actions.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Validations = New List(Of ModelValidation.ValidationBase)
            End Sub
        End Class
    End Class


End Namespace

' Serves the Setup screens for rate books and their detail descriptions and age-bracketed rates,
' returning full views, partial views, HTML option fragments and JSON for the client script.
' Before every action, OnActionExecuting builds a fresh CAREDataRepository and a
' RateBookRepository that shares its Entities context, so reads and writes in one request go
' through the same context. The detail actions fetch RateBookDetailRepository from
' CAREDataRepository the first time they need it. Most dialog actions add entries to the shared
' Validator and pass its client-side rules, plus the repository validators' rules, to the view
' through ViewData("ClientSideValidations"). A typical path runs from NewDetail or NewRateSheet
' through CreateDetailRate or CopyRateBookDetail, which redirect to EditDetail, and then to
' SaveRateBookDetailRate, which redirects to ShowRateBookDetailRate.
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.Setup.Controllers
Imports System.Web.Mvc
Imports CAREWeb.Utilities

Namespace CAREWeb.Areas.Setup.Controllers

    Public Class RateBookController
        Inherits EntityListController(Of RateBook)

        ''' <summary>
        ''' Runs before each action and sets up all per-request state the actions use. The
        ''' repositories are rebuilt with the current user's name, and the base call comes last,
        ''' after the primary repository, validator, form name and success messages are in place.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            CAREDataRepository = New CAREData.CAREDataRepository(New CAREEntities, User.Identity.Name)
            ' Passing CAREDataRepository.Entities means rate book changes and the lookups done
            ' through CAREDataRepository (RateBooks, ScheduleDetails, RatebookDetailRepository)
            ' share one context.
            RateBookRepository = New RateBookRepository(CAREDataRepository.Entities, User.Identity.Name)
            SetPrimaryRepository(RateBookRepository)
            CustomPropertyObjectName = "SetupRateBookForm"
            AddValidator(RateBookRepository.RateBookValidator)
            ViewData("SetupItem") = "RateBook"
            ViewData("SetupItemDisplay") = "Rate Book"
            ViewData("ActionButton_Width") = "7%"
            ViewData("Name_Width") = "87%"

            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."
            ' The raw User-Agent header is handed to the view unchanged, and may be Nothing if the
            ' request did not send one.
            ViewData("UserAgent") = Request.Headers("User-Agent")
            MyBase.OnActionExecuting(filterContext)
        End Sub

        Private RateBookRepository As RateBookRepository

        ''' <summary>
        ''' Stays Nothing until a detail action first assigns it from
        ''' CAREDataRepository.RatebookDetailRepository; any action that uses it must do that check
        ''' first, as the detail actions below do.
        ''' </summary>
        Private RateBookDetailRepository As RateBookDetailRepository

        ''' <summary>
        ''' Shared criteria validator for the dialogs. Actions add their own rules to it, and its
        ''' ClientSideValidations list is then copied into the view's validation list.
        ''' </summary>
        Public Validator As CriteriaValidator
        Public Sub New()

            Validator = New CriteriaValidator

        End Sub
        ''' <summary>
        ''' Binds only the properties in PropertyList, with "Name" added here, from the posted form
        ''' onto the rate book. LocalEntity and entityRecord are the same object, so both branches
        ''' return that instance whether or not binding succeeded; binding failures are recorded by
        ''' TryUpdateModel in ModelState.
        ''' </summary>
        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object
            Dim LocalEntity As RateBook = entityRecord
            PropertyList.Add("Name")
            If MyBase.TryUpdateModel(LocalEntity, PropertyList.ToArray, form.ToValueProvider) Then
                Return LocalEntity
            Else
                Return entityRecord
            End If
        End Function
        ''' <summary>
        ''' Builds the main rate book page. The client-side rules combine the repository's rate book
        ''' validator with three criteria rules added here, so the page checks the description list,
        ''' the numeric ID and the inactive date in the browser.
        ''' </summary>
        Function Index() As ActionResult

            Dim ClientSideValidations As New List(Of CAREData.ModelValidation.ValidationBase)
            Validator.Validations.Add(New ValidateNotEmptyListItem("Description_Criteria", "You must select a description."))
            Validator.Validations.Add(New ValidateNumeric("RateBookID", "Rate book ID  must be a numeric value."))
            Validator.Validations.Add(New ValidateDate("InactiveDate_Criteria", "A valid inactive date is required."))
            ClientSideValidations.AddRange(RateBookRepository.RateBookValidator.ClientSideValidations)
            ClientSideValidations.AddRange(Validator.ClientSideValidations)
            ViewData("ClientSideValidations") = ClientSideValidations

            ' The description drop-down is filled from RateBookDetail_Description called with the
            ' arguments (0, 1).
            ViewData("Description") = RateBookRepository.RateBookDetail_Description(0, 1)

            ' An empty date dictionary is supplied so the view has an effective-date list to
            ' render before any description is chosen.
            ViewData("EffectiveDate") = New Dictionary(Of String, String)
            Return View()
        End Function

        '-- - View Functions--- -
        Function CopyToNew(RateBookID As Integer) As JsonResult
            ' Copies the rate book through the repository, then loads the copy by its new ID and
            ' returns that record's ID as JSON.
            Dim NewRateBookID As Integer = RateBookRepository.CopyToNew(RateBookID, Nothing)
            Dim RateBook As RateBook = RateBookRepository.Find(NewRateBookID)
            Return Json(New With {.RateBookID = RateBook.ID}, JsonRequestBehavior.AllowGet)
        End Function
        ''' <summary>
        ''' RateBookIDTo is optional. Whatever ID the repository returns is sent back as "result".
        ''' </summary>
        Function CopyFromExisting(RateBookIDFrom As Integer, RateBookIDTo As Integer?) As JsonResult
            Dim NewRateBookID As Integer = RateBookRepository.CopyFromExisting(RateBookIDFrom, RateBookIDTo)
            Return Json(New With {.result = NewRateBookID}, JsonRequestBehavior.AllowGet)
        End Function
        ''' <summary>
        ''' Any exception from Find or Delete is caught and its message returned in "error", with
        ''' "result" left Nothing; on success "error" is an empty string.
        ''' </summary>
        Function DeleteRateBook(ByVal RateBookID As Integer) As JsonResult
            Dim entityRecord As RateBook
            Dim result As Object = Nothing
            Dim errorMsg As String = ""
            Try
                entityRecord = RateBookRepository.Find(RateBookID)
                result = RateBookRepository.Delete(entityRecord)
            Catch ex As Exception
                errorMsg = ex.Message
            End Try
            Return Json(New With {.result = result, .[error] = errorMsg}, JsonRequestBehavior.AllowGet)
        End Function
        ''' <summary>
        ''' A missing rate book still produces a response: Id 0, an empty name and providerID 0. A
        ''' book whose ProviderID is Nothing also reports 0 through the If coalesce.
        ''' </summary>
        Function GetRateBook(ByVal ID As Integer) As JsonResult
            Dim RateBook As RateBook = RateBookRepository.Find(ID)
            Dim RateBookID As Integer = 0
            Dim RateBookName As String = ""
            Dim ProviderID As Integer = 0
            If RateBook IsNot Nothing Then
                RateBookID = RateBook.ID
                RateBookName = RateBook.Name
                ProviderID = If(RateBook.ProviderID, 0)
            End If
            Return Json(New With {.Id = RateBookID, .name = RateBookName, .providerID = ProviderID}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Looks the ID up in CAREDataRepository.RateBooks(0). The ?. operator makes Name Nothing
        ''' when no book matches, so the JSON carries a null name instead of throwing.
        ''' </summary>
        Function RateBookName(ByVal RateBookID As Integer) As JsonResult
            Dim Name As String = CAREDataRepository.RateBooks(0) _
                                .Find(Function(e) e.ID = RateBookID)?.Name
            Return Json(New With {.name = Name}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Only forwards its arguments to the _Criteria partial; RateBookName is exposed to the
        ''' view as "ProviderName".
        ''' </summary>
        Function RateBookFromProvider(ByVal RateBookID As Integer?, ByVal NewRateBook As Boolean, ByVal RateBookName As String, ByVal ProviderID As Integer?) As ActionResult

            ViewData("RateBookID") = RateBookID
            ViewData("ProviderName") = RateBookName
            ViewData("ProviderID") = ProviderID
            ViewData("NewRateBook") = NewRateBook
            Return View("_Criteria")
        End Function

        Function RateBookSearchCriteria(ByVal RateBookID As Integer) As ActionResult
            ViewData("RateBookID") = RateBookID
            Return View("_Search")
        End Function
        ''' <summary>
        ''' Sets up the print criteria dialog. Start and stop date rules are added to the shared
        ''' Validator, and the same description list and empty effective-date dictionary as Index
        ''' are supplied.
        ''' </summary>
        Function RateBookReportCriteria(ByVal RateBookID As Integer) As ActionResult
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid Start Date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid Stop Date is required."))
            ClientSideValidations.AddRange(Validator.ClientSideValidations)
            ViewData("ClientSideValidations") = ClientSideValidations
            ViewData("RateBookID") = RateBookID
            ViewData("Description") = RateBookRepository.RateBookDetail_Description(0, 1)
            ViewData("EffectiveDate") = New Dictionary(Of String, String)
            Return View("_Print")
        End Function
        ''' <summary>
        ''' Rebuilds the rate book drop-down as one HTML string that starts with a blank option of
        ''' value 0. For books (5, "A&amp;B") and (9, "C") the result is &lt;option value=0&gt;
        ''' &lt;/option&gt;&lt;option value=5&gt;A&amp;amp;B&lt;/option&gt;&lt;option
        ''' value=9&gt;C&lt;/option&gt;.
        ''' </summary>
        Function RequeryRateBook() As JsonResult
            Dim RequeryRecordSet As String = "<option value=0> </option>"
            ' The anonymous rows are read late-bound through Object in the loop below; Item.ID and
            ' Item.Name resolve to the lowercase id and name members because VB member lookup
            ' ignores case.
            Dim OptionResult As Object = From r In RateBookRepository.List(0) Select New With {.id = r.ID, .name = r.Name}
            For Each Item As Object In OptionResult
                ' Names are HTML-encoded so markup characters in a book name stay text inside the
                ' option; the numeric ID is written unquoted.
                RequeryRecordSet = RequeryRecordSet & "<option value=" & Item.ID & ">" & System.Web.HttpUtility.HtmlEncode(CStr(Item.Name)) & "</option>"
            Next
            Return Json(New With {.rateBooks = RequeryRecordSet}, JsonRequestBehavior.AllowGet)
        End Function
        Public Function ShowSearch() As ActionResult
            Return View("_Search")
        End Function
        ''' <summary>
        ''' Both search terms go straight to the repository; id may be Nothing and Name may be
        ''' empty.
        ''' </summary>
        Public Function Search(ByVal id As Integer?, Name As String) As ActionResult
            Dim RateBookSearchResult As List(Of CAREData.RateBookSearch) = RateBookRepository.Search(id, Name)
            Return View("_SearchResults", RateBookSearchResult)
        End Function

        ''' <summary>
        ''' Prepares the add/edit dialog. Only Mode "Edit" fills the book's ID and name; any other
        ''' mode leaves them Nothing so the form opens blank. ProviderID is taken from the found
        ''' book in either mode.
        ''' </summary>
        Function RateBookModification(ByVal RateBookID As Integer?, ByVal Mode As String) As ActionResult

            Dim RateBook As RateBook = RateBookRepository.Find(RateBookID)
            ViewData("RateBookID") = If(Mode = "Edit", RateBookID, Nothing)
            ViewData("Mode") = Mode
            ViewData("ProviderID") = RateBook.ProviderID
            ViewData("RateBookName") = If(Mode = "Edit", RateBook.Name, Nothing)
            Return View("_Modification")

        End Function

        ''' <summary>
        ''' Mode "Add" (an exact, case-sensitive match) creates a new book. Any other value loads
        ''' the existing book by RateBookID and updates it. The response carries the ID of the
        ''' record returned by Create or Update.
        ''' </summary>
        Function SaveRateBook(ByVal Mode As String, ByVal RateBookID As Integer?, ByVal ProviderID As Integer?, ByVal RateBookName As String) As JsonResult

            Dim RateBook, Result As RateBook
            If Mode = "Add" Then
                RateBook = New RateBook
                RateBook.Name = RateBookName
                RateBook.ProviderID = ProviderID
                Result = RateBookRepository.Create(RateBook)
            Else
                RateBook = RateBookRepository.Find(RateBookID)
                RateBook.Name = RateBookName
                RateBook.ProviderID = ProviderID
                Result = RateBookRepository.Update(RateBook)
            End If
            Return Json(New With {.RateBookID = Result.ID}, JsonRequestBehavior.AllowGet)

        End Function

        ''' <summary>
        ''' Copies a detail's rates from CopyFromEffectiveDate to EffectiveDateTo, passing CreateNew
        ''' through to the repository. The target date is kept in TempData, which survives the
        ''' redirect, and the browser is then sent to EditDetail for the detail ID the repository
        ''' returned.
        ''' </summary>
        Public Function CopyRateBookDetail(ByVal RateBookID As Integer, ByVal CopyRateBookDetailID As Integer, ByVal RateBookDetailDisplay As Integer, ByVal CopyFromEffectiveDate As Date, ByVal EffectiveDateTo As Date, ByVal CreateNew As Integer) As ActionResult
            Dim result = RateBookRepository.CopyRateBookDetail(RateBookID, CopyRateBookDetailID, CopyFromEffectiveDate, EffectiveDateTo, CreateNew)
            TempData("LastEffectiveDate") = EffectiveDateTo.ToShortDateString
            Return RedirectToAction("EditDetail", New With {.RateBookID = RateBookID, .RateBookDetailID = result, .RateBookDetailDisplay = RateBookDetailDisplay})
        End Function
        ''' <summary>
        ''' Opens the detail editor. Validation rules come from the description validator plus a
        ''' required-description rule. The incoming EffectiveDate is shown as "LastEffectiveDate"
        ''' while "EffectiveDate" is cleared, and Mode defaults to "Edit".
        ''' </summary>
        Public Function EditDetail(ByVal RateBookID As Integer, ByVal RateBookDetailID As Integer, ByVal RateBookDetailDisplay As Integer, Optional ByVal EffectiveDate As Date? = Nothing, Optional ByVal Mode As String = "Edit") As ActionResult
            If RateBookDetailRepository Is Nothing Then RateBookDetailRepository = CAREDataRepository.RatebookDetailRepository
            Dim ClientSideValidations As New List(Of CAREData.ModelValidation.ValidationBase)
            ClientSideValidations.AddRange(RateBookDetailRepository.RateBookDetailDescriptionValidator.ClientSideValidations)
            Validator.Validations.Add(New ValidateNotEmptyListItem("Description_Criteria", "You must select a description."))
            ClientSideValidations.AddRange(Validator.ClientSideValidations)
            ViewData("ClientSideValidations") = ClientSideValidations

            Dim RateBookDetail As RateBookDetail = RateBookDetailRepository.FindDetail(RateBookDetailID)
            ViewData("EffectiveDate") = Nothing
            ViewData("LastEffectiveDate") = EffectiveDate
            ViewData("RateBookID") = RateBookID
            ViewData("RatebookDetailID") = RateBookDetailID
            ViewData("RateDisplay") = RateBookDetailDisplay
            ViewData("Mode") = Mode

            Return View("_DetailEdit", RateBookDetail)
        End Function

        ''' <summary>
        ''' Finds or creates the detail that rates will be entered for, then redirects to EditDetail
        ''' with NewEffectiveDate and Mode. There are three paths: an existing ID with CopyingRates
        ''' copies its rates to a new date, an existing ID without it simply reloads, and an ID of 0
        ''' or less looks the detail up by book and description.
        ''' </summary>
        Public Function CreateDetailRate(ByVal RateBookID As Integer, ByVal RateBookDetailID As Integer, ByVal DescriptionID As Integer, ByVal RateBookDetailDisplay As Integer, ByVal Mode As String, Optional ByVal ExistingEffectiveDate As Date? = Nothing, Optional ByVal NewEffectiveDate As Date? = Nothing, Optional ByVal CopyingRates As Boolean = False) As ActionResult
            If RateBookDetailRepository Is Nothing Then RateBookDetailRepository = CAREDataRepository.RatebookDetailRepository


            Dim result As RateBookDetail
            'If we have an existing ratebookdetailid, or we're copying rates we need to find the detail and use it to create the our rates.
            If RateBookDetailID > 0 Then
                If CopyingRates Then
                    ' The copy runs with CreateNew False, and the detail ID the repository returns
                    ' is reloaded so the redirect targets the copy.
                    Dim CopiedRateBookDetailID = RateBookRepository.CopyRateBookDetail(RateBookID, RateBookDetailID, ExistingEffectiveDate, NewEffectiveDate, False)
                    result = RateBookDetailRepository.Find(CopiedRateBookDetailID)
                Else
                    result = RateBookDetailRepository.Find(RateBookDetailID)
                End If
            Else 'If we've already created a detail there won't be an id yet, so we need to find the detail based on the description chosen by the user.
                ' For example, with RateBookID 3, DescriptionID 7 and no existing detail, a new
                ' detail linked to book 3 and description 7 is created, and its saved ID is used
                ' in the redirect.
                result = RateBookDetailRepository.FindByRateBookAndDescription(RateBookID, DescriptionID)
                If result Is Nothing Then
                    ' Create now
                    result = RateBookDetailRepository.[New]
                    result.RateBookID = RateBookID
                    result.RateBookDetailDescriptionID = DescriptionID
                    result = RateBookDetailRepository.Create(result)
                End If
            End If

            Return RedirectToAction("EditDetail", New With {.RateBookID = RateBookID, .RateBookDetailID = result.ID, .RateBookDetailDisplay = RateBookDetailDisplay, .EffectiveDate = NewEffectiveDate, .Mode = Mode})

        End Function


        ''' <summary>
        ''' Deletion is refused, with validate False and nothing removed, whenever any
        ''' ScheduleDetail row references this detail, whatever its dates. Otherwise the detail is
        ''' deleted and validate True is returned.
        ''' </summary>
        Public Function DeleteDetailRate(ByVal RateBookDetailID As Integer) As JsonResult
            If RateBookDetailRepository Is Nothing Then RateBookDetailRepository = CAREDataRepository.RatebookDetailRepository

            Dim IsDeleteAble = (From ScheduleDetail In CAREDataRepository.Entities.ScheduleDetails Where ScheduleDetail.RateBookDetailID = RateBookDetailID).FirstOrDefault Is Nothing
            If Not IsDeleteAble Then
                Return Json(New With {.validate = False}, JsonRequestBehavior.AllowGet)
            End If
            Dim entityRecord As RateBookDetail
            Dim result As Object
            entityRecord = RateBookDetailRepository.Find(RateBookDetailID)
            result = RateBookDetailRepository.Delete(entityRecord)
            Return Json(New With {.validate = True}, JsonRequestBehavior.AllowGet)

        End Function

        ''' <summary>
        ''' Saves the new inactive date, where Nothing clears it, then returns a fresh description
        ''' option list as HTML content rather than JSON so the caller can replace the drop-down in
        ''' place.
        ''' </summary>
        Public Function UpdateRateBookDetail(ByVal RateBookDetailID As Integer, ByVal RateBookDetailDisplay As Integer, ByVal InactiveDate As Date?) As ContentResult
            If RateBookDetailRepository Is Nothing Then RateBookDetailRepository = CAREDataRepository.RatebookDetailRepository
            Dim RateBookDetail = RateBookDetailRepository.Find(RateBookDetailID)
            RateBookDetail.InactiveDate = InactiveDate
            RateBookDetailRepository.Update(RateBookDetail)

            ' The list is reloaded after the update so the changed detail appears with its new
            ' inactive state.
            Dim RdList As List(Of RateBookDetail) = RateBookRepository.RateBookDetail_Description(RateBookDetail.RateBookID, RateBookDetailDisplay)
            Dim OptionList As String = "<option value=""""></option>"
            For Each r As RateBookDetail In RdList
                ' Each option carries isInactive as "True" or "False" and the inactive date text,
                ' which is empty when the detail has no inactive date because an empty Nullable
                ' formats as an empty string. Only the description name is HTML-encoded.
                OptionList &= "<option isInactive=" & r.InactiveDate.HasValue.ToString & " InactiveDate= " & DefaultIfEmpty(r.InactiveDate.ToString, "") & " value=" & r.ID.ToString & ">" & System.Web.HttpUtility.HtmlEncode(r.RateBookDetailDescription.Name) & "</option>"
            Next
            Return Content(OptionList, "text/html")
        End Function

        ''' <summary>
        ''' Lists the age-bracket rates for one detail on one effective date.
        ''' </summary>
        Public Function RateBookDetailRateListing(ByVal RateBookDetailID As Integer, ByVal EffectiveDate As Date?, ByVal RateBookDetailDisplay As Integer) As ActionResult
            Dim RateBookDetailList As List(Of RateBookDetail_subDetailItem)
            ' The comparison with a Nothing EffectiveDate yields Nothing, which If treats as
            ' False, so both a missing date and Date.MinValue give an empty list without a
            ' repository call.
            If EffectiveDate <> Date.MinValue Then
                RateBookDetailList = RateBookRepository.RateBookDetail_subDetail(RateBookDetailID, EffectiveDate)
            Else
                RateBookDetailList = New List(Of RateBookDetail_subDetailItem)()

            End If
            ViewData("RateBookDetailID") = RateBookDetailID
            ViewData("EffectiveDate") = EffectiveDate
            ViewData("RateDisplay") = RateBookDetailDisplay
            Return View("ListContent", RateBookDetailList)
        End Function

        ''' <summary>
        ''' Reloads the rates for the detail and date and picks the row whose ID equals TokenID;
        ''' Detail is Nothing when no row matches.
        ''' </summary>
        Function ShowRateBookDetailRate(ByVal TokenID As String, ByVal RateBookDetailID As Integer, ByVal EffectiveDate As Date?, ByVal RateBookDetailDisplay As Integer) As ActionResult

            Dim Detail As RateBookDetail_subDetailItem = RateBookRepository.RateBookDetail_subDetail(RateBookDetailID, EffectiveDate).Find(Function(e) e.ID = TokenID)

            ViewData("RateDisplay") = RateBookDetailDisplay
            ViewData("EffectiveDate") = EffectiveDate
            Return View("Show", Detail)

        End Function

        ''' <summary>
        ''' Opens the add-rate form, with required start and stop age rules, and a new item already
        ''' tied to the detail and effective date so those values post back with the form.
        ''' </summary>
        Function NewDetailRate(ByVal RateBookDetailID As Integer, ByVal EffectiveDate As Date, ByVal RateBookDetailDisplay As Integer) As ActionResult
            Dim ClientSideValidations As New List(Of CAREData.ModelValidation.ValidationBase)
            Validator.Validations.Add(New ValidateNotEmpty("StartAge", "You must select a starting age."))
            Validator.Validations.Add(New ValidateNotEmpty("StopAge", "You must select an ending age."))
            ClientSideValidations.AddRange(Validator.ClientSideValidations)
            ViewData("ClientSideValidations") = ClientSideValidations
            ViewData("RateDisplay") = RateBookDetailDisplay

            Return View("Add", New RateBookDetail_subDetailItem With {.RateBookDetailID = RateBookDetailID, .EffectiveDate = EffectiveDate})
        End Function
        ''' <summary>
        ''' Same age rules as NewDetailRate, but the model is the existing rate row found by TokenID
        ''' for the given detail and date.
        ''' </summary>
        Function EditDetailRate(TokenID As String, RateBookDetailID As Integer, EffectiveDate As Date, RateBookDetailDisplay As Integer) As ActionResult
            Dim ClientSideValidations As New List(Of CAREData.ModelValidation.ValidationBase)
            Validator.Validations.Add(New ValidateNotEmpty("StartAge", "You must select a starting age."))
            Validator.Validations.Add(New ValidateNotEmpty("StopAge", "You must select an ending age."))
            ClientSideValidations.AddRange(Validator.ClientSideValidations)
            ViewData("ClientSideValidations") = ClientSideValidations

            Dim Detail As RateBookDetail_subDetailItem = RateBookRepository.RateBookDetail_subDetail(RateBookDetailID, EffectiveDate).Find(Function(e) e.ID = TokenID)
            ViewData("RateDisplay") = RateBookDetailDisplay
            Return View("Edit", Detail)

        End Function

        ''' <summary>
        ''' Handles both add and edit of a rate row. An empty String_ID means a new row built from
        ''' the posted detail ID and date; otherwise the existing row is located by token. Posted
        ''' values are bound onto it, the age bracket is checked with ValidateAge, and valid saves
        ''' redirect to ShowRateBookDetailRate using the token the repository returns.
        ''' </summary>
        Function SaveRateBookDetailRate(entryData As FormCollection) As ActionResult

            Dim RateBookDetailID As Integer = entryData("RateBookDetailID")
            Dim EffectiveDate As Date = entryData("EffectiveDate")
            Dim TokenID As String = entryData("String_ID")
            ' The original ages are what the row held before editing. They go to ValidateAge and,
            ' on edit, to UpdateRateBookDetailRate alongside the new ages.
            Dim OriginalStartAge As Decimal = DefaultIfEmpty(entryData("OriginalStartAge"), Nothing)
            Dim OriginalStopAge As Decimal = DefaultIfEmpty(entryData("OriginalStopAge"), Nothing)
            ' A blank age field is handled through DefaultIfEmpty with 0 as the fallback.
            Dim StartAge As Decimal = DefaultIfEmpty(entryData("StartAge"), 0)
            Dim StopAge As Decimal = DefaultIfEmpty(entryData("StopAge"), 0)
            Dim Detail As RateBookDetail_subDetailItem = Nothing
            If TokenID <> "" Then
                Detail = RateBookRepository.RateBookDetail_subDetail(RateBookDetailID, EffectiveDate).Find(Function(e) e.ID = TokenID)
            Else
                Detail = New RateBookDetail_subDetailItem
                Detail.RateBookDetailID = RateBookDetailID
                Detail.EffectiveDate = EffectiveDate
            End If
            Dim Result
            Try
                ' Only the listed properties are bound from the form. UpdateModel throws when
                ' binding fails, which lands in the Catch below rather than reaching the save.
                UpdateModel(Of RateBookDetail_subDetailItem)(Detail, New String() {"RateBookDetailID", "EffectiveDate", "StartAge", "StopAge", "FullFeeRateHourly", "FullTimeRateHourly", "PartTimeRateHourly", "FullFeeRateDaily", "FullTimeRateDaily", "PartTimeRateDaily", "FullFeeRateWeekly", "FullTimeRateWeekly", "PartTimeRateWeekly", "FullFeeRateMonthly", "FullTimeRateMonthly", "PartTimeRateMonthly"}, entryData.ToValueProvider)
                ' ValidateAge runs after binding but before any save, so an overlapping bracket
                ' never reaches the repository.
                Dim IsValid As Boolean = RateBookRepository.ValidateAge(RateBookDetailID, EffectiveDate, StartAge, StopAge, OriginalStartAge, OriginalStopAge)
                If TokenID <> "" Then
                    If IsValid Then
                        Result = RateBookRepository.UpdateRateBookDetailRate(Detail, OriginalStartAge, OriginalStopAge)
                        ' RateDisplay is read back from the posted form so the redirected view
                        ' keeps the same rate display.
                        Return RedirectToAction("ShowRateBookDetailRate", New With {.TokenID = Result, .RateBookDetailID = RateBookDetailID, .EffectiveDate = EffectiveDate, .RateBookDetailDisplay = entryData("RateDisplay")})
                    Else
                        Dim Message = "This age bracket overlaps an age bracket already entered for this description. Please modify the entry."
                        DisplayNotice(Message)
                        Return View("Edit", Detail)
                    End If
                Else
                    If IsValid Then
                        Result = RateBookRepository.CreateRateBookDetailRate(Detail)
                        Return RedirectToAction("ShowRateBookDetailRate", New With {.TokenID = Result, .RateBookDetailID = RateBookDetailID, .EffectiveDate = EffectiveDate, .RateBookDetailDisplay = entryData("RateDisplay")})
                    Else
                        Dim Message = "This age bracket overlaps an age bracket already entered for this description. Please modify the entry."
                        DisplayNotice(Message)
                        Return View("Add", Detail)
                    End If
                End If

            Catch ex As Exception
                ' The exception message goes to the view. Edits return to the Edit view as they
                ' are, while adds also show a notice telling the user to enter data or cancel.
                ViewData("Error") = ex.Message
                If TokenID <> "" Then
                    Return View("Edit", Detail)
                Else
                    Dim Message = "Enter data or cancel entry by clicking on the button with the red circle."
                    DisplayNotice(Message)
                    Return View("Add", Detail)
                End If
            End Try


        End Function

        ''' <summary>
        ''' Identifies the rate row to delete by detail, start age, stop age and effective date.
        ''' Returning Nothing makes MVC send an empty response.
        ''' </summary>
        Function DeleteRateBookDetailRate(RateBookDetailID As Integer, StartAge As Decimal, StopAge As Decimal, EffectiveDate As Date) As ActionResult

            RateBookRepository.DeleteRateBookDetailRate(RateBookDetailID, StartAge, StopAge, EffectiveDate)
            Return Nothing
        End Function

        ''' <summary>
        ''' Unlike DeleteDetailRate, this blocks deletion only when a schedule using this detail
        ''' covers EffectiveDate. The covered range includes both ends: a date equal to the
        ''' schedule's StopDate is blocked, and the day after it is allowed.
        ''' </summary>
        Public Function DeleteDetailRateByEffectiveDate(ByVal RateBookDetailID As Integer, EffectiveDate As Date) As JsonResult

            If RateBookDetailRepository Is Nothing Then RateBookDetailRepository = CAREDataRepository.RatebookDetailRepository

            'updated to check by Schedule Effective Date.
            Dim IsDeleteAble = (From ScheduleDetail In CAREDataRepository.Entities.ScheduleDetails.Include("Schedule")
                                Where ScheduleDetail.RateBookDetailID = RateBookDetailID _
                                And (EffectiveDate >= ScheduleDetail.Schedule.StartDate _
                                And EffectiveDate <= ScheduleDetail.Schedule.StopDate)).FirstOrDefault Is Nothing
            If Not IsDeleteAble Then
                Return Json(New With {.validate = False}, JsonRequestBehavior.AllowGet)
            End If
            Dim entityRecord As RateBookDetail
            Dim result As Object
            entityRecord = RateBookDetailRepository.Find(RateBookDetailID)
            ' Removes only the rates for this detail on the given effective date, through
            ' RateBookRepository.
            result = RateBookRepository.RateBookDetail_DeleteByEffectiveDate(RateBookDetailID, EffectiveDate)

            Return Json(New With {.validate = True}, JsonRequestBehavior.AllowGet)

        End Function

        ''' <summary>
        ''' Prepares the new-detail wizard. A valid EffectiveDate rule is added, the new detail is
        ''' attached to its loaded rate book for the view, and Mode is fixed to "Add" with no last
        ''' effective date.
        ''' </summary>
        Public Function NewDetail(ByVal RateBookID As Integer, ByVal RateBookDetailID As Integer, ByVal RateBookDetailDisplay As Integer, ByVal DescriptionID As Integer) As ActionResult
            If RateBookDetailRepository Is Nothing Then RateBookDetailRepository = CAREDataRepository.RatebookDetailRepository
            Dim ClientSideValidations As New List(Of CAREData.ModelValidation.ValidationBase)
            ClientSideValidations.AddRange(RateBookDetailRepository.RateBookDetailDescriptionValidator.ClientSideValidations)
            Validator.Validations.Add(New ValidateDate("EffectiveDate", "A valid effective date is required."))
            ClientSideValidations.AddRange(Validator.ClientSideValidations)
            ViewData("ClientSideValidations") = ClientSideValidations
            Dim RateBookDetail As RateBookDetail = New RateBookDetail
            RateBookDetail.RateBookID = RateBookID
            RateBookDetail.RateBook = RateBookRepository.Find(RateBookID)
            ' The description list is requested with the display value minus one and the display
            ' value itself; for RateBookDetailDisplay 2 that is RateBookDetail_Description(1, 2).
            ViewData("Description") = RateBookRepository.RateBookDetail_Description(RateBookDetailDisplay - 1, RateBookDetailDisplay)
            ' The effective dates already on file for this description, book and display are
            ' supplied so the view can list them.
            ViewData("EffectiveDate") = RateBookRepository.RateBook_EffectiveDate(DescriptionID, RateBookID, RateBookDetailDisplay)
            ViewData("DescriptionID") = DescriptionID
            ViewData("RateBookID") = RateBookID
            ViewData("RateDisplay") = RateBookDetailDisplay
            ViewData("LastEffectiveDate") = Nothing
            ViewData("Mode") = "Add"
            Return View("_DetailNew", RateBookDetail)
        End Function

        ''' <summary>
        ''' Prepares the new-rate-sheet wizard. It checks the new effective date and tells the view
        ''' through RatesExist whether any effective dates already exist for this description, book
        ''' and display.
        ''' </summary>
        Function NewRateSheet(ByVal RateBookID As Integer, ByVal RateBookDetailID As Integer, ByVal RateBookDetailDisplay As Integer, ByVal DescriptionID As Integer) As ActionResult
            If RateBookDetailRepository Is Nothing Then RateBookDetailRepository = CAREDataRepository.RatebookDetailRepository

            Dim EffectiveDate = RateBookRepository.RateBook_EffectiveDate(DescriptionID, RateBookID, RateBookDetailDisplay)

            Dim ClientSideValidations As New List(Of CAREData.ModelValidation.ValidationBase)

            ClientSideValidations.AddRange(RateBookDetailRepository.RateBookDetailDescriptionValidator.ClientSideValidations)
            Validator.Validations.Add(New ValidateDate("NewEffectiveDate", "A valid effective date is required."))
            ClientSideValidations.AddRange(Validator.ClientSideValidations)
            ViewData("ClientSideValidations") = ClientSideValidations
            ViewData("DescriptionID") = DescriptionID
            ViewData("RateBookID") = RateBookID
            ViewData("RateDisplay") = RateBookDetailDisplay
            ViewData("EffectiveDate") = EffectiveDate
            ViewData("RatesExist") = EffectiveDate.Count > 0
            ViewData("RatebookDetailID") = RateBookDetailID
            Return View("_NewRateSheetWizard")

        End Function
        ''' <summary>
        ''' Without an effective date the view gets an empty list and the repository is not queried;
        ''' with one, the detail rows for that book, display, date and description are loaded.
        ''' </summary>
        Public Function RateBookDetailList(ByVal ID As Integer?, ByVal RateBookDetailDisplay As Integer, EffectiveDate As Date?, ByVal DescriptionID As Integer) As ActionResult
            Dim DetailList = New List(Of RateBook_subRateBookDetailItem)()
            If EffectiveDate IsNot Nothing Then
                DetailList = RateBookRepository.RateBookDetailList(ID, RateBookDetailDisplay, EffectiveDate, DescriptionID)
            End If
            ' The rights the user holds on the detail form are passed on so the view can decide
            ' which actions to offer.
            ViewData("RateBookDetailRights") = CAREDataRepository.SecurityRepository.FindObjectRights("SetupRateBookDetailForm")
            ViewData("RateBookID") = ID
            ViewData("RateDisplay") = RateBookDetailDisplay

            Return View("_Detail", DetailList)
        End Function

        Function RequeryEffectiveDate(ByVal RateBookDescriptionID As Integer, ByVal RateBookID As Integer, RatebookDetailDisplay As Integer) As JsonResult

            Dim Dates As Dictionary(Of String, String) = RateBookRepository.RateBook_EffectiveDate(RateBookDescriptionID, RateBookID, RatebookDetailDisplay)

            ' isEmpty lets the client tell that no effective dates exist without inspecting the
            ' dictionary.
            Return Json(New With {.effectiveDates = Dates, .isEmpty = Dates.Count = 0}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' IncludeAll passes 0 in place of the rate book ID, so RateBookID is ignored in that case.
        ''' </summary>
        Function RequeryDescription(ByVal RateBookID As Integer?, ByVal RateDisplay As Integer, Optional ByVal IncludeAll As Boolean = False) As JsonResult

            Dim RdList As List(Of RateBookDetail)
            If IncludeAll Then
                RdList = RateBookRepository.RateBookDetail_Description(0, RateDisplay)
            Else
                RdList = RateBookRepository.RateBookDetail_Description(RateBookID, RateDisplay)
            End If

            ' descInfo leaves out rows whose ID is -1 and turns the description ID into text. A
            ' missing description gives a Nothing name.
            Dim RequeryRecordSet = (From r In RdList Where r.ID <> -1).Select(Function(r) New With {.ID = r.ID, .RateBookDetailDescriptionID = r.RateBookDetailDescriptionID.ToString, .RateBookDetailDescriptionName = If(r.RateBookDetailDescription IsNot Nothing, r.RateBookDetailDescription.Name, Nothing), .InactiveDate = r.InactiveDate})
            Dim OptionList As String = ""
            ' The option list is built from every row, including ID -1. The option value is the
            ' description ID and the detail ID rides along in the ratebookdetailid attribute; a
            ' missing description name results in empty option text.
            For Each r As RateBookDetail In RdList
                OptionList &= "<option ratebookdetailid=" & r.ID.ToString & " value=" & r.RateBookDetailDescriptionID.ToString & ">" & System.Web.HttpUtility.HtmlEncode(If(r.RateBookDetailDescription IsNot Nothing, r.RateBookDetailDescription.Name, Nothing)) & "</option>"
            Next
            Return Json(New With {.descInfo = RequeryRecordSet, .desc = OptionList.ToString}, JsonRequestBehavior.AllowGet)

        End Function

        ''' <summary>
        ''' Only forwards its arguments and the detail-form rights to the default view for this
        ''' action.
        ''' </summary>
        Function AdvanceSetting(ByVal RateBookID As Integer, ByVal RateBookDetailID As Integer?, ByVal EffectiveDate As Date?, ByVal RateBookDetailDisplay As Integer, ByVal DescriptionID As Integer, ByVal CalledFromPv As Boolean) As ActionResult
            ViewData("RateBookDetailRights") = CAREDataRepository.SecurityRepository.FindObjectRights("SetupRateBookDetailForm")
            ViewData("RateBookDetailID") = RateBookDetailID
            ViewData("EffectiveDate") = EffectiveDate
            ViewData("RateDisplay") = RateBookDetailDisplay
            ViewData("DescriptionID") = DescriptionID
            ViewData("RateBookID") = RateBookID
            ViewData("CalledFromPv") = CalledFromPv
            Return View()
        End Function

        ''' <summary>
        ''' Loads the detail with FindDetail and opens the rate list view for it. Mode defaults to
        ''' "Add".
        ''' </summary>
        Public Function RateBookDetailRate(ByVal RateBookDetailID As Integer, ByVal EffectiveDate As Date?, ByVal RateBookDetailDisplay As Integer, Optional ByVal Mode As String = "Add") As ActionResult
            If RateBookDetailRepository Is Nothing Then RateBookDetailRepository = CAREDataRepository.RatebookDetailRepository
            ViewData("RateBookDetailID") = RateBookDetailID
            ViewData("EffectiveDate") = EffectiveDate
            ViewData("RateDisplay") = RateBookDetailDisplay
            ViewData("Mode") = Mode
            Dim RateBookDetail As RateBookDetail = RateBookDetailRepository.FindDetail(RateBookDetailID)
            Return View("List", RateBookDetail)

        End Function
        ''' <summary>
        ''' Collects the effective dates for this description, book and display, plus the rate book
        ''' name and description name read through the detail's related records, for the deletion
        ''' listing view.
        ''' </summary>
        Public Function RateBookDetailDeletionList(ByVal RateBookID As Integer, ByVal RateBookDetailID As Integer, ByVal RateBookDetailDisplay As Integer, ByVal DescriptionID As Integer) As ActionResult
            Dim EffectiveDate = RateBookRepository.RateBook_EffectiveDate(DescriptionID, RateBookID, RateBookDetailDisplay)
            If RateBookDetailRepository Is Nothing Then RateBookDetailRepository = CAREDataRepository.RatebookDetailRepository
            Dim RateBookDetail As RateBookDetail = RateBookDetailRepository.FindDetail(RateBookDetailID)
            ViewData("RateBookName") = RateBookDetail.RateBook.Name
            ViewData("Description") = RateBookDetail.RateBookDetailDescription.Name

            ViewData("RateBookDetailID") = RateBookDetailID
            ViewData("EffectiveDate") = EffectiveDate

            Return View("_DetailListing")
        End Function


#Region "Model classes"
        ''' <summary>
        ''' Simple rule list used by the dialogs. The controller adds ValidationBase entries to
        ''' Validations, and Validate runs all of them against one form-data object.
        ''' </summary>
        Public Class CriteriaValidator
            Inherits ValidatorBase
            Implements CAREData.ModelValidation.ICustomEntityValidator(Of Object)

            ''' <summary>
            ''' Starts with an empty Validations list so actions can add rules right away.
            ''' </summary>
            Public Sub New()
                Validations = New List(Of CAREData.ModelValidation.ValidationBase)
            End Sub
            ''' <summary>
            ''' Holds the form data from the most recent Validate call.
            ''' </summary>
            Public FormData As Object
            ''' <summary>
            ''' Every validation runs even after one fails, and any failure sets the inherited
            ''' IsValid to False. No code here sets it back to True, so the returned value is
            ''' whatever IsValid already held once no validation fails.
            ''' </summary>
            Public Function Validate(ByRef FormData As Object) As Boolean Implements ICustomEntityValidator(Of Object).Validate
                Me.FormData = FormData
                For Each Validation As CAREData.ModelValidation.ValidationBase In Validations
                    If Not Validation.Validate(Me.FormData) Then
                        IsValid = False
                    End If
                Next
                Return IsValid
            End Function
        End Class
#End Region
    End Class

End Namespace

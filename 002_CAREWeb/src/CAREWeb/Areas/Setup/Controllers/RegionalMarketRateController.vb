' Two MVC setup controllers for regional market rates and rate book detail descriptions, built on
' the shared EntityListController base. Before every action, OnActionExecuting creates a
' CAREDataRepository and then an entity repository over the same Entities. It registers that
' repository as primary, adds its validator and sets messages and view data, and only then calls
' the base. BindModel limits form binding to a fixed list of property names. The rate controller
' also works out rate criteria, lists and pages rates by effective date, and copies and deletes
' rate schedules. It serves descriptions and effective dates as JSON for client-side forms.
Imports System.Web.Mvc
Imports CAREData
Imports CAREWeb.Helpers

Namespace CAREWeb.Areas.Setup.Controllers
    Public Class RegionalMarketRateController
        Inherits EntityListController(Of RegionalMarketRate)

        'Complete our concrete reference to our repository
        Private RegionalMarketRateRepository As RegionalMarketRateRepository

        ''' <summary>
        ''' Rows per page for both paginated rate listings, so page 1 shows rows 1 to 20 and page 2
        ''' shows rows 21 to 40.
        ''' </summary>
        Const pageSize = 20

        ''' <summary>
        ''' Every action uses the RegionalMarketRateRepository and CAREDataRepository fields
        ''' assigned here. The rate repository is built over CAREDataRepository.Entities, so both
        ''' repositories work against the same entity context.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            RegionalMarketRateRepository = New RegionalMarketRateRepository(CAREDataRepository.Entities, User.Identity.Name)

            'Tell the base controller what our primary Repository is
            SetPrimaryRepository(RegionalMarketRateRepository)

            'Form name for the custom property form
            CustomPropertyObjectName = "SetupRegionalMarketRateForm"

            'Add validators
            AddValidator(RegionalMarketRateRepository.RegionalMarketRateValidator)

            ' Column widths for the rate list view. The eight percentages add up to 94%.
            ViewData("SetupItem") = "RegionalMarketRate"
            ViewData("SetupItemDisplay") = "Regional Market Rate"
            ViewData("ActionButton_Width") = "7%"
            ViewData("RMRDescriptionID_Width") = "22%"
            ViewData("EffectiveDate_Width") = "14%"
            ViewData("ProviderTypeID_Width") = "23%"
            ViewData("AgeBracketID_Width") = "7%"
            ViewData("CareTimeID_Width") = "7%"
            ViewData("RateTypeID_Width") = "7%"
            ViewData("Rate_Width") = "7%"
            ViewData("UserName") = User.Identity.Name
            ' These messages are set on every request, before the base handler runs.
            ' DeleteSuccessMessage is also returned directly by DeleteRMRSchedule.
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."
            'We need to know this so we can render the correct form (desktop or mobile versions)
            ViewData("UserAgent") = Request.Headers("User-Agent")

            ' The base handler runs last, after the primary repository, validator, messages and
            ' view data are all in place.
            MyBase.OnActionExecuting(filterContext)
        End Sub

        ''' <summary>
        ''' Only the names added to PropertyList are copied from the form onto the entity. Both
        ''' branches return the same object, because CType on a class reference does not copy it.
        ''' Binding failure is therefore shown through ModelState, not through the return value.
        ''' </summary>
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim EntityToUpdate As RegionalMarketRate = CType(entityRecord, RegionalMarketRate)

            'Add every property that could be changed by this form (or set a breakpoint to find the property names)
            PropertyList.Add("RMRDescriptionID")
            PropertyList.Add("EffectiveDate")
            PropertyList.Add("ProviderTypeID")
            PropertyList.Add("AgeBracketID")
            PropertyList.Add("CareTimeID")
            PropertyList.Add("RateTypeID")
            PropertyList.Add("Rate")

            'Do the Update
            If TryUpdateModel(EntityToUpdate, PropertyList.ToArray, form.ToValueProvider) Then
                Return EntityToUpdate
            Else
                Return entityRecord 'Validators failed
            End If
        End Function

        ''' <summary>
        ''' Renders the default view; the rate data itself comes from the Criteria and list actions.
        ''' </summary>
        Function Index() As ActionResult
            Return View()
        End Function

        ''' <summary>
        ''' Builds the criteria panel. The provider's type and the child's age bracket become
        ''' default filters, and a list of rate descriptions and a default effective date are
        ''' chosen. Either filter stays 0 when it cannot be resolved.
        ''' </summary>
        Function Criteria(ChildID As Integer?, ProviderID As Integer?, ScheduleID As Integer?, StartDate As Date?, StopDate As Date?) As ActionResult
            Dim ProviderType As Integer = 0
            Dim Age As Integer = 0

            ' ProviderID is nullable, so comparing Nothing with 0 yields Nothing, which If treats
            ' as False and the lookup is skipped. ChildID and ScheduleID below behave the same
            ' way.
            If ProviderID > 0 Then
                ProviderType = CAREDataRepository.Entities.Providers.Where(Function(e) e.ID = ProviderID).FirstOrDefault().ProviderTypeID
            End If

            If ChildID > 0 Then
                Dim child = CAREDataRepository.Entities.Children.Where(Function(e) e.ID = ChildID).FirstOrDefault()
                If child IsNot Nothing Then
                    Dim bday = child.BirthDate
                    ' Age is measured on StartDate when one is given, otherwise on today's date.
                    Dim childAge = Utilities.CalculateAge(bday, IIf(IsNothing(StartDate), Date.Today, StartDate))
                    ' The bracket's lower bound is inclusive and its upper bound exclusive. A
                    ' child aged 3 matches MinAge 3 and MaxAge 5, but a child aged 5 does not.
                    Dim AgeBracket = CAREDataRepository.Entities.AgeBrackets.Where(Function(e) e.MinAge <= childAge And e.MaxAge > childAge).FirstOrDefault()
                    If AgeBracket IsNot Nothing Then
                        Age = AgeBracket.ID
                    End If
                End If
            End If

            'Get a list of RMRDescriptions depending on the type of form we are called from
            Dim RMRDescriptions As List(Of RMRDescription)
            ' When the page is opened from a schedule, descriptions come from the schedule detail
            ' repository and StartDate may be replaced. Otherwise they come from the payment entry
            ' repository, using the child, provider and date range.
            If ScheduleID > 0 Then
                RMRDescriptions = CAREDataRepository.ScheduleDetailTempRepository(0).GetRMRDescription(ScheduleID)

                ' StartDate resolution works as follows. If UseCurrentDate is off, a given
                ' StartDate is kept, or else StopDate is used when only it is given. In every
                ' other case the current time is used, except when UseCurrentDate is on and
                ' StopDate is before now; then StopDate wins. For example, with UseCurrentDate on
                ' and StopDate a week ago, StartDate becomes that StopDate. A missing StopDate
                ' makes the comparison Nothing, which falls through to now.
                Dim UseCurrentDate As Boolean = CAREDataRepository.ScheduleRepository(0).Find(ScheduleID).UseCurrentDate
                Dim dtm As Date = Now
                If (UseCurrentDate = False) And StartDate.HasValue Then
                    StartDate = StartDate
                ElseIf (UseCurrentDate = False) And (StartDate.HasValue = False) And (StopDate.HasValue = True) Then
                    StartDate = StopDate
                Else
                    StartDate = If(UseCurrentDate And StopDate < dtm, StopDate, dtm)
                End If

            Else
                RMRDescriptions = CAREDataRepository.ProviderPaymentEntryRepository(0).GetRMRDescription(ChildID, ProviderID, StartDate, StopDate)
            End If

            ' Distinct removes repeats using RMRDescription's default equality. The deduplicated
            ' list is only used for the view; the default date below reads the original list.
            Dim CriteriaNoDupes As New List(Of RMRDescription)
            'Make sure there is no duplicate
            CriteriaNoDupes.AddRange(RMRDescriptions.Distinct.ToList)

            'Get the default effective date for our description
            Dim DefaultEffectiveDate As Object = Nothing

            ' The default effective date comes from the first description only. It takes the first
            ' entry, in GetEffectiveDate's order, whose parsed date is on or before StartDate. If
            ' none qualifies, FirstOrDefault returns an empty KeyValuePair and the default date is
            ' Nothing.
            If RMRDescriptions.Count > 0 Then
                If RMRDescriptions(0) IsNot Nothing Then
                    DefaultEffectiveDate = RegionalMarketRateRepository.GetEffectiveDate(RMRDescriptions(0).ID).Where(Function(e) CDate(e.Value) <= StartDate).FirstOrDefault().Value
                Else
                    ViewData("Error") = "Program is required to display rates."
                End If
            Else
                ' An empty description list and a Nothing first entry both produce the same error
                ' text for the view.
                ViewData("Error") = "Program is required to display rates."
            End If

            'Set values for the default view.
            ViewData("RMRDescription") = CriteriaNoDupes
            ViewData("DefaultEffectiveDate") = DefaultEffectiveDate
            ViewData("ProviderTypeID") = ProviderType
            ViewData("AgeBracketID") = Age

            Return View("_Criteria")
        End Function

        ''' <summary>
        ''' Only copies the filters into ViewData for the List view; the rows are loaded later by
        ''' the ListContent actions. An omitted EffectiveDate arrives as Date's default value,
        ''' 1/1/0001.
        ''' </summary>
        Function ListByEffectiveDate(Optional parentId As Integer = 0, Optional DescriptionID As Integer = 0, Optional ProviderTypeID As Integer = 0,
                                                                        Optional AgeBracketID As Integer = 0,
                                                                        Optional CareTimeID As Integer = 0,
                                                                        Optional RateTypeID As Integer = 0,
                                                                        Optional IsNew As Boolean = False,
                                                                        Optional CalledForm As String = Nothing,
                                                                        Optional EffectiveDate As Date = Nothing) As ActionResult
            'Need to set these values in order for the link back to the parent tab to work correctly
            ViewData("parentId") = parentId

            ViewData("EffectiveDate") = EffectiveDate
            ViewData("DescriptionID") = DescriptionID
            ViewData("IsNew") = IsNew
            ViewData("ProviderTypeID") = ProviderTypeID
            ViewData("AgeBracketID") = AgeBracketID
            ViewData("CareTimeID") = CareTimeID
            ViewData("RateTypeID") = RateTypeID
            ViewData("CalledForm") = CalledForm

            Return View("List")
        End Function

        ''' <summary>
        ''' Loads the filtered rates and always renders page 1. A missing DescriptionID or
        ''' EffectiveDate makes .Value throw InvalidOperationException. That exception is handled by
        ''' the general Catch, which reports a system error and falls back to an empty list.
        ''' </summary>
        Function ListContentByEffectiveDate(EffectiveDate As Date?, DescriptionID As Integer?, ProviderTypeID As Integer?, AgeBracketID As Integer?, CareTimeID As Integer?, RateTypeID As Integer?, IsNew As Boolean, Optional CalledForm As String = Nothing, Optional parentId As Integer = 0) As ActionResult
            'Need to set these values in order for the link back to the parent tab to work correctly
            ViewData("parentId") = parentId

            ViewData("EffectiveDate") = EffectiveDate
            ViewData("DescriptionID") = DescriptionID
            ViewData("IsNew") = IsNew
            ViewData("ProviderTypeID") = ProviderTypeID
            ViewData("AgeBracketID") = AgeBracketID
            ViewData("CareTimeID") = CareTimeID
            ViewData("RateTypeID") = RateTypeID
            ViewData("CalledForm") = CalledForm
            Dim RegionalMarketRate As List(Of RegionalMarketRate)
            Try
                Dim Count As Integer? = 0
                RegionalMarketRate = RegionalMarketRateRepository.ListByEffectiveDate(ProviderTypeID, AgeBracketID, CareTimeID, RateTypeID, parentId, DescriptionID.Value, EffectiveDate.Value)
                ' A Nothing result leaves Count at 0. The PaginatedList constructor below still
                ' receives the Nothing list through AsQueryable.
                If RegionalMarketRate IsNot Nothing Then Count = RegionalMarketRate.Count
                Return View("ListContent", New PaginatedList(Of RegionalMarketRate)(RegionalMarketRate.AsQueryable, "RMRSummary", 1, pageSize, 9, "RegionalMarketRate", "ListContentPage", New With {.Page = -1, .parentID = parentId}, True, Count))

            Catch ex As ModelValidation.ModelValidationException
                ' Validation failures are reported against the primary repository registered in
                ' OnActionExecuting.
                ProcessValidationErrors(ex, PrimaryRepository)
                RegionalMarketRate = New List(Of RegionalMarketRate)
            Catch ex As Exception
                ProcessSystemError(ex)
                RegionalMarketRate = New List(Of RegionalMarketRate)
            End Try
            ' Reached only after an exception. ListContent then receives a plain empty List rather
            ' than a PaginatedList.
            Return View("ListContent", RegionalMarketRate)
        End Function

        ''' <summary>
        ''' Serves the later pages of the same query that ListContentByEffectiveDate runs, for the
        ''' page number requested. There is no Try here, so a missing Page, DescriptionID or
        ''' EffectiveDate raises its exception to the caller.
        ''' </summary>
        Function ListContentPage(Page As Integer?, parentId As Integer, EffectiveDate As Date?, DescriptionID As Integer?, ProviderTypeID As Integer?, AgeBracketID As Integer?, CareTimeID As Integer?, RateTypeID As Integer?, IsNew As Boolean, Optional CalledForm As String = Nothing) As ActionResult
            'Need to set these values in order for the link back to the parent tab to work correctly
            ViewData("EffectiveDate") = EffectiveDate
            ViewData("DescriptionID") = DescriptionID
            ViewData("IsNew") = IsNew
            ViewData("ProviderTypeID") = ProviderTypeID
            ViewData("AgeBracketID") = AgeBracketID
            ViewData("CareTimeID") = CareTimeID
            ViewData("RateTypeID") = RateTypeID
            ViewData("CalledForm") = CalledForm

            Dim Count As New Integer?(0)
            Dim RegionalMarketRate = RegionalMarketRateRepository.ListByEffectiveDate(ProviderTypeID, AgeBracketID, CareTimeID, RateTypeID, parentId, DescriptionID.Value, EffectiveDate.Value)
            If RegionalMarketRate IsNot Nothing Then Count = RegionalMarketRate.Count
            Dim paged = New PaginatedList(Of RegionalMarketRate)(RegionalMarketRate.AsQueryable, "RMRSummary", Page.Value, pageSize, 9, "RegionalMarketRate", "ListContentPage", New With {.Page = -1, .parentID = parentId}, True, Count)
            Return View("ListContent", paged)
        End Function

        ''' <summary>
        ''' Returns plain text in both outcomes: the validation message on failure, or
        ''' DeleteSuccessMessage on success. Any other exception is not caught here.
        ''' </summary>
        Function DeleteRMRSchedule(EffectiveDate As Date?, DescriptionID As Integer?) As ActionResult
            Try
                RegionalMarketRateRepository.DeleteRMRSchedule(EffectiveDate, DescriptionID)

            Catch ex As ModelValidation.ModelValidationException
                ' The validation message is both queued as a notice and sent back as the response
                ' body.
                DisplayNotice(ex.Message)
                Return Content(ex.Message)
            End Try

            'Return equals display message
            Return Content(DeleteSuccessMessage)
        End Function

        ' GET: Setup/RegionalMarketRate/CopyRMRCriteria
        'Launch a form with options for copying a schedule
        Function CopyRMRCriteria(DescriptionID As Integer, EffectiveDate As Date?) As ActionResult
            ' The source schedule is passed to the copy form as its description and effective
            ' date.
            ViewData("SourceDate") = EffectiveDate
            ViewData("SourceDescriptionID") = DescriptionID

            'We're going to populate the list in the Default View
            ViewData("EffectiveDate_Criteria") = New List(Of String)
            Return View()
        End Function
        ''' <summary>
        ''' Copies one description's rate schedule at SourceDate to a destination date and
        ''' description. The count returned by the repository is sent back as the success field.
        ''' </summary>
        Function CopyRMR(SourceDescriptionID As Integer, SourceDate As Date, DestinationDate As Date, DestinationDescriptionID As Integer) As JsonResult

            Dim Count As Integer = RegionalMarketRateRepository.CopyRMRSchedule(SourceDescriptionID, SourceDate, DestinationDate, DestinationDescriptionID)

            ' AllowGet is required for MVC to return JSON to a GET request.
            Return Json(New With {.success = Count}, JsonRequestBehavior.AllowGet)
        End Function

        Function CreateDescription(Description As String) As JsonResult
            ' Saves a new description with only its name set. The response then returns the whole
            ' description list, including the new entry.
            RegionalMarketRateRepository.CreateDescription(New RMRDescription With {.Name = Description})
            Dim RMRDescription As List(Of RMRDescription) = RegionalMarketRateRepository.DescriptionList()

            Return Json(New With {.result = RMRDescription}, JsonRequestBehavior.AllowGet)
        End Function

        Function OpenRMRDescription() As ActionResult
            Return View("_RMRDescription")
        End Function

        Function PopulateEffectiveDate(DescriptionID As Integer) As JsonResult
            ' The dictionary is serialised as a JSON object whose keys and values are both
            ' strings. Criteria reads the same dictionary, parsing each value with CDate.
            Dim ProgramDate As Dictionary(Of String, String) = RegionalMarketRateRepository.GetEffectiveDate(DescriptionID)

            Return Json(New With {.docs = ProgramDate}, JsonRequestBehavior.AllowGet)

        End Function
    End Class

    ''' <summary>
    ''' Follows the same OnActionExecuting and BindModel pattern as the rate controller, but sets no
    ''' column widths or user name. Its only action is Index.
    ''' </summary>
    Public Class RateBookDetailDescriptionController
        Inherits EntityListController(Of RateBookDetailDescription)

        'Complete our concrete reference to our repository
        Private RateBookDetailDescriptionRepository As RateBookDetailDescriptionRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            RateBookDetailDescriptionRepository = New RateBookDetailDescriptionRepository(CAREDataRepository.Entities, User.Identity.Name)

            'Tell the base controller what our primary Repository is
            SetPrimaryRepository(RateBookDetailDescriptionRepository)

            'Form name for the custom property form
            CustomPropertyObjectName = "SetupRateBookDetailDescriptionForm"

            'Add validators
            AddValidator(RateBookDetailDescriptionRepository.RateBookDetailDescriptionValidator)

            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            'We need to know this so we can render the correct form (desktop or mobile versions)
            ViewData("UserAgent") = Request.Headers("User-Agent")

            MyBase.OnActionExecuting(filterContext)
        End Sub

        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            ' Assigning from Object without a cast relies on implicit narrowing conversion being
            ' allowed.
            Dim EntityToUpdate As RateBookDetailDescription = entityRecord

            'Add every property that could be changed by this form (or set a breakpoint to find the property names)
            PropertyList.Add("Name")
            ' Ten fields can be bound from the form; anything else posted with it is ignored by
            ' TryUpdateModel.
            PropertyList.Add("FullFee")
            PropertyList.Add("InactiveDate")
            PropertyList.Add("PaymentTypeID")
            PropertyList.Add("SiblingDiscount")
            PropertyList.Add("Evening")
            PropertyList.Add("Weekend")
            PropertyList.Add("SpecialNeeds")
            PropertyList.Add("ProgramID")
            PropertyList.Add("BillingCategoryID")
            'Do the Update
            If TryUpdateModel(EntityToUpdate, PropertyList.ToArray, form.ToValueProvider) Then
                Return EntityToUpdate
            Else
                Return entityRecord
            End If
        End Function

        ''' <summary>
        ''' Renders the default view for the description setup screen.
        ''' </summary>
        Function Index() As ActionResult
            Return View()
        End Function

    End Class

End Namespace

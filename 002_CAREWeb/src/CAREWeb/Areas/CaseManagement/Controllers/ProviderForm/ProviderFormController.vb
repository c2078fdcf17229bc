' Three MVC controllers built on EntityListController handle records that belong to a provider:
' documentation requests, status entries and direct deposit notifications. For each request,
' OnActionExecuting builds a CAREDataRepository for the current user and reads the provider's id
' from route values or the query string. It then creates a child repository scoped to that id,
' makes it the primary repository, registers its validator and sets the messages, all before the
' base handler runs. The BindModel overrides copy only a fixed list of posted fields onto the
' entity. The extra actions return JSON for template and document lookups, or render views for
' required-document assignment and date-filtered lists.
Imports CAREWeb.Utilities
Imports CAREWeb.CAREWeb.Areas.CaseManagement.Models.ProviderForm
Imports CAREData
Imports CAREData.ModelValidation
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Dynamic
Imports System.Web
Imports System.Web.Mvc
Imports System.Web.Script.Serialization

Namespace CAREWeb.Areas.CaseManagement.Controllers.ProviderForm


#Region "Required Document For Documentation"

    ''' <summary>
    ''' Handles documentation requests for one provider, including which required documents are
    ''' attached to a request and which letter templates it can use.
    ''' </summary>
    Public Class ProviderRequestForDocumentationController
        Inherits EntityListController(Of ProviderRequestForDocumentation)

        ''' <summary>
        ''' Scoped to the provider id resolved in OnActionExecuting, so it is rebuilt on every
        ''' request and used by every action below.
        ''' </summary>
        Private ProviderRequestForDocumentationRepository As ProviderRequestForDocumentationRepository

        ''' <summary>
        ''' Route and query values convert to Integer here, so a missing value becomes 0, and 0
        ''' equals Nothing in the checks that follow.
        ''' </summary>
        Private providerID As Integer

        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            ' Sources are tried in order: route id, query id, query parentid, route parentid. For
            ' example, with /Add?parentid=42 and no id, the first two give 0 and the third gives
            ' 42.
            providerID = filterContext.RouteData.Values("id")
            If providerID = Nothing Then providerID = filterContext.HttpContext.Request.QueryString("id")

            If providerID = Nothing Then providerID = filterContext.HttpContext.Request.QueryString("parentid")

            If providerID = Nothing Then providerID = filterContext.RouteData.Values("parentid")

            ' The repository has to exist before the primary-repository, validator and
            ' property-name setup below, all of which use it.
            ProviderRequestForDocumentationRepository = CAREDataRepository.ProviderRequestForDocumentationRepository(providerID)

            'Set the primary repo
            SetPrimaryRepository(ProviderRequestForDocumentationRepository)
            ' Name of the entity properties object
            CustomPropertyObjectName = "ProviderRequestForDocumentationForm"
            'Add model validator
            AddValidator(ProviderRequestForDocumentationRepository.ProviderRequestForDocumentationValidations)
            'inline style listing

            InlineStyleListing = False
            CreateSuccessMessage = "The request for documentation record was successfully created."
            DeleteSuccessMessage = "The request for documentation record was successfully deleted."
            UpdateSuccessMessage = "The request for documentation record was successfully updated."

            ' The base handler runs last, after the repository, validator and messages are in
            ' place.
            MyBase.OnActionExecuting(filterContext)
        End Sub

        ''' <summary>
        ''' Manually bind the model from the form post
        ''' </summary>
        ''' <param name="entityRecord"></param>
        ''' <returns></returns>
        ''' <remarks>Called by AddNew and Update</remarks>
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            ' This is a reference conversion, so both return branches below hand back the same
            ' object.
            Dim ProviderRequestForDoc As ProviderRequestForDocumentation = entityRecord
            ' These names are the only properties TryUpdateModel may set from the form; any other
            ' posted field is ignored.
            PropertyList.Add("CreationDate")
            PropertyList.Add("EffectiveDate")
            PropertyList.Add("PrintAddress")
            PropertyList.Add("Spanish")
            PropertyList.Add("Notes")
            PropertyList.Add("TemplateTypeID")
            PropertyList.Add("TemplateID")
            ' TryUpdateModel returns False when a value fails to convert or validate, and the
            ' errors are left in ModelState.
            If TryUpdateModel(ProviderRequestForDoc, PropertyList.ToArray(), form.ToValueProvider) Then
                Return ProviderRequestForDoc  ' return the new item so it can be saved
            Else
                Return entityRecord  ' no changes
            End If

        End Function

        ''' <summary>
        ''' A record is saved as soon as the add screen opens, so the Show view edits a persisted
        ''' entity rather than an empty form.
        ''' </summary>
        Public Overrides Function Add(Optional parentId As Integer = 0) As ActionResult
            SetClientSideValidations()
            ViewData("parentId") = parentId
            ' The value 1 matches the TemplateTypeID branch in RequeryRequestForDocTemplate that
            ' selects templates whose Letter flag is False.
            ViewData("TemplateTypeID") = 1

            Dim autoCreateEntity As ProviderRequestForDocumentation
            Try
                autoCreateEntity = ProviderRequestForDocumentationRepository.[New]()
                autoCreateEntity.ProviderID = parentId
                autoCreateEntity.CreationDate = DateTime.Today
                autoCreateEntity.EffectiveDate = DateTime.Today
                autoCreateEntity.PrintAddress = 2
                ' Create returns the saved entity, which replaces the local instance passed to the
                ' view.
                autoCreateEntity = ProviderRequestForDocumentationRepository.Create(autoCreateEntity)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                autoCreateEntity = ProviderRequestForDocumentationRepository.[New]()
            End Try
            Return View("Show", autoCreateEntity)
        End Function

        ''' <summary>
        ''' Update the Required doc for docmentation record
        ''' Override parent
        ''' </summary>
        ''' <param name="form">contains the record id and the form values</param>
        ''' <returns></returns>
        ''' <remarks>
        ''' Called via ajax from EditNoProvider or EditInline
        ''' </remarks>
        Public Overrides Function Update(id As Integer, form As FormCollection, Optional parentId As Integer = 0) As ActionResult
            ' The posted LoadAction is copied into ViewData so the view rendered by the base
            ' Update can read it.
            ViewData("LoadAction") = form("LoadAction")
            Return MyBase.Update(id, form, parentId)
        End Function

        <HttpGet>
        Public Function RequiredDocuments(ByVal parentID As Integer, ByVal id As Integer) As JsonResult

            ' The True argument selects the documents assigned to request id; UpdateDocuments uses
            ' the same call to fill AssignedDocuments.
            Dim requiredDocs As List(Of ProviderRequiredDocument) = ProviderRequestForDocumentationRepository.RequiredDocuments(id, True)

            Dim Result As New Dictionary(Of String, String)
            For Each document In requiredDocs

                ' Dictionary.Add throws if two documents share an ID, so ids in the list must be
                ' unique.
                Result.Add(document.ID.ToString(), document.Name)
            Next

            ' MVC rejects JSON for GET requests unless AllowGet is given; the client receives docs
            ' as an id to name map.
            Return Json(New With {.docs = Result}, JsonRequestBehavior.AllowGet)
        End Function

        <HttpGet>
        Public Function FindTemplate(ByVal TemplateID As Integer) As JsonResult
            Dim Result As Boolean = False

            ' An unknown TemplateID leaves Result False, so the response is letter 0 instead of an
            ' error.
            Dim ProviderNOATemplate As ProviderNOATemplate = _CAREContext.ProviderNOATemplates.FirstOrDefault(Function(e) e.ID = TemplateID)
            If ProviderNOATemplate IsNot Nothing Then
                Result = ProviderNOATemplate.Letter
            End If

            Return Json(New With {.letter = If(Result, 1, 0)}, JsonRequestBehavior.AllowGet)
        End Function


        <HttpPost()>
        Public Function UpdateDocuments(ByVal parentID As Integer, ByVal id As Integer, ByVal form As FormCollection) As ActionResult

            ViewData("ProviderID") = parentID
            ViewData("ProviderRequestForDocumentationID") = id
            ' These lists are loaded before the update so the view still has data if the update
            ' throws.
            ViewData("AssignedDocuments") = ProviderRequestForDocumentationRepository.RequiredDocuments(id, True)
            ViewData("UnassignedDocuments") = ProviderRequestForDocumentationRepository.RequiredDocuments(id, False)

            Dim ProviderRequestForDocumentation As New ProviderRequestForDocumentation

            Dim assignedDocuments As String() = {}

            ' check for nothing condition
            If Not form("assigned_documents") Is Nothing Then
                ' The hidden field holds comma-separated document ids, for example "3,7" becomes
                ' {"3","7"}. When the field is absent, an empty array is passed on.
                assignedDocuments = form("assigned_documents").Split(","c)
            End If
            Try
                Dim entity = ProviderRequestForDocumentationRepository.Find(id)
                ProviderRequestForDocumentationRepository.UpdateDocuments(id, assignedDocuments)
                ' The lists are reloaded after the update so the selector shows the new
                ' assignment.
                ViewData("AssignedDocuments") = ProviderRequestForDocumentationRepository.RequiredDocuments(id, True)
                ViewData("UnassignedDocuments") = ProviderRequestForDocumentationRepository.RequiredDocuments(id, False)
                Return View("RequiredDocumentSelector")
            Catch ex As Exception
                ' Error
                ViewData("ErrorSummary") = ex.Message
                ' Any exception is reported through ErrorSummary, and the view shows the lists
                ' loaded before the update.
                Return View("RequiredDocumentSelector")
            End Try

        End Function


        <HttpGet()>
        Public Function RequiredDocumentSelector(ByVal parentID As Integer, ByVal id As Integer?) As ActionResult
            ViewData("ProviderID") = parentID
            ViewData("ProviderRequestForDocumentationID") = id

            ViewData("AssignedDocuments") = ProviderRequestForDocumentationRepository.RequiredDocuments(id, True)
            ViewData("UnassignedDocuments") = ProviderRequestForDocumentationRepository.RequiredDocuments(id, False)
            Return View()
        End Function

        ''' <summary>
        ''' Returns the templates for a provider filtered by type, choosing the language from the
        ''' provider's native language record.
        ''' </summary>
        Function RequeryRequestForDocTemplate(ByVal parentID As Integer?, ByVal TemplateTypeID As Integer?) As JsonResult
            Dim Result As New Dictionary(Of String, String)
            Dim ProviderNOATemplates As List(Of ProviderNOATemplate)
            Dim IsSpanish As Boolean = False
            ' A provider that is missing, or has no native language, keeps IsSpanish False.
            Dim entity = CAREDataRepository.ProviderRepository().Find(parentID)

            If entity IsNot Nothing Then
                Dim lang As NativeLanguage = entity.NativeLanguage
                If lang IsNot Nothing Then
                    If lang.Code = "01" Then
                        IsSpanish = True
                    End If
                End If
            End If
            ' The template set is fetched once and then filtered by the TemplateTypeID rules in
            ' the loop.
            ProviderNOATemplates = CAREDataRepository.ProviderNOATemplates(12, IsSpanish)
            For Each noaTemplate In ProviderNOATemplates
                ' TemplateTypeID 1 keeps templates whose Letter is False, and 2 keeps those whose
                ' Letter is True. Any other value, or Nothing, leaves docs empty, because a
                ' Nothing comparison is treated as False by If.
                If noaTemplate.Letter = False And TemplateTypeID = 1 Then
                    ' The value joins type and text with a pipe, for example ID 5 with type T and
                    ' text X gives "5": "T|X".
                    Result.Add(noaTemplate.ID.ToString(), noaTemplate.TemplateType & "|" & noaTemplate.NOAText)
                ElseIf noaTemplate.Letter = True And TemplateTypeID = 2 Then
                    Result.Add(noaTemplate.ID.ToString(), noaTemplate.TemplateType & "|" & noaTemplate.NOAText)
                End If

            Next

            ' template carries the full unfiltered list, while docs holds only the filtered
            ' entries.
            Return Json(New With {.docs = Result, .template = ProviderNOATemplates}, JsonRequestBehavior.AllowGet)


        End Function


    End Class


#End Region
#Region "Provider Status Entry"

    ''' <summary>
    ''' Handles status entries for one provider and exposes that provider's red flag status to every
    ''' view.
    ''' </summary>
    Public Class ProviderStatusEntryController
        Inherits EntityListController(Of ProviderStatusEntry)

        Private ProviderRepository As ProviderRepository
        Private ProviderStatusEntryRepository As ProviderStatusEntryRepository

        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            ProviderRepository = CAREDataRepository.ProviderRepository()

            ' Only parentid is checked here, from the route first and then the query string; a
            ' missing value resolves to 0.
            Dim parentID As Integer = filterContext.RouteData.Values("parentid")
            If (parentID = Nothing) Then
                parentID = filterContext.HttpContext.Request.QueryString("parentid")
            End If
            ProviderStatusEntryRepository = CAREDataRepository.ProviderStatusEntryRepository(parentID)

            'Set the primary repo
            SetPrimaryRepository(ProviderStatusEntryRepository)
            ' Name of the entity properties object
            CustomPropertyObjectName = "ProviderStatusForm"
            'Add model validator
            AddValidator(ProviderStatusEntryRepository.ProviderStatusEntryValidator)
            CreateSuccessMessage = "The status entry was successfully created."
            DeleteSuccessMessage = "The status entry was successfully deleted."
            UpdateSuccessMessage = "The status entry was successfully updated."
            MyBase.OnActionExecuting(filterContext)

        End Sub

        ''' <summary>
        ''' Runs after each action and sets RedFlagStatus so every view of this controller can read
        ''' it.
        ''' </summary>
        Protected Overrides Sub OnActionExecuted(filterContext As ActionExecutedContext)

            ' As in OnActionExecuting, the route value is tried first, then the query string.
            Dim providerID As Integer = filterContext.RouteData.Values("parentId")
            If providerID = 0 Then providerID = filterContext.HttpContext.Request.QueryString("parentId")
            ' Only a positive id reaches the repository lookup; 0 from a missing parameter shows
            ' no red flag.
            If providerID > 0 Then
                ViewData("RedFlagStatus") = ProviderRepository.RedFlagStatus(providerID)
            Else
                ViewData("RedFlagStatus") = False
            End If
            MyBase.OnActionExecuted(filterContext)

        End Sub

        ''' <summary>
        ''' Manually bind the model from the form post
        ''' </summary>
        ''' <param name="entityRecord"></param>
        ''' <returns></returns>
        ''' <remarks>Called by AddNew and Update</remarks>
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim newStatus As ProviderStatusEntry = entityRecord
            ' Only these properties are bound from the post; ID is left out and is assigned below
            ' instead.
            PropertyList.Add("ProviderID")
            PropertyList.Add("StatusID")
            PropertyList.Add("StatusStartDate")
            PropertyList.Add("StatusStopDate")
            PropertyList.Add("StatusMemo")
            If TryUpdateModel(newStatus, PropertyList.ToArray(), form.ToValueProvider) Then 'faster

                ' A record with no ID yet (0 or less) takes the next value from the
                ' ProviderStatusID sequence, while existing records keep their ID. No ID is drawn
                ' when binding fails.
                If newStatus.ID <= 0 Then
                    newStatus.ID = Global.CAREWeb.Utilities.GetNextID("ProviderStatusID")
                End If

                Return newStatus  ' return the new item so it can be saved

            Else
                Return entityRecord  ' no changes
            End If

        End Function

    End Class

#End Region
End Namespace

Namespace CAREWeb.Areas.CaseManagement.Controllers

#Region "Provider Direct Deposit Notification"

    ''' <summary>
    ''' Handles direct deposit notifications for one provider, including summary and date-range list
    ''' views.
    ''' </summary>
    Public Class ProviderDirectDepositNotificationController
        Inherits EntityListController(Of ProviderDirectDepositNotification)

        Private ProviderDirectDepositNotificationRepository As ProviderDirectDepositNotificationRepository

        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            ' A missing parentId resolves to 0 before it is used to scope the repository.
            Dim parentID As Integer = filterContext.RouteData.Values("parentId")
            If parentID = Nothing Then parentID = filterContext.HttpContext.Request.QueryString("parentId")
            ProviderDirectDepositNotificationRepository = CAREDataRepository.ProviderDirectDepositNotificationRepository(parentID)

            'Set the primary repo
            SetPrimaryRepository(ProviderDirectDepositNotificationRepository)
            'Add model validator
            AddValidator(ProviderDirectDepositNotificationRepository.ProviderDirectDepositNotificationValidations)
            CreateSuccessMessage = "The need status record was successfully created."
            DeleteSuccessMessage = "The need status record was successfully deleted."
            UpdateSuccessMessage = "The need status record was successfully updated."

            ' This date is first day of the previous month, so any day in March gives 1 February,
            ' and January rolls back to 1 December of the prior year.
            ViewData("FirstDayofPrevMonth") = New Date(Date.Today.Year, Date.Today.Month, 1).AddMonths(-1)
            MyBase.OnActionExecuting(filterContext)

        End Sub


        ''' <summary>
        ''' Manually bind the model from the form post
        ''' </summary>
        ''' <param name="entityRecord"></param>
        ''' <returns></returns>
        ''' <remarks>Called by AddNew and Update</remarks>
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim newItem As ProviderDirectDepositNotification = entityRecord
            ' Only these four properties are taken from the form.
            PropertyList.Add("ProviderID")
            PropertyList.Add("DetailDescription1")
            PropertyList.Add("PaymentStartDate")
            PropertyList.Add("PaymentStopDate")
            If TryUpdateModel(newItem, PropertyList.ToArray(), form.ToValueProvider) Then 'faster

                Return newItem  ' return the new item so it can be saved

            Else
                Return entityRecord  ' no changes
            End If

        End Function

        ''' <summary>
        ''' Renders the ListContent view with summary items, and falls back to an empty list when
        ''' the repository throws.
        ''' </summary>
        Function ListSummaryContent(Optional parentId As Integer = 0) As ActionResult
            ViewData("ProviderID") = parentId
            Dim count As New Nullable(Of Integer)(0)
            Dim summaryItems As List(Of ProviderDirectDepositNotificationItem)

            Try
                summaryItems = ProviderDirectDepositNotificationRepository.ListSummary(parentId)
                If summaryItems IsNot Nothing Then
                    count = summaryItems.Count
                End If
                Return View("ListContent", summaryItems)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                summaryItems = New List(Of ProviderDirectDepositNotificationItem)
            Catch ex As Exception
                ProcessSystemError(ex)
                summaryItems = New List(Of ProviderDirectDepositNotificationItem)
            End Try
            Return View("ListContent", summaryItems)
        End Function

        ''' <summary>
        ''' Lists notifications within the given dates, with ShowInactive passed straight to the
        ''' repository; the search values are copied into ViewData so the view can show them again.
        ''' </summary>
        Function ListContentBySearchDates(ByVal providerID As Integer?, startDate As Date?, stopDate As Date?, ShowInactive As Integer) As ActionResult

            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate

            Dim count As New Nullable(Of Integer)(0)
            Dim items As List(Of ProviderDirectDepositNotification)

            Try
                ' The repository receives the nullable dates unchanged, so any handling of an open
                ' start or stop date happens there.
                items = ProviderDirectDepositNotificationRepository.ListBydateRange(providerID, startDate, stopDate, ShowInactive)
                If items IsNot Nothing Then
                    count = items.Count
                End If
                Return View("ListContent", items)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                items = New List(Of ProviderDirectDepositNotification)
            Catch ex As Exception
                ProcessSystemError(ex)
                items = New List(Of ProviderDirectDepositNotification)
            End Try
            Return View("ListContent", items)
        End Function
    End Class

#End Region
End Namespace

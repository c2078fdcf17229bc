' An MVC controller for the payment plan queue entries of one family, built on a generic entity
' list controller. Before every action, OnActionExecuting finds the parent family id, builds the
' payment plan queue repository for that family and registers it as the primary repository along
' with its validators. Add and Show load the family's invoices, sorted by invoice date, into
' ViewData and attach a client-side date rule. Create cleans the amount, gets a new record, binds
' the form fields to it and saves it, then redirects to Show with a saved flag carried in
' TempData. The other actions hand posting, future-activity checks and program quick picks to
' repositories.
#Region " Imports "

Imports System.ComponentModel.DataAnnotations
Imports System.IO
Imports System.Web.Mvc
Imports CAREWeb.CAREWeb.Models.Repositories
Imports CAREData
Imports CAREData.ModelValidation
Imports System.Math
Imports CAREData.ModelValidation.Validations

#End Region

Namespace CAREWeb.Areas.CaseManagement.Controllers
Public Class FamilyPaymentPlanQueueController
    Inherits EntityListController(Of FamilyPaymentPlanQueue)

    Private FamilyPaymentPlanqueueRepository As FamilyPaymentPlanQueueRepository
    Private _CashReceiptEntryRepository As CashReceiptEntryRepository

    Private FamilyRepository As FamilyRepository
    ''' <summary>
    ''' Add and Show each append a ValidateDate rule to this instance and then publish its
    ''' ClientSideValidations to the view.
    ''' </summary>
    Public Validator As New CriteriaValidator

#Region "Override Function on Action Executing"
    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        ' A missing route value converts to 0, and the Integer comparison with Nothing is a test
        ' for 0, so the query string is used whenever the route gives no usable id. A non-numeric
        ' query string value fails this conversion.
        Dim NullID As Integer = filterContext.RouteData.Values("parentId")
        If NullID = Nothing Then
            NullID = filterContext.HttpContext.Request.QueryString("parentId")
        End If
        'Get Repository to be used to populate the view
        FamilyPaymentPlanqueueRepository = CAREDataRepository.FamilyPaymentPlanqueueRepository(NullID)

        'Set Repository to be used to show list/item in primary table
        SetPrimaryRepository(FamilyPaymentPlanqueueRepository)

        'Add Any Business Validations on New Items here
        AddValidator(FamilyPaymentPlanqueueRepository.PaymentPlanQueueValidators)

        CustomPropertyObjectName = "FamilyPaymentPlanForm"
        InlineStyleListing = False

        'Message settings
        CreateSuccessMessage = "The payment plan record was successfully created."
        DeleteSuccessMessage = "The payment plan record was successfully deleted."
        UpdateSuccessMessage = "The payment plan record was successfully updated."

        ' The base class is called last, so it runs with the repository, validators and messages
        ' already set.
        MyBase.OnActionExecuting(filterContext)
    End Sub
#End Region

#Region "Validator"
    ''' <summary>
    ''' Only the seven listed properties are copied from the form. Record and entityRecord are the
    ''' same object, so both branches return it, and a failed update leaves its errors in
    ''' ModelState.
    ''' </summary>
    Public Overrides Function BindModel(ByVal entityRecord As Object, form As FormCollection) As Object
        Dim record As FamilyPaymentPlanQueue = DirectCast(entityRecord, FamilyPaymentPlanQueue)

        PropertyList.Add("FamilyID")
        PropertyList.Add("CreationDate")
        PropertyList.Add("EffectiveDate")
        PropertyList.Add("Description")
        PropertyList.Add("TotalAmount")
        PropertyList.Add("NumberOfPayments")
        PropertyList.Add("InvoiceIDs")
        If TryUpdateModel(record, PropertyList.ToArray, form.ToValueProvider) Then
            Return record
        Else
            Return entityRecord
        End If
    End Function
#End Region

#Region " Validate Date Objects "
    ''' <summary>
    ''' Runs each ValidationBase in Validations against the supplied form data.
    ''' </summary>
    Public Class CriteriaValidator
        Inherits ValidatorBase
        Implements CAREData.ModelValidation.ICustomEntityValidator(Of Object)

        Public FormData As Object

        Public Sub New()
            Me.Validations = New List(Of CAREData.ModelValidation.ValidationBase)
        End Sub

        Public Overloads Function Validate(ByRef FormData As Object) As Boolean Implements CAREData.ModelValidation.ICustomEntityValidator(Of Object).Validate
            Me.FormData = FormData
            For Each validation As CAREData.ModelValidation.ValidationBase In Me.Validations
                ' The loop carries on after a failure, so every validation runs. IsValid is only
                ' ever set to False here, so its starting value comes from ValidatorBase.
                If validation.Validate(Me.FormData) = False Then
                    Me.IsValid = False

                End If
            Next

            Return Me.IsValid
        End Function
    End Class

#End Region

    Public Overrides Function Add(Optional parentId As Integer = 0) As ActionResult

        ' The repository is created with 0, and the family is passed on each call instead.
        If FamilyRepository Is Nothing Then FamilyRepository = CAREDataRepository.FamilyRepository(0)

        Dim List = FamilyRepository.FamilyFees_NonZeroInvoice(parentId, 1)

        ' The invoices are ordered by ascending InvoiceDate, for example an invoice dated in
        ' January comes before one dated in March.
        Dim SortedList As List(Of FamilyFee_InvoiceItem) = List.OrderBy(Function(e) e.InvoiceDate).ToList

        ' An empty list becomes Nothing, so the view gets either a non-empty list or no invoices
        ' at all.
        ViewData("Invoices") = IIf(SortedList.Count > 0, SortedList, Nothing)


        Validator.Validations.Add(New ValidateDate("StartDate", "A valid effective date is required."))
        ViewData("ClientSideValidations") = Validator.ClientSideValidations
        Return MyBase.Add(parentId)
    End Function

    Public Overrides Function Show(id As Integer, Optional parentId As Integer = 0, Optional url As String = "") As ActionResult

        If FamilyRepository Is Nothing Then FamilyRepository = CAREDataRepository.FamilyRepository(0)

        Dim List = FamilyRepository.FamilyFees_NonZeroInvoice(parentId, 1)

        Dim SortedList As List(Of FamilyFee_InvoiceItem) = List.OrderBy(Function(e) e.InvoiceDate).ToList

        ViewData("Invoices") = IIf(SortedList.Count > 0, SortedList, Nothing)

        ' Reads the flag that Create stores in TempData before its redirect, so the view can tell
        ' that it was reached right after a save.
        ViewData("RecordSaved") = TempData("RecordSaved")

        Validator.Validations.Add(New ValidateDate("StartDate", "A valid effective date is required."))
        ViewData("ClientSideValidations") = Validator.ClientSideValidations
        Return MyBase.Show(id, parentId, url)
    End Function

    Public Overrides Function ListContent(Optional parentID As Integer = Nothing) As ActionResult

        ViewData("parentId") = parentID

        'generate list based on parent ID
        Dim FamilyPaymentPlanQueueList As List(Of FamilyPaymentPlanQueue)
        Try
            ' A validation exception is recorded against the primary repository and an empty list
            ' is shown, so the view still renders. Any other error is reported as a system error
            ' with the same fallback.
            FamilyPaymentPlanQueueList = FamilyPaymentPlanqueueRepository.List(parentID)
        Catch ex As ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)
            FamilyPaymentPlanQueueList = New List(Of FamilyPaymentPlanQueue)
        Catch ex As Exception
            ProcessSystemError(ex)
            FamilyPaymentPlanQueueList = New List(Of FamilyPaymentPlanQueue)
        End Try

        Return View(FamilyPaymentPlanQueueList)

    End Function

    Public Overrides Function Create(ByVal form As System.Web.Mvc.FormCollection, Optional ByVal parentId As Integer = Nothing) As ActionResult

        'create a new record
        Dim Record As New FamilyPaymentPlanQueue

        ' Removes currency signs before binding, so "$1,250.00" is bound as "1,250.00".
        form.Item("TotalAmount") = form.Item("TotalAmount").Replace("$", "")

        ViewData("parentId") = parentId

        SetClientSideValidations()


        'create in the assigned primary repository
        Dim returnRecord As FamilyPaymentPlanQueue
        Try
            returnRecord = RepositoryInterface.[New]()
        Catch svex As ModelValidation.ModelValidationException
            'ModelValidationExceptions are thrown when a user is not permissioned to create a new record, in which case, the returnRecord will be null, so in this case, 
            'we want to throw a permissions error, capture the validation error, disable this exception and run again, since the controller needs a non-empty record to generate the "Read Only" view
            ProcessValidationErrors(svex, PrimaryRepository)

            PrimaryRepository.SecurityValidations.CancelValidation = True
            returnRecord = RepositoryInterface.[New]()
            ' The flag is restored straight after the retry, so later creations are checked for
            ' permission again.
            PrimaryRepository.SecurityValidations.CancelValidation = False
        End Try

        Record = returnRecord

        'update record from user-entered data in the view
        Record = BindModel(Record, form)

        'apply logic for screwy doc load pattern... 

        If Record.ID <> Nothing And Record.ID <> Nothing = False Then
            Record.ID = form.Item("ID")
        End If

        'apply any other values not defined as form input field here
        Try

            ' EntryDate is set on the server to the current local time and is never read from the
            ' form.
            Record.EntryDate = Date.Now

            'create new record, with validation
            Record = RepositoryInterface.Create(Record)

            ViewData("RecordSaved") = True

            'display success message
            DisplayNotice(CreateSuccessMessage)

            ' ViewData does not survive the redirect below, so the flag is copied into TempData
            ' for Show to pick up.
            TempData("RecordSaved") = ViewData("RecordSaved")


            'send user to different page after successful save
            Return RedirectToAction("Show", New With {.id = Record.ID, .parentId = parentId})


        Catch ex As ModelValidationException

            ' The Add view is shown again with the bound record, so the user's input stays on the
            ' form along with the errors.
            ViewData("RecordSaved") = False

            ' process error
            ProcessValidationErrors(ex, PrimaryRepository)

            'redisplay add form
            Return View("Add", Record)
        Catch ex As Exception
            ' Non-validation failures are reported as system errors but still show the Add view
            ' with the user's input.
            ProcessSystemError(ex)
            Return View("Add", Record)
        End Try

    End Function


    Public Function Post(QueueID As Integer) As Boolean

        ' The repository's Boolean result is returned unchanged as the action result.
        Dim b As Boolean = FamilyPaymentPlanqueueRepository.post(QueueID)

        Return b

    End Function

    Function QuickPickProgram(FamilyID As Integer, ProgramFilter As String, DisplayIDs As Byte) As ActionResult


        ' Created only on first use, since only this action needs the cash receipt repository.
        If _CashReceiptEntryRepository Is Nothing Then _CashReceiptEntryRepository = CAREDataRepository.CashReceiptEntryRepository()

        Dim List = _CashReceiptEntryRepository.QuickPickProgram(FamilyID, ProgramFilter, DisplayIDs)
        ' The view receives the list together with its count in ViewData.
        ViewData("Count") = List.Count
        Return View(List)
    End Function

    Function ValidateFutureActivity(QueueID As Integer) As JsonResult

        Dim i As Integer = FamilyPaymentPlanqueueRepository.ValidateFutureActivity(QueueID)

        ' The repository's integer is returned as hasFutureActivity, and AllowGet lets clients
        ' fetch this JSON with a GET request.
        Return Json(New With {.hasFutureActivity = i}, JsonRequestBehavior.AllowGet)
    End Function


End Class
End Namespace

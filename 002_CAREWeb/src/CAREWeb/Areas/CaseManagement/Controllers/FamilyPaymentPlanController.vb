' Manages a family's payment plans in case management. Each request first finds the family id in
' the route or the query string and builds a payment plan repository scoped to it. The inherited
' list controller then runs the standard actions through that repository. Add and Show load the
' family's non-zero invoices, oldest first, for their views. Create saves the plan and then asks
' the repository to build its individual invoices from the posted form. Delete and
' RequeryPaymentPlanDetail answer with JSON for client-side callers.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.CaseManagement.Controllers
    Public Class FamilyPaymentPlanController
        Inherits EntityListController(Of FamilyPaymentPlan)

        ''' <summary>
        ''' Scoped to the family id found in OnActionExecuting and registered as the primary
        ''' repository, so the inherited actions and the custom ones here share it.
        ''' </summary>
        Private FamilyPaymentPlanRepository As CAREData.FamilyPaymentPlanRepository
        ''' <summary>
        ''' Created on first use in QuickPickProgram rather than in OnActionExecuting.
        ''' </summary>
        Private _CashReceiptEntryRepository As CAREData.CashReceiptEntryRepository
        ''' <summary>
        ''' Built on first use by Add and Show with an id of 0, unlike the payment plan repository,
        ''' which is scoped to the family.
        ''' </summary>
        Private FamilyRepository As CAREData.FamilyRepository
        ''' <summary>
        ''' Holds the date rule that Add and Show append before they hand its client-side form to
        ''' the view.
        ''' </summary>
        Public Validator As New CriteriaValidator


        ''' <summary>
        ''' Runs before every action, so each action can rely on the repository, validators and
        ''' messages set here. MyBase is called last so the base already sees them in place.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As Web.Mvc.ActionExecutingContext)
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ' CInt of a missing route value gives 0, which sends the lookup to the query string.
            ' If both are absent, the repository is scoped to family 0.
            Dim parentId As Integer = CInt(filterContext.RouteData.Values("parentId"))
            If parentId = 0 Then parentId = CInt(filterContext.HttpContext.Request.QueryString("parentId"))
            FamilyPaymentPlanRepository = CAREDataRepository.FamilyPaymentPlanRepository(parentId)
            SetPrimaryRepository(FamilyPaymentPlanRepository)
            AddValidator(FamilyPaymentPlanRepository.PaymentPlanValidators)
            CustomPropertyObjectName = "FamilyPaymentPlanForm"
            InlineStyleListing = False
            CreateSuccessMessage = "The payment plan record was successfully created."
            DeleteSuccessMessage = "The payment plan record was successfully deleted."
            UpdateSuccessMessage = "The payment plan record was successfully updated."
            MyBase.OnActionExecuting(filterContext)
        End Sub

        ''' <summary>
        ''' Only the names listed here are copied from the form, so fields such as ID are not set by
        ''' a post. If TryUpdateModel reports failure, the passed-in record is returned, and the
        ''' binding errors sit in ModelState.
        ''' </summary>
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim instance As FamilyPaymentPlan = DirectCast(entityRecord, FamilyPaymentPlan)
            PropertyList.Add("FamilyID")
            PropertyList.Add("CreationDate")
            PropertyList.Add("EffectiveDate")
            PropertyList.Add("Description")
            PropertyList.Add("TotalAmount")
            PropertyList.Add("NumberOfPayments")
            Return If(TryUpdateModel(instance, PropertyList.ToArray(), form.ToValueProvider()),
                      instance, entityRecord)
        End Function

        Public Overrides Function Add(Optional ByVal parentId As Integer = 0) As ActionResult
            If FamilyRepository Is Nothing Then
                FamilyRepository = CAREDataRepository.FamilyRepository(0)
            End If
            ' The second argument is passed as it stands. The items are then sorted by
            ' InvoiceDate, ascending, so the view lists them oldest first.
            Dim FamilyInvoiceItems As List(Of FamilyFee_InvoiceItem) = FamilyRepository.FamilyFees_NonZeroInvoice(parentId, 1)
            Dim OrderedFamilyInvoiceItems As List(Of FamilyFee_InvoiceItem) = FamilyInvoiceItems.OrderBy(Function(x) x.InvoiceDate).ToList()
            ' An empty list becomes Nothing, so the view can test the entry for Nothing instead of
            ' counting items.
            ViewData("Invoices") = IIf(OrderedFamilyInvoiceItems.Count > 0, OrderedFamilyInvoiceItems, Nothing)
            ' Each call appends one more rule to the validator before its client-side form is read
            ' into ViewData.
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid effective date is required."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations

            Return MyBase.Add(parentId)
        End Function

        ''' <summary>
        ''' Prepares the same invoice list and date rule as Add, so the detail view gets the same
        ''' form data.
        ''' </summary>
        Public Overrides Function Show(id As Integer, Optional parentId As Integer = 0, Optional url As String = "") As ActionResult
            If FamilyRepository Is Nothing Then
                FamilyRepository = CAREDataRepository.FamilyRepository(0)
            End If
            Dim FamilyInvoiceItems As List(Of FamilyFee_InvoiceItem) = FamilyRepository.FamilyFees_NonZeroInvoice(parentId, 1)
            Dim OrderedFamilyInvoiceItems As List(Of FamilyFee_InvoiceItem) = FamilyInvoiceItems.OrderBy(Function(x) x.InvoiceDate).ToList()
            ViewData("Invoices") = IIf(OrderedFamilyInvoiceItems.Count > 0, OrderedFamilyInvoiceItems, Nothing)
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid effective date is required."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations
            Return MyBase.Show(id, parentId, url)
        End Function

        Public Overrides Function ListContent(Optional ByVal parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId
            Dim paymentplan As List(Of FamilyPaymentPlanItem)
            ' Errors are reported through the base handlers and an empty list is shown, so the
            ' list view still renders when the lookup fails.
            Try
                paymentplan = FamilyPaymentPlanRepository.CustomizedList(parentId)
            Catch e As ModelValidationException
                ProcessValidationErrors(e, PrimaryRepository)
                paymentplan = New List(Of FamilyPaymentPlanItem)
            Catch e As Exception
                ProcessSystemError(e)
                paymentplan = New List(Of FamilyPaymentPlanItem)
            End Try
            Return View(paymentplan)
        End Function


        ''' <summary>
        ''' Saves a new plan in two steps. The plan record is created first so that its new ID
        ''' exists. Then that ID and the raw form strings go to Create_Adjust_Invoices, which builds
        ''' the individual invoices.
        ''' </summary>
        Public Overrides Function Create(form As System.Web.Mvc.FormCollection, Optional ByVal parentId As Integer = 0) As System.Web.Mvc.ActionResult
            Dim instance As New FamilyPaymentPlan
            ' Removes dollar signs, so a posted "$1,200.00" becomes "1,200.00" before it is bound
            ' and before the same string is handed to the invoice step.
            form("TotalAmount") = form("TotalAmount").Replace("$", "")
            ViewData("parentId") = parentId
            SetClientSideValidations()
            Try
                ' If the repository refuses a new record for validation reasons, the errors are
                ' recorded and a second attempt is made with security validation cancelled. The
                ' flag is then set back to False so later calls in this request are checked again.
                instance = RepositoryInterface.New
            Catch e As ModelValidationException
                ProcessValidationErrors(e, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                instance = RepositoryInterface.New
                PrimaryRepository.SecurityValidations.CancelValidation = False
            End Try
            instance = BindModel(instance, form)
            If instance.ID <> 0 And instance.ID = 0 Then
                instance.ID = form("ID")
            End If

            Try
                ' A failure in the invoice step below is caught by the same handlers as a failure
                ' here, after Create has already returned the plan.
                instance = RepositoryInterface.Create(instance)

                ' Create the payment plan Items (individuals invoices)
                FamilyPaymentPlanRepository.Create_Adjust_Invoices(instance.ID, parentId, form("NumberOfPayments"), form("EffectiveDate"), form("CreationDate"), form("InvoiceIDs"), form("TotalAmount"))
                DisplayNotice(CreateSuccessMessage)
                ' Redirecting after a successful post sends the browser to the saved plan, so a
                ' refresh does not post the form again.
                Return RedirectToAction("Show", New With {.id = instance.ID, .parentId = parentId})

            Catch e As ModelValidationException
                ProcessValidationErrors(e, PrimaryRepository)
                ' The Add view is shown again with the bound instance, so the user's entries and
                ' the recorded errors stay on screen.
                Return View("Add", instance)
            Catch e As Exception
                ProcessSystemError(e)
                Return View("Add", instance)
            End Try
        End Function

        Public Overrides Function Delete(id As Integer, Optional ByVal parentId As Integer = 0) As ActionResult
            ' AllowGet lets this be called with GET. The body is a result field holding whatever
            ' the repository's Delete returns, and parentId is not used.
            Return Json(New With {.result = FamilyPaymentPlanRepository.Delete(id)}, JsonRequestBehavior.AllowGet)
        End Function

        Function QuickPickProgram(ByVal FamilyID As Integer, ProgramFilter As String, DisplayIDs As Byte) As ActionResult
            If _CashReceiptEntryRepository Is Nothing Then _CashReceiptEntryRepository = CAREDataRepository.CashReceiptEntryRepository
            Dim model = _CashReceiptEntryRepository.QuickPickProgram(FamilyID, ProgramFilter, DisplayIDs)
            ' The count goes alongside the model so the view can read it from ViewData.
            ViewData("Count") = model.Count
            Return View(model)
        End Function

        Function RequeryPaymentPlanDetail(ByVal PaymentPlanID As Integer) As JsonResult
            Dim PaymentPlanDetail = FamilyPaymentPlanRepository.RequeryPaymentPlanDetail(PaymentPlanID)
            ' Wraps the repository's detail in a detail field and allows GET, so client scripts
            ' can reload a plan's detail.
            Return Json(New With {.detail = PaymentPlanDetail}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Runs a list of field rules against form data. Validations starts empty and is filled by
        ''' callers such as Add and Show.
        ''' </summary>
        Public Class CriteriaValidator
            Inherits ValidatorBase
            Implements ICustomEntityValidator(Of Object)

            Public Sub New()
                MyBase.New()
                Validations = New List(Of ValidationBase)
            End Sub
            Public FormData As Object

            ''' <summary>
            ''' Every rule runs even after one fails, so all failures are reported by their own
            ''' validations. IsValid is only ever set to False here, so its starting value comes
            ''' from the base class.
            ''' </summary>
            Public Function Validate(ByRef FormData As Object) As Boolean Implements ICustomEntityValidator(Of Object).Validate
                Me.FormData = FormData
                For Each validation In Validations
                    If validation.Validate(Me.FormData) = False Then
                        Me.IsValid = False
                    End If
                Next
                Return IsValid
            End Function

        End Class

    End Class
End Namespace

' Drives fixed payment entry: a user picks a provider, a child and a date range, previews the
' rows, checks for duplicates, submits them under a control number, and can clear or delete
' entries. OnActionExecuting builds the per-request CAREDataRepository and its
' FixedPaymentEntryRepository, registers date rules on the nested CriteriaValidator, and publishes
' their client-side form and the user's rights for the form. SubmitPayments and Clear redirect to
' Index and carry status in TempData. The JSON actions report failure as result -1 with the
' exception message.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.ProviderPayment.Controllers
    Public Class FixedPaymentEntryController
        Inherits SecureController
        Private _CAREDataRepository As CAREDataRepository
        Private ProviderRepository As ProviderRepository
        Private FPRepository As FixedPaymentEntryRepository
        ''' <summary>
        ''' Holds the date rules registered per action; its ClientSideValidations output is what the
        ''' view receives.
        ''' </summary>
        Private Validator As New CriteriaValidator()

        ''' <summary>
        ''' Adds three rules: both filter dates must be valid, and the stop date may not precede the
        ''' start. StartDate_filter and StopDate_filter name the fields these rules check.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            _CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            FPRepository = _CAREDataRepository.FixedPaymentEntryRepository()

            Validator.Validations.Add(New ValidateDate("StartDate_filter", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate_filter", "A valid stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("StartDate_filter", "StopDate_filter", "The stop date must be on or after the start date."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
            ViewData("UserAgent") = Request.Headers("User-Agent")
            ' Rights are looked up by the object name FixedPaymentEntryForm, and the view uses
            ' them to gate what the user may do.
            ViewData("FixedPaymentEntryRights") = _CAREDataRepository.SecurityRepository.FindObjectRights("FixedPaymentEntryForm")

            SetPrimaryRepository(FPRepository)
        End Sub

        Public Function Index() As ActionResult
            SetClientSideValidations()

            ' Same previous-month default as elsewhere: on 15 March this gives 1 February through
            ' the last day of February.
            Dim currentDate As Date = DateTime.Now
            Dim firstOfMonth As Date = New Date(currentDate.Year, currentDate.Month, 1)
            ViewData("StartDate") = DateAdd(DateInterval.Month, -1, firstOfMonth)
            ViewData("StopDate") = DateAdd(DateInterval.Day, -1, firstOfMonth)

            ' SubmitPayments and Clear store ControlNumber, RequiredFieldsEntered and ProviderID
            ' in TempData before redirecting here; CopyTo hands TempData to ViewData after the
            ' date defaults are set.
            TempData.CopyTo(ViewData)

            Return View()
        End Function

        <AcceptVerbs(HttpVerbs.Get)>
        Public Function ShowDetail(providerID As Integer?, childID As Integer?, startDate As Date?, stopDate As Date?, page As Integer?) As ActionResult
            ' IIf returns Object and evaluates both branches, so a missing ID becomes 0 before the
            ' call. For example, providerID Nothing and childID 42 give ReturnDetail(0, 42,
            ' startDate, stopDate). The rows render as the _Detail partial.
            Dim items As List(Of FixedPaymentResult) = FPRepository.ReturnDetail(IIf(Not providerID.HasValue, 0, providerID), IIf(Not childID.HasValue, 0, childID), startDate, stopDate)

            Return View("_Detail", items)
        End Function

        <AcceptVerbs(HttpVerbs.Post)>
        Public Function CalculatePayment(providerID As Integer?, childID As Integer?, startDate As Date?, stopDate As Date?) As JsonResult
            Try
                ' UserID comes from PrimaryRepository, which OnActionExecuting set to
                ' FPRepository. On success result is a Boolean, but on any failure it is -1 with a
                ' message, so callers must test for -1 as well as true or false.
                Dim recordsInserted As Boolean = FPRepository.Calculate(PrimaryRepository.UserID, providerID, childID, startDate, stopDate)
                Return Json(New With {.result = recordsInserted})
            Catch ex As ModelValidationException
                Return Json(New With {.result = -1, .message = ex.Message})
            Catch ex As Exception
                Return Json(New With {.result = -1, .message = ex.Message})
            End Try
        End Function

        <HttpPost>
        Public Function CheckDuplicatePayment(formData As FormCollection) As JsonResult
            ' The form values are read as raw strings; missing IDs fall back to 0 and the dates
            ' are passed as posted. The repository's Byte is returned as duplicatePymnt.
            Dim result As Byte = FPRepository.CheckDuplicatePayment(
                DefaultIfEmpty(formData("ProviderID"), 0),
                DefaultIfEmpty(formData("ChildID"), 0),
                formData("StartDate"),
                formData("StopDate"))
            Return Json(New With {.duplicatePymnt = result})
        End Function

        <AcceptVerbs(HttpVerbs.Post)>
        Public Function SubmitPayments(formData As FormCollection) As ActionResult
            SetClientSideValidations()

            Try
                ' On success, RequiredFieldsEntered True and the ControlNumber survive the
                ' redirect. A validation failure goes through ProcessValidationErrors plus a
                ' notice, and any other error through ProcessSystemError. Both failure paths keep
                ' ProviderID, and every path redirects to Index.
                Dim result As Integer = FPRepository.Submit(DefaultIfEmpty(formData("ProviderID"), 0), DefaultIfEmpty(formData("ChildID"), 0), formData("StartDate"), formData("StopDate"), formData("ControlNumber"))
                TempData("RequiredFieldsEntered") = True
                TempData("ControlNumber") = formData("ControlNumber")
                Return Redirect("Index")
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, FPRepository)
                TempData("RequiredFieldsEntered") = False
                TempData("ProviderID") = formData("ProviderID")
                DisplayNotice(ex.Message.ToString)
                Return Redirect("Index")
            Catch ex As Exception
                ProcessSystemError(ex)
                TempData("RequiredFieldsEntered") = False
                TempData("ProviderID") = formData("ProviderID")
                Return Redirect("Index")
            End Try
        End Function

        <AcceptVerbs(HttpVerbs.Get)>
        Function PopulateProviderName(providerID As Integer) As JsonResult
            ' An unknown ID or any lookup exception leaves name as Nothing, so the client gets a
            ' null name instead of an error.
            Dim repository As ProviderRepository = _CAREDataRepository.ProviderRepository(0)

            Dim providerName As String = Nothing
            Dim provider As Provider = Nothing

            Try
                provider = repository.Find(providerID)
                providerName = If(provider IsNot Nothing, provider.Name, Nothing)
            Catch ex As Exception
            End Try

            Return Json(New With {.name = providerName}, JsonRequestBehavior.AllowGet)
        End Function

        <AcceptVerbs(HttpVerbs.Get)>
        Function PopulateChildName(childID As Integer) As JsonResult
            ' Same pattern as PopulateProviderName; the local named provider holds a Child here.
            Dim childRepository As ChildRepository = _CAREDataRepository.ChildRepository(0)

            Dim childName As String = Nothing
            Dim provider As Child = Nothing

            Try
                provider = childRepository.Find(childID)
                childName = If(provider IsNot Nothing, provider.Name, Nothing)
            Catch ex As Exception
            End Try

            Return Json(New With {.name = childName}, JsonRequestBehavior.AllowGet)
        End Function

        <AcceptVerbs(HttpVerbs.Get)>
        Function Clear(ControlNumber As String) As ActionResult
            ' The caller's ControlNumber is put back into TempData so Index can still show it
            ' after the clear.
            FPRepository.Clear()
            TempData("ControlNumber") = ControlNumber
            Return Redirect("Index")
        End Function

        <AcceptVerbs(HttpVerbs.Post)>
        Function Delete(fixedPaymentEntryID As Integer) As JsonResult
            ' The success message is preset, so only a failure replaces it. result is 0 on success
            ' and -1 when Find or Delete throws.
            Dim message As String = "The fixed payment entry was successfully deleted."
            Dim result
            Try
                Dim fixedPaymentEntry As FixedPaymentResult = FPRepository.Find(fixedPaymentEntryID)

                FPRepository.Delete(fixedPaymentEntry)
                message = "The fixed payment entry was successfully deleted."
                result = 0
            Catch ex As ModelValidationException
                result = -1
                message = ex.Message
            Catch ex As Exception
                result = -1
                message = ex.Message
            End Try
            Return Json(New With {.result = result, .message = message}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Has no verb attribute, so it answers any verb; AllowGet lets GET requests receive the
        ''' JSON.
        ''' </summary>
        Function ValidateDivision(childID As Integer) As JsonResult
            Dim isValid As Boolean = FPRepository.ValidateDivision(childID)
            Return Json(New With {.isValid = isValid}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Runs every registered validation against the stored FormData without stopping at the
        ''' first failure, so each rule is evaluated. IsValid is only ever set to False here, never
        ''' back to True, so its starting value comes from ValidatorBase.
        ''' </summary>
        Public Class CriteriaValidator
            Inherits ValidatorBase
            Implements ICustomEntityValidator(Of Object)
            Public FormData As Object

            Public Sub New()
                MyBase.New
                Me.Validations = New List(Of ValidationBase)()
            End Sub

            Public Overloads Function Validate(ByRef FormData As Object) As Boolean Implements ICustomEntityValidator(Of Object).Validate
                Me.FormData = FormData

                For Each v As ValidationBase In Me.Validations
                    If Not v.Validate(Me.FormData) Then Me.IsValid = False
                Next

                Return Me.IsValid
            End Function
        End Class
    End Class
End Namespace

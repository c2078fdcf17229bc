' Runs the provider payment history screens: the search form, a paged summary grid, funding source
' transfer, check printing criteria and several text exports of the matching payments. MVC calls
' OnActionExecuting before each action. It builds a CAREDataRepository for the signed-in user,
' takes the payment history and lock repositories from it, and puts the criteria rules and
' security rights into ViewData. Most actions pass a long shared list of search criteria to
' ProviderPaymentHistoryRepository, each wrapped in DefaultIfEmpty or ReplaceValue with a
' fallback, and return the rows as a view or as JSON. Form-posting actions instead turn the posted
' FormCollection into SQL parameters through GenerateProviderPaymentHistorySQLParameters. The
' export actions join the returned lines with line breaks and send them as a UTF-8 file.
Imports CAREData
Imports CAREData.Enumerations
Imports System.Data.SqlClient
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREData.Extensions
Imports CAREWeb.Helpers
Imports System.Data.Entity.Core.EntityClient
Imports System.Web.Mvc

Namespace CAREWeb.Areas.ProviderPayment.Controllers
    ''' <summary>
    ''' Inherits SecureController, whose OnActionExecuting runs first. The three repository fields
    ''' below are Nothing until this class's override fills them, so nothing may use them before
    ''' that override has run.
    ''' </summary>
    Public Class ProviderPaymentHistoryController
        Inherits SecureController

        ''' <summary>
        ''' Created for each request in OnActionExecuting with the user's name. It is also the
        ''' source of the Entities context, the security rights and the system options read below.
        ''' </summary>
        Private CAREDataRepository As CAREDataRepository
        ''' <summary>
        ''' Payment history repository taken from CAREDataRepository. It is registered as the
        ''' primary repository and receives nearly every query, transfer and export in this
        ''' controller.
        ''' </summary>
        Private _PPRepository As ProviderPaymentHistoryRepository
        ''' <summary>
        ''' Lock repository from the same CAREDataRepository. Void and ReleaseLockPayment use it,
        ''' each with a different lock name.
        ''' </summary>
        Private LockRepository As LockRepository
        ''' <summary>
        ''' Applies a list of ValidationBase rules to one form object. The list starts empty and the
        ''' controller fills it, and the controller hands the same list to the views through
        ''' ClientSideValidations.
        ''' </summary>
        Public Class CriteriaValidator
            Inherits ValidatorBase
            Implements ICustomEntityValidator(Of Object)

            ''' <summary>
            ''' Holds the object given to the last Validate call, so every rule in the loop checks
            ''' the same instance.
            ''' </summary>
            Public FormData As Object
            Sub New()
                ' Starts with an empty list so that callers can Add rules right after
                ' construction.
                Me.Validations = New List(Of ValidationBase)
            End Sub

            ''' <summary>
            ''' Runs every rule against FormData and does not stop at the first failure, so all
            ''' rules are evaluated. It only ever sets IsValid to False. When every rule passes, it
            ''' returns whatever IsValid already held.
            ''' </summary>
            Public Overloads Function Validate(ByRef FormData As Object) As Boolean Implements ICustomEntityValidator(Of Object).Validate
                Me.FormData = FormData

                For Each validation As ValidationBase In Me.Validations
                    If Not validation.Validate(Me.FormData) Then
                        Me.IsValid = False
                    End If
                Next

                Return Me.IsValid
            End Function

        End Class
        ''' <summary>
        ''' One validator per controller instance. MVC creates a controller for each request, so
        ''' rules added in OnActionExecuting or inside an action do not carry over to the next
        ''' request.
        ''' </summary>
        Private Validator As New CriteriaValidator
        ''' <summary>
        ''' Rows per summary page. The same value goes to ReturnSummary and to PaginatedList, so the
        ''' page that is fetched and the pager's idea of a page stay the same size.
        ''' </summary>
        Private Const pageSize As Integer = 20

        ''' <summary>
        ''' Runs before every action. It builds the repositories for the signed-in user, registers
        ''' the shared criteria rules, and stores the client-side rules, the browser user agent and
        ''' three rights objects in ViewData for the views.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            ' The base setup runs before the repository is built from _CAREContext on the next
            ' line.
            MyBase.OnActionExecuting(filterContext)

            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            _PPRepository = CAREDataRepository.ProviderPaymentHistoryRepository
            LockRepository = CAREDataRepository.LockRepository
            ' Marks the payment history repository as the primary one for the SecureController
            ' base.
            SetPrimaryRepository(_PPRepository)
            'Validations
            Validator.Validations.Add(New ValidateNumeric("FamilyID_Criteria", "A valid Family ID is required."))
            Validator.Validations.Add(New ValidateNumeric("ProviderID_Criteria", "A valid Provider ID is required."))
            Validator.Validations.Add(New ValidateNumeric("ChildID_Criteria", "A valid Child ID is required."))
            Validator.Validations.Add(New ValidateDate("ServiceDateFrom", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("ServiceDateTo", "A valid stop date is required."))
            ' Range rules take two field names and compare the From and To values of the same
            ' form. The voucher number range below uses a numeric comparison instead of a date
            ' comparison.
            Validator.Validations.Add(New ValidateDateRange("ServiceDateFrom", "ServiceDateTo", "The stop date must be on or after the start date."))
            Validator.Validations.Add(New ValidateDate("VoucherDateFrom", "A valid vouher start date is required."))
            Validator.Validations.Add(New ValidateDate("VoucherDateTo", "A valid voucher stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("VoucherDateFrom", "VoucherDateTo", "The voucher stop date must be on or after the voucher start date."))
            Validator.Validations.Add(New ValidateNumericRange("VoucherIDFrom", "VoucherIDTo", "The ending voucher number must be greater than or equal to the beginning voucher number."))

            ' Rendered only after all shared rules are in the list. An action that adds rules
            ' later must call ClientSideValidations again, as PrintCheck and FundingSourceTransfer
            ' do, or the page will not check the extra fields.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()


            ViewData("UserAgent") = Request.Headers("User-Agent")

            ' Three rights objects, each looked up by its security object name: the main history
            ' form, the check printing form and the fixed payment option. The views read them from
            ' ViewData.
            ViewData("ProviderPaymentHistoryRights") = CAREDataRepository.SecurityRepository.FindObjectRights("VoucherHistoryForm")
            ViewData("CheckWritingRights") = CAREDataRepository.SecurityRepository.FindObjectRights("VoucherHistory_PrintChecksForm")
            ViewData("frmVoucherHistory_FixedPayments") = CAREDataRepository.SecurityRepository.FindObjectRights("VoucherHistoryForm_FixedPayments")
        End Sub

        ''' <summary>
        ''' Seeds the search form with the whole previous calendar month, plus the GEARS export,
        ''' check writing and funding source transfer options read from the repository.
        ''' </summary>
        Public Function Index() As ActionResult
            Dim Now As Date = Date.Now
            ' Both default dates are built from the first day of the current month. One month back
            ' gives the start and one day back gives the end. Run on any day of March, this gives
            ' the 1st of February to the last day of February, which is the 28th or 29th depending
            ' on the year.
            Dim firstDayOfCurrentMonth As Date = New Date(Now.Year, Now.Month, 1)

            ViewData("StartDate") = DateAdd(DateInterval.Month, -1, firstDayOfCurrentMonth)
            ViewData("StopDate") = DateAdd(DateInterval.Day, -1, firstDayOfCurrentMonth)
            ViewData("GEARSExportOption") = Me._PPRepository.GEARSExportOption
            ViewData("CheckWritingOption") = Me._PPRepository.CheckWritingOption
            ViewData("VoucherFundingSourceTransferOption") = Me._PPRepository.VoucherFundingSourceTransferOption
            Return View()
        End Function

        ''' <summary>
        ''' Shows the check printing criteria. It adds a CheckDate rule to the shared rules and
        ''' renders the client-side rules again so the page checks that field too.
        ''' </summary>
        <HttpGet()>
        Public Function PrintCheck() As ActionResult
            'Pag 25 of BRD
            Validator.Validations.Add(New ValidateDate("CheckDate", "A valid check date is required."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            ' The keys are the values the page posts back as CheckRun. DirectDepositExport
            ' converts that field to a bit for @criDuplicateRun, so 0 means an original run and 1
            ' means a duplicate run.
            Dim CheckRun As Dictionary(Of Integer, String) = New Dictionary(Of Integer, String)()
            CheckRun.Add(0, "Original Check")
            CheckRun.Add(1, "Duplicate Check")
            ViewData("CheckRun") = CheckRun
            ViewData("UserName") = User.Identity.Name

            ' Date.Today defaults the check date to today with no time part.
            ViewData("CheckDate") = Date.Today()

            Return View()
        End Function

        ''' <summary>
        ''' Returns the repository's next check number for the bank account as nextNumber. The
        ''' nullable ID is passed on unchanged, so the repository handles a missing account. Json
        ''' refuses GET unless it is allowed explicitly, so the call below allows it.
        ''' </summary>
        <HttpGet()>
        Public Function NextCheckNumber(bankAccountID As Integer?) As JsonResult
            Dim nextNumber = _PPRepository.NextCheckNumber(bankAccountID)

            Return Json(New With {.nextNumber = nextNumber}, JsonRequestBehavior.AllowGet)
        End Function
        ''' <summary>
        ''' Renders the funding source transfer view with the matching payments and their total.
        ''' This call passes Nothing for both export dates and 0 for the transfer program.
        ''' FundingSourceListing passes its own arguments in those positions.
        ''' </summary>
        <HttpPost()>
        Public Function FundingSourceTransfer(ByVal divisionID As Integer, ByVal batchIDFrom As Integer?, ByVal batchIDTo As Integer?,
                           ByVal voucherIDFrom As Integer?, ByVal voucherIDTo As Integer?, ByVal controlNumberFrom As String, ByVal controlNumberTo As String,
                           ByVal serviceDateFrom As Date?, ByVal serviceDateTo As Date?, ByVal VoucherDateFrom As Date?, ByVal VoucherDateTo As Date?,
                           ByVal familyID As Integer?, ByVal childID As Integer?, ByVal programID As Integer?, ByVal scheduleID As Integer?,
                           ByVal providerID As Integer?, ByVal providerAPID As String, ByVal providerCategory As Integer, ByVal methodOfPayment As Byte, ByVal specialistID As Integer?,
                           ByVal [void] As Byte, ByVal exported As Byte, ByVal exportedForDirectDeposit As Byte, ByVal userID As Integer?, ByVal payee As Byte?, ByVal bankAccountID As Integer?,
                           ByVal checkNumberFrom As Integer?, ByVal checkNumberTo As Integer?, ByVal displayPreviouslyPrintedChecks As Byte, ByVal warrantNumber As String, ByVal dataSource As Byte, Optional fixedPayments As Integer? = 0) As ActionResult

            ViewData("UserName") = User.Identity.Name
            'Validations
            Validator.Validations.Add(New ValidateDate("VoucherDateFrom", "A valid voucher start date is required."))
            ' Added after the shared rules. ClientSideValidations is then read again so the view
            ' receives the full list, including these voucher date rules.
            Validator.Validations.Add(New ValidateDate("VoucherDateTo", "A valid voucher stop date is required."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
            ' Arguments are matched by position, so their order must follow
            ' FundingSourceTransferPaymentList exactly. This call, FundingSourceListing and
            ' TransferFundingSource pass their leading criteria in the same order with the same
            ' fallbacks.
            Dim result As List(Of ProviderPaymentHistory_FundingSourceTransferPaymentItem) =
                _PPRepository.FundingSourceTransferPaymentList(DefaultIfEmpty(divisionID, 0), DefaultIfEmpty(batchIDFrom, 0), DefaultIfEmpty(batchIDTo, 0), DefaultIfEmpty(voucherIDFrom, 0), DefaultIfEmpty(voucherIDTo, 0), ReplaceValue(controlNumberFrom, ""), ReplaceValue(controlNumberTo, ""),
                                                                serviceDateFrom, serviceDateTo, DefaultIfEmpty(familyID, 0), DefaultIfEmpty(childID, 0), DefaultIfEmpty(programID, 0), DefaultIfEmpty(scheduleID, 0),
                                                                DefaultIfEmpty(providerID, 0), ReplaceValue(providerAPID, ""), DefaultIfEmpty(providerCategory, 0), DefaultIfEmpty(methodOfPayment, 0), DefaultIfEmpty(specialistID, 0),
                                                                DefaultIfEmpty([void], 0), DefaultIfEmpty(exported, 0), DefaultIfEmpty(exportedForDirectDeposit, 0), DefaultIfEmpty(userID, 0), DefaultIfEmpty(payee, 0), DefaultIfEmpty(bankAccountID, 0),
                                                                DefaultIfEmpty(checkNumberFrom, 0), DefaultIfEmpty(checkNumberTo, 0), DefaultIfEmpty(displayPreviouslyPrintedChecks, 0), ReplaceValue(warrantNumber, ""), DefaultIfEmpty(dataSource, 0),
                                                                 VoucherDateFrom, VoucherDateTo, Nothing, Nothing, 0, DefaultIfEmpty(fixedPayments, 0))

            ' Gives 0 for an empty listing and otherwise the sum of each item's Total. The view
            ' reads it as ListingTotal.
            ViewData("ListingTotal") = If(result.Count <= 0, 0,
                                                result.Sum(Function(e) e.Total))


            ViewData("Listing") = result
            Return View()
        End Function
        ''' <summary>
        ''' JSON form of the transfer listing, returned as listing and total. Unlike
        ''' FundingSourceTransfer, it passes the export date range and TransferProgramID to the
        ''' repository. It has no verb attribute, and GET is allowed explicitly.
        ''' </summary>
        Public Function FundingSourceListing(ByVal divisionID As Integer, ByVal batchIDFrom As Integer?, ByVal batchIDTo As Integer?,
                           ByVal voucherIDFrom As Integer?, ByVal voucherIDTo As Integer?, ByVal controlNumberFrom As String, ByVal controlNumberTo As String,
                           ByVal serviceDateFrom As Date?, ByVal serviceDateTo As Date?,
                           ByVal familyID As Integer?, ByVal childID As Integer?, ByVal programID As Integer?, ByVal scheduleID As Integer?,
                           ByVal providerID As Integer?, ByVal providerAPID As String, ByVal providerCategory As Integer, ByVal methodOfPayment As Byte, ByVal specialistID As Integer?,
                           ByVal [void] As Byte, ByVal exported As Byte, ByVal exportedForDirectDeposit As Byte, ByVal userID As Integer?, ByVal payee As Byte?, ByVal bankAccountID As Integer?,
                           ByVal checkNumberFrom As Integer?, ByVal checkNumberTo As Integer?, ByVal displayPreviouslyPrintedChecks As Byte, ByVal warrantNumber As String, ByVal dataSource As Byte,
                           VoucherDateFrom As Date?, VoucherDateTo As Date?, ExportStartDate As Date?, ExportStopDate As Date?, ByVal TransferProgramID As Integer, Optional fixedPayments As Integer? = 0) As JsonResult

            Dim result As List(Of ProviderPaymentHistory_FundingSourceTransferPaymentItem) =
                _PPRepository.FundingSourceTransferPaymentList(DefaultIfEmpty(divisionID, 0), DefaultIfEmpty(batchIDFrom, 0), DefaultIfEmpty(batchIDTo, 0), DefaultIfEmpty(voucherIDFrom, 0), DefaultIfEmpty(voucherIDTo, 0), ReplaceValue(controlNumberFrom, ""), ReplaceValue(controlNumberTo, ""),
                                                                serviceDateFrom, serviceDateTo, DefaultIfEmpty(familyID, 0), DefaultIfEmpty(childID, 0), DefaultIfEmpty(programID, 0), DefaultIfEmpty(scheduleID, 0),
                                                                DefaultIfEmpty(providerID, 0), ReplaceValue(providerAPID, ""), DefaultIfEmpty(providerCategory, 0), DefaultIfEmpty(methodOfPayment, 0), DefaultIfEmpty(specialistID, 0),
                                                                DefaultIfEmpty([void], 0), DefaultIfEmpty(exported, 0), DefaultIfEmpty(exportedForDirectDeposit, 0), DefaultIfEmpty(userID, 0), DefaultIfEmpty(payee, 0), DefaultIfEmpty(bankAccountID, 0),
                                                                DefaultIfEmpty(checkNumberFrom, 0), DefaultIfEmpty(checkNumberTo, 0), DefaultIfEmpty(displayPreviouslyPrintedChecks, 0), ReplaceValue(warrantNumber, ""), DefaultIfEmpty(dataSource, 0),
                                                                VoucherDateFrom, VoucherDateTo, ExportStartDate, ExportStopDate, ReplaceValue(TransferProgramID, 0), DefaultIfEmpty(fixedPayments, 0))

            ' Uses the same total rule as the view action: 0 when nothing matches.
            Dim total As Decimal? = If(result.Count <= 0, 0,
                                       result.Sum(Function(e) e.Total))

            Return Json(New With {.listing = result, .total = total}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Asks the repository to transfer the funding source of the payments matched by the same
        ''' criteria as FundingSourceListing. TransferProgramID and TransferProgramIDTo go in as the
        ''' two programs, and only the repository's Boolean is returned, as result.
        ''' </summary>
        <HttpPost()>
        Public Function TransferFundingSource(ByVal divisionID As Integer, ByVal batchIDFrom As Integer?, ByVal batchIDTo As Integer?,
                           ByVal voucherIDFrom As Integer?, ByVal voucherIDTo As Integer?, ByVal controlNumberFrom As String, ByVal controlNumberTo As String,
                           ByVal serviceDateFrom As Date?, ByVal serviceDateTo As Date?,
                           ByVal familyID As Integer?, ByVal childID As Integer?, ByVal programID As Integer?, ByVal scheduleID As Integer?,
                           ByVal providerID As Integer?, ByVal providerAPID As String, ByVal providerCategory As Integer, ByVal methodOfPayment As Byte, ByVal specialistID As Integer?,
                           ByVal [void] As Byte, ByVal exported As Byte, ByVal exportedForDirectDeposit As Byte, ByVal userID As Integer?, ByVal payee As Byte?, ByVal bankAccountID As Integer?,
                           ByVal checkNumberFrom As Integer?, ByVal checkNumberTo As Integer?, ByVal displayPreviouslyPrintedChecks As Byte, ByVal warrantNumber As String, ByVal dataSource As Byte,
                           VoucherDateFrom As Date?, VoucherDateTo As Date?, ExportStartDate As Date?, ExportStopDate As Date?, ByVal TransferProgramID As Integer, ByVal TransferProgramIDTo As Integer, Optional fixedPayments As Integer? = 0) As JsonResult

            Dim result As Boolean

            result = _PPRepository.TransferFundingSourcePayment(DefaultIfEmpty(divisionID, 0), DefaultIfEmpty(batchIDFrom, 0), DefaultIfEmpty(batchIDTo, 0), DefaultIfEmpty(voucherIDFrom, 0), DefaultIfEmpty(voucherIDTo, 0), ReplaceValue(controlNumberFrom, ""), ReplaceValue(controlNumberTo, ""),
                                                                serviceDateFrom, serviceDateTo, DefaultIfEmpty(familyID, 0), DefaultIfEmpty(childID, 0), DefaultIfEmpty(programID, 0), DefaultIfEmpty(scheduleID, 0),
                                                                DefaultIfEmpty(providerID, 0), ReplaceValue(providerAPID, ""), DefaultIfEmpty(providerCategory, 0), DefaultIfEmpty(methodOfPayment, 0), DefaultIfEmpty(specialistID, 0),
                                                                DefaultIfEmpty([void], 0), DefaultIfEmpty(exported, 0), DefaultIfEmpty(exportedForDirectDeposit, 0), DefaultIfEmpty(userID, 0), DefaultIfEmpty(payee, 0), DefaultIfEmpty(bankAccountID, 0),
                                                                DefaultIfEmpty(checkNumberFrom, 0), DefaultIfEmpty(checkNumberTo, 0), DefaultIfEmpty(displayPreviouslyPrintedChecks, 0), ReplaceValue(warrantNumber, ""), DefaultIfEmpty(dataSource, 0),
                                                                VoucherDateFrom, VoucherDateTo, ExportStartDate, ExportStopDate, ReplaceValue(TransferProgramID, 0, 0), ReplaceValue(TransferProgramIDTo, 0), DefaultIfEmpty(fixedPayments, 0))
            ' The action is POST only, so this Json call needs no AllowGet.
            Return Json(New With {.result = result})
        End Function

        ''' <summary>
        ''' Finds the history item by ID and deletes it. Success returns result True. Any exception
        ''' returns result -1 with the exception message, so the client must tell the two cases
        ''' apart by value because the types differ.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Post)>
        Function DeleteDetail(ByVal id As Integer) As JsonResult
            Try
                ' The found item goes straight to Delete. If the repository throws for an unknown
                ' ID or a rejected delete, the catches below report it as -1.
                Dim detail As ProviderPaymentHistoryItem = _PPRepository.Find(id)

                _PPRepository.Delete(detail)
                Return Json(New With {.result = True})

            Catch ex As ModelValidationException
                Return Json(New With {.result = -1, .message = ex.Message})

            Catch ex As Exception
                Return Json(New With {.result = -1, .message = ex.Message})
            End Try
        End Function
        ''' <summary>
        ''' First page of the summary grid. It loads seven column headers and turns an optional
        ''' month and year into a service date range. It then fetches page 1 from ReturnSummary and
        ''' wraps it in a PaginatedList whose links lead to ShowSummaryPage.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Get)>
        Function ShowSummary(ByVal divisionID As Integer, ByVal batchIDFrom As Integer?, ByVal batchIDTo As Integer?,
                           ByVal voucherIDFrom As Integer?, ByVal voucherIDTo As Integer?, ByVal controlNumberFrom As String, ByVal controlNumberTo As String,
                           ByVal month As Integer?, ByVal year As Integer?, ByVal serviceDateFrom As Date?, ByVal serviceDateTo As Date?,
                              ByVal voucherDateFrom As Date?, ByVal voucherDateTo As Date?,
                              ByVal familyID As Integer?, ByVal childID As Integer?, ByVal programID As Integer?, ByVal scheduleID As Integer?,
                           ByVal providerID As Integer?, ByVal providerAPID As String, ByVal providerCategory As Integer, ByVal methodOfPayment As Byte, ByVal specialistID As Integer?,
                           ByVal [void] As Byte, ByVal exported As Byte, ByVal exportedForDirectDeposit As Byte, ByVal userID As Integer?, ByVal payee As Byte?, ByVal bankAccountID As Integer?,
                           ByVal checkNumberFrom As Integer?, ByVal checkNumberTo As Integer?, ByVal displayPreviouslyPrintedChecks As Byte, ByVal warrantNumber As String, ByVal dataSource As Byte, sortBy As Integer?, Optional fixedPayments As Integer? = Nothing) As ActionResult
            ' Column captions come from the repository by position, 1 to 7, and the Summary view
            ' labels its columns with them.
            ViewData("Field1Title") = Me._PPRepository.ReturnColumnHeader(1)
            ViewData("Field2Title") = Me._PPRepository.ReturnColumnHeader(2)
            ViewData("Field3Title") = Me._PPRepository.ReturnColumnHeader(3)
            ViewData("Field4Title") = Me._PPRepository.ReturnColumnHeader(4)
            ViewData("Field5Title") = Me._PPRepository.ReturnColumnHeader(5)
            ViewData("Field6Title") = Me._PPRepository.ReturnColumnHeader(6)
            ViewData("Field7Title") = Me._PPRepository.ReturnColumnHeader(7)
            Dim total As Integer? = 0
            ' A missing fixedPayments becomes 2, and any given value, 0 included, passes through.
            ' IIf returns Object, so the result is converted back to Integer?.
            Dim defaultFixedPaymentsOptionValue As Integer? = IIf(Not fixedPayments.HasValue, 2, fixedPayments)

            ' When both month and year are present, they replace any service dates that were sent.
            ' The end date is the first of the month plus one month minus one day. Month 2 in a
            ' leap year gives the 1st to the 29th, and month 12 gives the 1st to the 31st.
            If month.HasValue And year.HasValue Then
                serviceDateFrom = DateSerial(year.Value, month.Value, 1)
                serviceDateTo = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, DateSerial(year.Value, month.Value, 1)))
            End If

            ' The fallbacks here differ from the transfer listings: provider category falls back
            ' to 1, payee to 2 and data source to 1. The last three arguments are sortBy, the page
            ' number (1 here) and pageSize.
            Dim result As List(Of ProviderPaymentHistorySummaryItem) = Me._PPRepository.ReturnSummary(divisionID, DefaultIfEmpty(batchIDFrom, 0), DefaultIfEmpty(batchIDTo, 0), DefaultIfEmpty(voucherIDFrom, 0), DefaultIfEmpty(voucherIDTo, 0), ReplaceValue(controlNumberFrom, ""), ReplaceValue(controlNumberTo, ""),
                                                                serviceDateFrom, serviceDateTo, voucherDateFrom, voucherDateTo, DefaultIfEmpty(familyID, 0), DefaultIfEmpty(childID, 0), DefaultIfEmpty(programID, 0), DefaultIfEmpty(scheduleID, 0),
                                                                DefaultIfEmpty(providerID, 0), ReplaceValue(providerAPID, ""), DefaultIfEmpty(providerCategory, 1), DefaultIfEmpty(methodOfPayment, 0), DefaultIfEmpty(specialistID, 0),
                                                                DefaultIfEmpty([void], 0), DefaultIfEmpty(exported, 0), DefaultIfEmpty(exportedForDirectDeposit, 0), DefaultIfEmpty(userID, 0), DefaultIfEmpty(payee, 2), defaultFixedPaymentsOptionValue, DefaultIfEmpty(bankAccountID, 0),
                                                                DefaultIfEmpty(checkNumberFrom, 0), DefaultIfEmpty(checkNumberTo, 0), DefaultIfEmpty(displayPreviouslyPrintedChecks, 0), ReplaceValue(warrantNumber, ""), DefaultIfEmpty(dataSource, 1), sortBy, 1, pageSize).ToList()
            ' The first row's NumberOfRows becomes the pager's total. When no rows match, the
            ' total stays 0.
            Dim ctx As ProviderPaymentHistorySummaryItem = result.FirstOrDefault
            If Not ctx Is Nothing Then
                total = ctx.NumberOfRows
            End If
            ' The anonymous object repeats every criterion, including month, year and the raw
            ' fixedPayments, so the pager's links can rebuild the same query. ShowSummaryPage
            ' takes the same parameter names, plus Page.
            Dim currentPage As PaginatedList(Of ProviderPaymentHistorySummaryItem) = New PaginatedList(Of ProviderPaymentHistorySummaryItem)(result.AsQueryable, "ProviderPaymentHistorySummary", 1, pageSize, 9, "ProviderPaymentHistory", "ShowSummaryPage", New With {.Page = -1, divisionID, batchIDFrom, batchIDTo, voucherIDFrom, voucherIDTo, controlNumberFrom, controlNumberTo, month, year, serviceDateFrom, serviceDateTo, voucherDateFrom, voucherDateTo, familyID, childID, programID, scheduleID, providerID, providerAPID, providerCategory, methodOfPayment, specialistID, [void], exported, exportedForDirectDeposit, userID, payee, bankAccountID, checkNumberFrom, checkNumberTo, displayPreviouslyPrintedChecks, warrantNumber, dataSource, sortBy, fixedPayments}, True, total)
            ' The void system option and the data source go to the Summary view alongside the
            ' page.
            ViewData("VoidOption") = Me.CAREDataRepository.GetSystemOption("VoucherVoid")
            ViewData("DataSource") = dataSource

            ' Debit, credit and grand total are read from the first row only. With no rows, each
            ' one is 0.
            ViewData("Debit") = If(result.Count > 0, result(0).Debit, 0)
            ViewData("Credit") = If(result.Count > 0, result(0).Credit, 0)
            ViewData("GrandTotal") = If(result.Count > 0, result(0).GrandTotal, 0)
            Return View("Summary", currentPage)
        End Function
        ''' <summary>
        ''' Same as ShowSummary, but for a requested page. The header, date and fallback handling
        ''' are identical, and the Page argument goes to both ReturnSummary and PaginatedList.
        ''' sortBy defaults to 0 here, while ShowSummary passes its sortBy as received.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Get)>
        Function ShowSummaryPage(ByVal Page As Integer?, ByVal divisionID As Integer, ByVal batchIDFrom As Integer?, ByVal batchIDTo As Integer?,
                           ByVal voucherIDFrom As Integer?, ByVal voucherIDTo As Integer?, ByVal controlNumberFrom As String, ByVal controlNumberTo As String,
                           ByVal month As Integer?, ByVal year As Integer?,
                           ByVal serviceDateFrom As Date?, ByVal serviceDateTo As Date?, ByVal voucherDateFrom As Date?, ByVal voucherDateTo As Date?,
                           ByVal familyID As Integer?, ByVal childID As Integer?, ByVal programID As Integer?, ByVal scheduleID As Integer?,
                           ByVal providerID As Integer?, ByVal providerAPID As String, ByVal providerCategory As Integer, ByVal methodOfPayment As Byte, ByVal specialistID As Integer?,
                           ByVal [void] As Byte, ByVal exported As Byte, ByVal exportedForDirectDeposit As Byte, ByVal userID As Integer?, ByVal payee As Byte?, ByVal bankAccountID As Integer?,
                           ByVal checkNumberFrom As Integer?, ByVal checkNumberTo As Integer?, ByVal displayPreviouslyPrintedChecks As Byte, ByVal warrantNumber As String, ByVal dataSource As Byte, Optional sortBy As Integer? = 0, Optional fixedPayments As Integer? = Nothing) As ActionResult
            ViewData("Field1Title") = Me._PPRepository.ReturnColumnHeader(1)
            ViewData("Field2Title") = Me._PPRepository.ReturnColumnHeader(2)
            ViewData("Field3Title") = Me._PPRepository.ReturnColumnHeader(3)
            ViewData("Field4Title") = Me._PPRepository.ReturnColumnHeader(4)
            ViewData("Field5Title") = Me._PPRepository.ReturnColumnHeader(5)
            ViewData("Field6Title") = Me._PPRepository.ReturnColumnHeader(6)
            ViewData("Field7Title") = Me._PPRepository.ReturnColumnHeader(7)
            Dim total As Integer? = 0
            ' Same rule as ShowSummary: Nothing becomes 2, and a given value, 0 included, is kept.
            Dim defaultFixedPaymentsOptionValue As Integer? = IIf(Not fixedPayments.HasValue, 2, fixedPayments)

            ' Month and year again override the service dates. The pager links pass month and year
            ' along, so every page recomputes the same month range instead of relying on the dates
            ' that were sent.
            If month.HasValue And year.HasValue Then
                serviceDateFrom = DateSerial(year.Value, month.Value, 1)
                serviceDateTo = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, DateSerial(year.Value, month.Value, 1)))
            End If

            ' Only the page argument differs from the ShowSummary call. The same pageSize keeps
            ' the page boundaries stable between requests.
            Dim result As List(Of ProviderPaymentHistorySummaryItem) = Me._PPRepository.ReturnSummary(divisionID, DefaultIfEmpty(batchIDFrom, 0), DefaultIfEmpty(batchIDTo, 0), DefaultIfEmpty(voucherIDFrom, 0), DefaultIfEmpty(voucherIDTo, 0), ReplaceValue(controlNumberFrom, ""), ReplaceValue(controlNumberTo, ""),
                                                                serviceDateFrom, serviceDateTo, voucherDateFrom, voucherDateTo, DefaultIfEmpty(familyID, 0), DefaultIfEmpty(childID, 0), DefaultIfEmpty(programID, 0), DefaultIfEmpty(scheduleID, 0),
                                                                DefaultIfEmpty(providerID, 0), ReplaceValue(providerAPID, ""), DefaultIfEmpty(providerCategory, 1), DefaultIfEmpty(methodOfPayment, 0), DefaultIfEmpty(specialistID, 0),
                                                                DefaultIfEmpty([void], 0), DefaultIfEmpty(exported, 0), DefaultIfEmpty(exportedForDirectDeposit, 0), DefaultIfEmpty(userID, 0), DefaultIfEmpty(payee, 2), defaultFixedPaymentsOptionValue, DefaultIfEmpty(bankAccountID, 0),
                                                                DefaultIfEmpty(checkNumberFrom, 0), DefaultIfEmpty(checkNumberTo, 0), DefaultIfEmpty(displayPreviouslyPrintedChecks, 0), ReplaceValue(warrantNumber, ""), DefaultIfEmpty(dataSource, 1), sortBy, Page, pageSize).ToList()
            ' The total comes from this page's first row. It stays 0 when the requested page comes
            ' back empty.
            Dim ctx As ProviderPaymentHistorySummaryItem = result.FirstOrDefault
            If Not ctx Is Nothing Then
                total = ctx.NumberOfRows
            End If
            ' Page is passed instead of 1, so the pager marks the requested page as the current
            ' one.
            Dim currentPage As PaginatedList(Of ProviderPaymentHistorySummaryItem) = New PaginatedList(Of ProviderPaymentHistorySummaryItem)(result.AsQueryable, "ProviderPaymentHistorySummary", Page, pageSize, 9, "ProviderPaymentHistory", "ShowSummaryPage", New With {.Page = -1, divisionID, batchIDFrom, batchIDTo, voucherIDFrom, voucherIDTo, controlNumberFrom, controlNumberTo, month, year, serviceDateFrom, serviceDateTo, voucherDateFrom, voucherDateTo, familyID, childID, programID, scheduleID, providerID, providerAPID, providerCategory, methodOfPayment, specialistID, [void], exported, exportedForDirectDeposit, userID, payee, bankAccountID, checkNumberFrom, checkNumberTo, displayPreviouslyPrintedChecks, warrantNumber, dataSource, sortBy, fixedPayments}, True, total)
            ViewData("VoidOption") = Me.CAREDataRepository.GetSystemOption("VoucherVoid")
            ViewData("DataSource") = dataSource

            ' Totals come from the first row of this page, or 0 when it is empty.
            ViewData("Debit") = If(result.Count > 0, result(0).Debit, 0)
            ViewData("Credit") = If(result.Count > 0, result(0).Credit, 0)
            ViewData("GrandTotal") = If(result.Count > 0, result(0).GrandTotal, 0)

            Return View("Summary", currentPage)
        End Function
        ''' <summary>
        ''' Sets or clears the void flag for one voucher in one batch and returns success,
        ''' PPQueueLock and WhoLockPPQueue. lockedByAnother is set to False just above the lookup,
        ''' so WhoLocked is not called and the two lock fields are always False and Nothing.
        ''' </summary>
        <HttpPost()>
        Public Function Void(ByVal batchID As Integer, ByVal voucherID As Integer, ByVal setVoid As Boolean, ByVal dataSource As Byte) As JsonResult
            Try
                Dim lockedByAnother As Boolean = False
                Dim whoLocked As String = If(lockedByAnother, LockRepository.WhoLocked("Provider Payment Queue"), Nothing)
                Dim success As Boolean = False

                success = _PPRepository.Void(batchID, voucherID, setVoid, dataSource)

                Return Json(New With {.success = success, .PPQueueLock = lockedByAnother, .WhoLockPPQueue = whoLocked})

            Catch ex As ModelValidationException
                ' Errors come back as success -1 with the message, so the client may receive
                ' either a Boolean or -1 in success.
                Return Json(New With {.success = -1, .message = ex.Message})

            Catch ex As Exception
                Return Json(New With {.success = -1, .message = ex.Message})
            End Try
        End Function

        ''' <summary>
        ''' Builds the batch list for a data source: a blank head entry, then the repository's
        ''' batches. It returns them as a dictionary whose key and value are both the batch ID text,
        ''' together with the default selection.
        ''' </summary>
        <HttpGet()>
        Function BatchNumberList(ByVal dataSource As Integer?) As JsonResult
            Dim batchIDList As List(Of ProviderPaymentHistory_BatchID) = New List(Of ProviderPaymentHistory_BatchID)
            ' This placeholder has no BatchID and is added unconditionally, so the list always
            ' starts with a choice that is not a real batch.
            batchIDList.Add(New ProviderPaymentHistory_BatchID() With {.BatchID = Nothing, .BatchTotal = "0"})
            batchIDList.AddRange(_PPRepository.BatchNumberList(dataSource))
            Dim selected As Integer? = Nothing
            ' A count above 1 means the repository returned at least one batch. With none,
            ' defaultBatchID is returned as Nothing.
            If batchIDList.Count > 1 Then
                selected = batchIDList(1).BatchID 'default to first value, not 0 All
            End If
            ' Dictionary keys must be unique, so if the repository returned the same BatchID
            ' twice, Add would throw an ArgumentException and the request would fail.
            Dim batchIDDict As New Dictionary(Of String, String)
            For Each item In batchIDList
                batchIDDict.Add(item.BatchID.ToString, item.BatchID.ToString)
            Next
            Return Json(New With {.batchList = batchIDDict, .defaultBatchID = selected}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Renders the SearchVoucherNumber view with the vouchers in the batch range, led by a
        ''' placeholder with no VoucherID. Both batch bounds are echoed in ViewData under the names
        ''' shown.
        ''' </summary>
        <HttpGet()>
        Public Function DisplayVoucherNumberList(ByVal batchIDFrom As Integer?, ByVal batchIDTo As Integer?, ByVal dataSource As Integer?) As ActionResult

            Dim voucherIDList As List(Of ProviderPaymentHistory_VoucherID) = New List(Of ProviderPaymentHistory_VoucherID)

            voucherIDList.Add(New ProviderPaymentHistory_VoucherID() With {.VoucherID = Nothing, .VoucherTotal = "0"})
            ' Both batch bounds pass through ReplaceValue with 0 before the lookup, while
            ' dataSource passes unchanged.
            voucherIDList.AddRange(_PPRepository.VoucherNumberList(ReplaceValue(batchIDFrom, 0), ReplaceValue(batchIDTo, 0), dataSource))

            ViewData("BatchNumerTo") = batchIDTo
            ViewData("BatchNumberFrom") = batchIDFrom

            Return View("SearchVoucherNumber", voucherIDList)

        End Function

        ''' <summary>
        ''' JSON form of the same voucher list. As in BatchNumberList, the IDs become dictionary
        ''' keys, so a repeated VoucherID from the repository would make Add throw.
        ''' </summary>
        <HttpGet()>
        Public Function VoucherNumberList(ByVal batchIDFrom As Integer?, ByVal batchIDTo As Integer?, ByVal dataSource As Integer?) As JsonResult

            Dim voucherIDList As List(Of ProviderPaymentHistory_VoucherID) = New List(Of ProviderPaymentHistory_VoucherID)

            voucherIDList.Add(New ProviderPaymentHistory_VoucherID() With {.VoucherID = Nothing, .VoucherTotal = "0"})
            voucherIDList.AddRange(_PPRepository.VoucherNumberList(ReplaceValue(batchIDFrom, 0), ReplaceValue(batchIDTo, 0), dataSource))
            Dim voucherIDDict As New Dictionary(Of String, String)
            For Each item In voucherIDList
                voucherIDDict.Add(item.VoucherID.ToString, item.VoucherID.ToString)
            Next

            Return Json(New With {.voucherList = voucherIDDict}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Resets the search by redirecting to Index, which sets the previous-month dates again.
        ''' </summary>
        Function Clear() As ActionResult
            Return RedirectToAction("Index")
        End Function

        ''' <summary>
        ''' Removes the lock named Provider Payment History and returns the repository's Boolean.
        ''' This name differs from the Provider Payment Queue lock that Void refers to.
        ''' </summary>
        Public Function ReleaseLockPayment() As Boolean
            Return LockRepository.DeleteLock("Provider Payment History")
        End Function
        <HttpGet()>
        Function PrintAction() As JsonResult
            'Navigate to the Print form only for the customer-specific voucher report formats; all other customers use the Form for Crystal Report display.
            Dim cnString As EntityConnection = CAREDataRepository.Entities.Connection
            ' The option is read through DatabaseUtilities on the connection behind the Entities
            ' context, not through the payment repository.
            Dim reportFormat = New DatabaseUtilities(cnString).GetSystemOption("VoucherReportFormat")
            ' Exactly two VoucherReportFormat values choose Print. Any other value gives Form.
            Dim UsePrint As Boolean = (reportFormat = VoucherReportFormat.GARNEVIA OrElse reportFormat = VoucherReportFormat.NorreZa)
            If UsePrint Then
                Return Json(New With {.action = "Print"}, JsonRequestBehavior.AllowGet)
            Else
                Return Json(New With {.action = "Form"}, JsonRequestBehavior.AllowGet)
            End If
        End Function

        ''' <summary>
        ''' Shows the Print view with only the user name. No criteria or options are loaded here.
        ''' </summary>
        <HttpGet()>
        Function ShowCriteriaForm() As ActionResult
            ViewData("UserName") = User.Identity.Name
            Return View("Print")
        End Function

        ''' <summary>
        ''' Copies nearly every search criterion into ViewData so the Export view has the selection,
        ''' and reads the export format for that view. Each value is stored under its own key, so
        ''' renaming a parameter also changes what the view must read.
        ''' </summary>
        <HttpGet()>
        Public Function ShowExportForm(ByVal DivisionID As Integer, ByVal BatchIDFrom As Integer?, ByVal BatchIDTo As Integer?,
                                       ByVal ControlNumberFrom As String, ByVal ControlNumberTo As String, ByVal VoucherIDFrom As Integer?,
                                       ByVal VoucherIDTo As Integer?, ByVal FamilyID As Integer?, ByVal ChildID As Integer?,
                                       ByVal ProgramID As Integer, ByVal ScheduleID As Integer?, ByVal ProviderID As Integer?,
                                       ByVal ProviderAPID As String, ByVal ProviderCategory As Integer,
                                       ByVal MethodOfPayment As Byte, ByVal SpecialistID As Integer?, ByVal [Month] As Date?, ByVal [Year] As Date?, ByVal ServiceDateFrom As Date?, ByVal ServiceDateTo As Date?,
                                       ByVal VoucherDateFrom As Date?, ByVal VoucherDateTo As Date?, ByVal Void As Byte, ByVal [Exported] As Byte?, ByVal ExportedForDirectDeposit As Byte?,
                                       ByVal UserID As Integer?, ByVal payee As Byte?, ByVal CheckNumberFrom As Integer?, ByVal CheckNumberTo As Integer?, ByVal DisplayPreviouslyPrintedChecks As Byte?, ByVal WarrantNumber As String, ByVal DataSource As Byte, ByVal BankAccountID As Integer?,
                                       Optional ByVal fixedPayments As Integer? = 0
                                       ) As ActionResult
            ViewData("UserName") = User.Identity.Name
            ViewData("VoucherExportFormat") = _PPRepository.ExportVoucherFormat()
            ViewData("BatchIDFrom") = BatchIDFrom
            ViewData("BatchIDTo") = BatchIDTo
            ViewData("ControlNumberFrom") = ControlNumberFrom
            ViewData("ControlNumberTo") = ControlNumberTo
            ViewData("VoucherIDFrom") = VoucherIDFrom
            ViewData("VoucherIDTo") = VoucherIDTo
            ViewData("FamilyID") = FamilyID
            ViewData("ChildID") = ChildID
            ViewData("ProgramID") = ProgramID
            ViewData("ScheduleID") = ScheduleID
            ViewData("ProviderID") = ProviderID
            ViewData("ProviderCategory") = ProviderCategory
            ViewData("MethodOfPayment") = MethodOfPayment
            ViewData("SpecialistID") = SpecialistID
            ViewData("ServiceDateFrom") = ServiceDateFrom
            ViewData("ServiceDateTo") = ServiceDateTo
            ViewData("VoucherDateFrom") = VoucherDateFrom
            ViewData("VoucherDateTo") = VoucherDateTo
            ViewData("Month") = Month
            ViewData("Year") = Year
            ViewData("Void") = [Void]
            ViewData("Exported") = [Exported]
            ViewData("ExportedForDirectDeposit") = ExportedForDirectDeposit
            ViewData("UserID") = UserID
            ViewData("Payee") = payee
            ViewData("BankAccountID") = BankAccountID
            ViewData("FixedPayments") = fixedPayments
            ViewData("CheckNumberFrom") = CheckNumberFrom
            ViewData("CheckNumberTo") = CheckNumberTo
            ViewData("DisplayPreviouslyPrintedChecks") = DisplayPreviouslyPrintedChecks
            ViewData("WarrantNumber") = WarrantNumber
            ViewData("DataSource") = DataSource
            ' Set back to False each time the export form opens. Export sets it to True as soon as
            ' an export request begins.
            Session("DownloadStarted") = False
            Return View("Export")
        End Function

        ''' <summary>
        ''' Answers three questions for the export page: whether the user may override the duplicate
        ''' warning, whether the matched divisions pass the Edit check, and whether the repository
        ''' considers the selection already exported.
        ''' </summary>
        <HttpPost()>
        Function CheckDuplicateExport(ByVal form As FormCollection) As JsonResult
            Dim messageSuppressable = CAREDataRepository.SecurityRepository.FindObjectRights(_PPRepository.ObjectName)
            ' canOverrideMessage is True only when the user has add, edit and delete rights on the
            ' repository's object. Lacking any one of them gives False.
            Dim canOverrideMessage As Boolean = If(Not messageSuppressable.CanAdd Or Not messageSuppressable.CanEdit Or Not messageSuppressable.CanDelete, False, True)
            ' Parameters are built again from the form for each repository call, here and in both
            ' branches below.
            Dim divIDs = _PPRepository.GetDivision(GenerateProviderPaymentHistorySQLParameters(form))

            ' The two branches differ only in divisionSecurity. The duplicate check runs either
            ' way, so a failed division check does not hide the duplicate result.
            If _PPRepository.ValidateDivision(divIDs, "Edit") Then
                Return Json(New With {.allowExport = canOverrideMessage, .divisionSecurity = True, .duplicate = _PPRepository.CheckDuplicateExport(GenerateProviderPaymentHistorySQLParameters(form))})
            Else
                Return Json(New With {.allowExport = canOverrideMessage, .divisionSecurity = False, .duplicate = _PPRepository.CheckDuplicateExport(GenerateProviderPaymentHistorySQLParameters(form))})
            End If


        End Function

        ''' <summary>
        ''' Builds the payment export from the posted form and returns it as a download. When
        ''' ExportToFileOption is on, it instead writes the export to the default path on the server
        ''' and returns a JSON message.
        ''' </summary>
        <HttpPost()> _
        Public Function Export(ByVal form As FormCollection) As ActionResult

            Try

                ' Set before any work is done, so the flag is True even if the export then fails.
                Session("DownloadStarted") = True
                ' Each string in results becomes one line of the output, in the order the
                ' repository returns them.
                Dim results As List(Of String) = _PPRepository.Export(GenerateProviderPaymentHistorySQLParameters(form))
                Dim text As String = ""
                Dim ContentType As String = ""

                ' Only the first path from GetDefaultExportFile is used. It supplies both the
                ' server write location and the download file name. Form values are converted with
                ' FixDataType, and DefaultIfEmpty then applies the fallback.
                Dim ExportFilePath As String = CAREDataRepository.Entities.GetDefaultExportFile(form("divisionID"), DefaultIfEmpty(FixDataType(form("BatchIDFrom"), SqlDbType.Int), 0), DefaultIfEmpty(FixDataType(form("BatchIDTo"), SqlDbType.Int), 0),
                                                                    DefaultIfEmpty(FixDataType(form("controlNumberFrom"), SqlDbType.Int), 0), DefaultIfEmpty(FixDataType(form("controlNumberTo"), SqlDbType.Int), 0), DefaultIfEmpty(FixDataType(form("voucherIDFrom"), SqlDbType.Int), 0), DefaultIfEmpty(FixDataType(form("voucherIDTo"), SqlDbType.Int), 0),
                                                                    DefaultIfEmpty(FixDataType(form("familyID"), SqlDbType.Int), 0), DefaultIfEmpty(FixDataType(form("childID"), SqlDbType.Int), 0), DefaultIfEmpty(FixDataType(form("programID"), SqlDbType.Int), 0), DefaultIfEmpty(FixDataType(form("scheduleID"), SqlDbType.Int), 0),
                                                                    DefaultIfEmpty(FixDataType(form("providerID"), SqlDbType.Int), 0), DefaultIfEmpty(FixDataType(form("providerAPID"), SqlDbType.Int), 0), form("providerCategory"), form("methodOfPayment"), DefaultIfEmpty(FixDataType(form("specialistID"), SqlDbType.Int), 0),
                                                                    DefaultIfEmpty(FixDataType(form("serviceDateFrom"), SqlDbType.DateTime), Nothing), DefaultIfEmpty(FixDataType(form("serviceDateTo"), SqlDbType.DateTime), Nothing),
                                                                    DefaultIfEmpty(FixDataType(form("voucherDateFrom"), SqlDbType.DateTime), Nothing), DefaultIfEmpty(FixDataType(form("voucherDateTo"), SqlDbType.DateTime), Nothing),
                                                                    form("Void"), form("Export"), form("DirectDepositExport"), DefaultIfEmpty(FixDataType(form("userID"), SqlDbType.Int), 0), form("payFamily"), form("fixedPayments"), DefaultIfEmpty(FixDataType(form("bankAccountID"), SqlDbType.Int), 0),
                                                                    DefaultIfEmpty(FixDataType(form("checkNumberFrom"), SqlDbType.Int), 0), DefaultIfEmpty(FixDataType(form("checkNumberTo"), SqlDbType.Int), 0), form("printedCheck"), DefaultIfEmpty(FixDataType(form("warrantNumber"), SqlDbType.Int), 0), form("dataSource")).FirstOrDefault()

                ' The file name is the text after the last backslash. With no path, Export.txt is
                ' used. A path whose last part is Pay.csv gives the name Pay.csv.
                Dim FileName As String = If(ExportFilePath IsNot Nothing, ExportFilePath.Split("\"c).Last, "Export.txt")

                Dim RecordCount As Integer = 0

                ' Lines are joined with Environment.NewLine, with no break after the last line:
                ' three results give two breaks.
                For Each line In results
                    If text <> "" Then
                        text += Environment.NewLine
                    End If
                    text += line
                    RecordCount += 1
                Next

                ' The content type is chosen from the file name. Containing txt after the first
                ' character gives text/plain, containing csv anywhere gives text/csv, and any
                ' other name falls back to text/plain. Pay.csv gives text/csv, and Export.txt
                ' gives text/plain.
                If FileName.IndexOf("txt") > 0 Then
                    ContentType = "text/plain"
                ElseIf FileName.IndexOf("csv") >= 0 Then
                    ContentType = "text/csv"

                Else
                    ContentType = "text/plain"
                End If

                ' ExportToFileOption is a repository setting, not a form value, so the same
                ' request can give a file or a message depending on configuration.
                If _PPRepository.ExportToFileOption Then
                    ' The append argument is False, so an existing file at the path is replaced,
                    ' not extended. WriteLine adds one line break after the joined text.
                    Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(ExportFilePath, False)
                    objWriter.WriteLine(text)
                    objWriter.Close()
                    ' This success reply also carries success -1, the same value the catches use,
                    ' so the client tells success from failure only by the message.
                    Return Json(New With {.success = -1, .message = "File exported successfully."})
                Else
                    ' UTF8.GetBytes adds no byte order mark, so the download starts directly with
                    ' the first record.
                    Dim bytes As Byte() = System.Text.Encoding.UTF8.GetBytes(text)
                    Return File(bytes, ContentType, FileName)
                End If

            Catch ex As ModelValidationException
                ' Failures come back as JSON instead of a file, with the exception message.
                Return Json(New With {.success = -1, .message = ex.Message})

            Catch ex As Exception
                Return Json(New With {.success = -1, .message = ex.Message})
            End Try

        End Function

        ''' <summary>
        ''' Returns the repository's export-to-file setting as exportToFile, so the page can know
        ''' before posting whether Export will write on the server or return a file.
        ''' </summary>
        <HttpGet()>
        Function ExportToFileOption() As JsonResult
            Return Json(New With {.exportToFile = _PPRepository.ExportToFileOption}, JsonRequestBehavior.AllowGet)
        End Function

        <HttpPost()>
        Function CheckDuplicateGarnishment(ByVal form As FormCollection) As JsonResult
            ' Garnishment duplicate check, with parameters built from the posted form as in the
            ' export checks, returned as duplicate.
            Return Json(New With {.duplicate = _PPRepository.CheckDuplicateGarnishment(GenerateProviderPaymentHistorySQLParameters(form))})
        End Function
        <HttpPost()>
        Function PostGarnishment() As JsonResult
            ' Takes no criteria from the request. The repository decides what to post and returns
            ' the value sent back as success.
            Return Json(New With {.success = _PPRepository.PostGarnishment()})
        End Function
        <HttpGet()>
        Public Function CheckDirectDepositExportEnabled() As JsonResult

            Dim cnString As EntityConnection = CAREDataRepository.Entities.Connection
            ' CBool converts the option value. A value that CBool cannot convert throws an
            ' exception instead of giving False.
            Dim enableDirectDepositExport As Boolean = CBool(New DatabaseUtilities(cnString).GetSystemOption("EnableDirectDepositExport"))


            Return Json(New With {.enabled = enableDirectDepositExport}, JsonRequestBehavior.AllowGet)

        End Function

        ''' <summary>
        ''' Asks the repository whether the chosen check number and account would reuse a number for
        ''' the selected payments. The repository must return at least two strings: the first is
        ''' sent as duplicate and the second as msgCode. Fewer than two would throw on the index.
        ''' </summary>
        Public Function CheckPreventCheckNumberReuse(ByVal CheckNumber As Integer?, ByVal AccountID As Integer?, ByVal DivisionID As Integer, ByVal BatchIDFrom As Integer?, ByVal BatchIDTo As Integer?,
                                       ByVal ControlNumberFrom As String, ByVal ControlNumberTo As String, ByVal VoucherIDFrom As Integer?,
                                       ByVal VoucherIDTo As Integer?, ByVal FamilyID As Integer?, ByVal ChildID As Integer?,
                                       ByVal ProgramID As Integer, ByVal ScheduleID As Integer?, ByVal ProviderID As Integer?,
                                       ByVal ProviderAPID As String, ByVal ProviderCategory As Integer,
                                       ByVal MethodOfPayment As Byte, ByVal SpecialistID As Integer?, ByVal ServiceDateFrom As Date?, ByVal ServiceDateTo As Date?,
                                       ByVal voucherDateFrom As Date?, ByVal voucherDateTo As Date?, ByVal Void As Byte, ByVal [Export] As Byte?, ByVal ExportForDirectDeposit As Byte?,
                                       ByVal UserID As Integer?, ByVal payee As Byte?, ByVal CheckNumberFrom As Integer?, ByVal CheckNumberTo As Integer?, ByVal DisplayPreviouslyPrintedChecks As Byte?, ByVal WarrantNumber As String, ByVal DataSource As Byte, ByVal Checkdate As Date?, ByVal PreviouslyPrinted As Byte, ByVal ProviderAddress As Byte, ByVal DuplicateRun As Integer?, Optional ByVal fixedPayments As Byte? = 0) As JsonResult

            Dim result As New List(Of String)
            ' Unlike the listings, batch and voucher ranges, dates, flags and fixedPayments pass
            ' straight through. Only IDs and text fields go through ReplaceValue. fixedPayments is
            ' a Byte? here, not an Integer?.
            result = _PPRepository.CheckPreventCheckNumberReuse(CheckNumber, AccountID, DivisionID, BatchIDFrom, BatchIDTo, ReplaceValue(ControlNumberFrom, ""), ReplaceValue(ControlNumberTo, ""), VoucherIDFrom, VoucherIDTo, ReplaceValue(FamilyID, 0),
                                                                ReplaceValue(ChildID, 0), ReplaceValue(ProgramID, 0), ReplaceValue(ScheduleID, 0), ReplaceValue(ProviderID, 0), ReplaceValue(ProviderAPID, ""), ProviderCategory, MethodOfPayment, ReplaceValue(SpecialistID, 0), ServiceDateFrom,
                                                                ServiceDateTo, voucherDateFrom, voucherDateTo, Void, [Export], ExportForDirectDeposit, UserID, payee, fixedPayments, CheckNumberFrom, CheckNumberTo, DisplayPreviouslyPrintedChecks, ReplaceValue(WarrantNumber, ""), DataSource, Checkdate, PreviouslyPrinted, ProviderAddress, DuplicateRun)

            Return Json(New With {.duplicate = result(0), .msgCode = result(1)}, JsonRequestBehavior.AllowGet)
        End Function

        <HttpGet()>
        Public Function GetDirectDepositExportFormat() As JsonResult

            Dim cnString As EntityConnection = CAREDataRepository.Entities.Connection
            ' Read from the database through DatabaseUtilities, like the other system options in
            ' this class, and returned as format.
            Dim DirectDepositExportFormat = New DatabaseUtilities(cnString).GetSystemOption("DirectDepositExportFormat")


            Return Json(New With {.format = DirectDepositExportFormat}, JsonRequestBehavior.AllowGet)

        End Function
        ''' <summary>
        ''' Shows the DirectDepositExport view with the user name.
        ''' </summary>
        <HttpGet()> _
        Public Function ShowDirectDepositExportForm() As ActionResult

            ViewData("UserName") = User.Identity.Name
            Return View("DirectDepositExport")
        End Function
        ''' <summary>
        ''' Shows the GEARExport view with the user name.
        ''' </summary>
        <HttpGet()> _
        Public Function ShowExportGEARForm() As ActionResult

            ViewData("UserName") = User.Identity.Name
            Return View("GEARExport")
        End Function
        ''' <summary>
        ''' Builds the direct deposit file from the posted form and returns it as
        ''' DirectDepositExport.txt. Two parameter lists go to the repository: params holds only the
        ''' search criteria, and directParam holds the same criteria plus the check run settings
        ''' added below.
        ''' </summary>
        <HttpPost()> _
        Public Function DirectDepositExport(ByVal form As FormCollection) As ActionResult
            Try

                Dim params As New List(Of SqlParameter)
                params = GenerateProviderPaymentHistorySQLParameters(form)
                Dim directParam As New List(Of SqlParameter)
                directParam = GenerateProviderPaymentHistorySQLParameters(form)
                Dim cnString As EntityConnection = CAREDataRepository.Entities.Connection
                ' The export format is read before the repository call, because it decides the
                ' file ending further down.
                Dim DirectDepositExportFormat = New DatabaseUtilities(cnString).GetSystemOption("DirectDepositExportFormat")

                ' A missing bank account or check date becomes DBNull, so SQL receives NULL. The
                ' starting check number falls back to 0, the address choice to 1 and the duplicate
                ' run to False.
                directParam.Add(New SqlParameter("@criRptBankAccountID", DefaultIfEmpty(FixDataType(form("CheckBankAccountID"), SqlDbType.Int), DBNull.Value)))
                directParam.Add(New SqlParameter("@criRptCheckNumberStart", DefaultIfEmpty(FixDataType(form("StartingCheckNumber"), SqlDbType.Int), 0)))
                directParam.Add(New SqlParameter("@criRptCheckDate", DefaultIfEmpty(FixDataType(form("CheckDate"), SqlDbType.DateTime), DBNull.Value)))
                ' GetCheckboxValue turns the checkbox form value into the stored value for
                ' previously printed checks.
                directParam.Add(New SqlParameter("@criRptPreviouslyPrinted", GetCheckboxValue(form("IncludePreviouslyPrintedChecks"))))
                directParam.Add(New SqlParameter("@criProviderAddress", DefaultIfEmpty(FixDataType(form("Address"), SqlDbType.Int), 1)))
                ' CheckRun carries 0 or 1 from the choices offered in PrintCheck and is converted
                ' to a bit here.
                directParam.Add(New SqlParameter("@criDuplicateRun", DefaultIfEmpty(FixDataType(form("CheckRun"), SqlDbType.Bit), False)))

                Dim results As List(Of String) = _PPRepository.DirectDepositExport(directParam, params)

                Dim text As String = ""
                Dim ContentType As String = "text/plain"
                Dim FileName As String = "DirectDepositExport.txt"

                ' Lines are joined as in Export, with no break after the last line.
                For Each line In results
                    If text <> "" Then
                        text += Environment.NewLine
                    End If
                    text += line
                Next

                '10\18\2018 
                If DirectDepositExportFormat = DirectDepositExportFormats.TDBank Then
                    ' For this one format, the file gets an extra line break after the last
                    ' record. Other formats end right after the last line.
                    text += Environment.NewLine

                End If


                ' No byte order mark is written, and the file name and content type are fixed
                ' regardless of format.
                Dim bytes As Byte() = System.Text.Encoding.UTF8.GetBytes(text)


                Return File(bytes, ContentType, FileName)

            Catch ex As ModelValidationException
                ' A failure returns JSON instead of a file, so the caller must check which kind of
                ' response came back.
                Return Json(New With {.success = -1, .message = ex.Message})

            Catch ex As Exception
                Return Json(New With {.success = -1, .message = ex.Message})
            End Try

        End Function

        ''' <summary>
        ''' Builds the GEARS export from the posted criteria and returns it as GEARSExport.txt.
        ''' There is no Try block here, so a repository exception is not turned into a JSON message
        ''' as it is in Export.
        ''' </summary>
        <HttpPost()> _
        Public Function GEARExport(ByVal form As FormCollection) As ActionResult

            Dim params As List(Of SqlParameter) = GenerateProviderPaymentHistorySQLParameters(form)

            Dim results As List(Of String) = _PPRepository.GEARSExport(params)

            Dim text As String = ""

            ' Lines are joined with Environment.NewLine, with no trailing break.
            For Each line In results
                If text <> "" Then
                    text += Environment.NewLine
                End If
                text += line
            Next

            Dim bytes As Byte() = System.Text.Encoding.UTF8.GetBytes(text)
            Return File(bytes, "text/plain", "GEARSExport.txt")


        End Function
        ''' <summary>
        ''' Returns the specialists as specialist, each with an ID and a name made of LastName, a
        ''' comma and FirstName, sorted by that name.
        ''' </summary>
        Function Specailist(ByVal IncludeInactive As Boolean) As JsonResult
            Dim result As IEnumerable(Of Object) = New List(Of Object)
            If IncludeInactive Then
                ' Including inactive specialists accepts Active values 1 and 0. A row with any
                ' other Active value is left out of both branches, and both branches drop rows
                ' that lack either name part. Sorting uses the combined text, so equal last names
                ' are ordered by first name.
                result = (From e In Me.CAREDataRepository.Entities.Specialists
              Where
              (e.Active = 1 Or e.Active = 0) And
             e.FirstName IsNot Nothing AndAlso e.LastName IsNot Nothing
             Select New With {.ID = e.ID, .name = e.LastName + "," + e.FirstName}).OrderBy(Function(e) e.name).ToList()


            Else

                ' Active 1 only, with the same name checks and the same sort.
                result = (From e In Me.CAREDataRepository.Entities.Specialists
                          Where
                         e.Active = 1 And
                         e.FirstName IsNot Nothing AndAlso e.LastName IsNot Nothing
                         Select New With {.ID = e.ID, .name = e.LastName + "," + e.FirstName}).OrderBy(Function(e) e.name).ToList()
            End If

            Return Json(New With {.specialist = result}, JsonRequestBehavior.AllowGet)

        End Function

        ''' <summary>
        ''' Collects the divisions touched by the posted criteria and asks the repository whether
        ''' the user has Edit access to them. It returns result True when allowed, or result False
        ''' with a fixed message when not.
        ''' </summary>
        Public Function ValidateDivision(ByVal form As FormCollection) As JsonResult
            Dim DivIDs = _PPRepository.GetDivision(GenerateProviderPaymentHistorySQLParameters(form))
            If _PPRepository.ValidateDivision(DivIDs, "Edit") Then

                Return Json(New With {.result = True})
            Else
                Return Json(New With {.result = False, .message = "You do not have permission to edit data for families outside of your division."})
            End If
        End Function
    End Class

End Namespace

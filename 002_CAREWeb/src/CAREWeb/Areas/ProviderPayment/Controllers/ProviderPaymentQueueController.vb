' Drives the provider payment queue screen: it sets the filter defaults, shows queue rows one page
' at a time, and runs duplicate checks, holds, deletes, posting and print routing. Every action
' depends on OnActionExecuting, which runs first on each request and builds the per-user data
' repository, the queue repository, the lock repository, the date validation rules and the rights
' entries in ViewData. The filter actions take the same long criteria list, turn an optional month
' and year into a first-to-last-day range, and hand everything to the matching
' ProviderPaymentQueueRepository call. Queue locking uses the key "Provider Payment Queue", which
' must be the same string wherever a lock is added, deleted or checked. The JSON actions catch
' errors and return -1 with the exception message instead of throwing.
Option Explicit On
Imports System.Web.Mvc
Imports CAREData
Imports CAREWeb.Helpers
Imports log4net
Imports log4net.Config
Imports CAREWeb.Models
Imports CAREData.ModelValidation
Imports CAREWeb.ModelValidation


Namespace CAREWeb.Areas.ProviderPayment.Controllers

    ''' <summary>
    ''' MVC controller behind the queue screen; it inherits SecureController and sets its primary
    ''' repository to the queue repository on every request.
    ''' </summary>
    Public Class ProviderPaymentQueueController
        Inherits SecureController

        ''' <summary>
        ''' Collects ValidationBase rules for the criteria form. It runs them against the posted
        ''' form data, and the same rule list also supplies the client-side rules rendered into the
        ''' view.
        ''' </summary>
        Public Class CriteriaValidator
            Inherits ValidatorBase
            Implements ICustomEntityValidator(Of Object)

            ''' <summary>
            ''' Holds the form data from the latest Validate call so the rules run against a stored
            ''' copy of the reference.
            ''' </summary>
            Public FormData As Object

            ''' <summary>
            ''' Starts with an empty rule list; OnActionExecuting adds the date rules afterwards.
            ''' </summary>
            Public Sub New()
                Validations = New List(Of ValidationBase)
            End Sub

            ''' <summary>
            ''' Runs every rule in order. It does not stop at the first failure, so each rule still
            ''' gets to evaluate the data.
            ''' </summary>
            Public Function Validate(ByRef FormData As Object) As Boolean Implements ICustomEntityValidator(Of Object).Validate
                Me.FormData = FormData

                ' now run the validation.
                For Each _Validation In Me.Validations
                    ' IsValid is only lowered in this loop and is never raised; its starting value
                    ' comes from ValidatorBase.
                    If Not _Validation.Validate(Me.FormData) Then
                        Me.IsValid = False
                    End If
                Next

                ' Returns False if any rule failed during this call or IsValid was already False
                ' before the call.
                Return Me.IsValid
            End Function

        End Class

        ''' <summary>
        ''' Per-request repository created in OnActionExecuting with the signed-in user's name.
        ''' Actions use it for security rights, system options and direct entity queries.
        ''' </summary>
        Dim CAREDataRepository As CAREDataRepository
        ''' <summary>
        ''' Queue repository taken from CAREDataRepository; all queue reads and changes go through
        ''' it.
        ''' </summary>
        Private _PPRepository As ProviderPaymentQueueRepository
        ''' <summary>
        ''' Rows per page for ShowDetail and ShowDetailPage. It is passed to both ReturnDetail and
        ''' PaginatedList, so the page size requested matches the page size shown.
        ''' </summary>
        Const pageSize As Integer = 20
        ''' <summary>
        ''' Date rules are added to this validator on each request, before any action reads
        ''' ClientSideValidations.
        ''' </summary>
        Public Validator As New CriteriaValidator
        ''' <summary>
        ''' Reads and changes the queue lock under the key "Provider Payment Queue".
        ''' </summary>
        Private LockRepository As LockRepository
        'Old URL =ProviderPaymentQueue/
        Protected Overrides Sub OnActionExecuting( _
       ByVal filterContext As ActionExecutingContext)

            ' The base call runs first so the inherited setup, including _CAREContext, is in place
            ' before the repositories below are built from it.
            MyBase.OnActionExecuting(filterContext)
            ' The repository is bound to User.Identity.Name, so rights lookups and lock ownership
            ' follow the signed-in user.
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            _PPRepository = CAREDataRepository.ProviderPaymentQueueRepository()
            LockRepository = CAREDataRepository.LockRepository()
            ' Registers the queue repository as the controller's primary repository with the
            ' SecureController base.
            Me.SetPrimaryRepository(_PPRepository)

            ' client and server side validations
            Me.Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("DateSubmittedFrom", "A valid start date is required."))
            ' The start and stop dates are each checked on their own, then the range rule requires
            ' the stop date to be on or after the start date.
            Me.Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("DateSubmittedTo", "A valid stop date is required."))
            Me.Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("DateSubmittedFrom", "DateSubmittedTo", "The stop date must be on or after the start date."))
            Me.Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("VoucherDate", "A valid Voucher Date is required."))
            ' Serializes the rules added above so the view can apply the same checks in the
            ' browser.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            ' Passes the raw User-Agent header to the view unchanged.
            ViewData("UserAgent") = Request.Headers("User-Agent")

            ' These three rights objects reach every view. ShowDetail and ShowDetailPage later
            ' read the fixed-payment rights back from ViewData to decide the fixed-payment filter.
            ViewData("ProviderPaymentQueueRights") = CAREDataRepository.SecurityRepository.FindObjectRights("ProviderPaymentQueueForm")
            ViewData("ProviderPaymentHistoryRights") = CAREDataRepository.SecurityRepository.FindObjectRights("VoucherHistoryForm")
            ViewData("ProviderPaymentQueue_FixedPaymentRights") = CAREDataRepository.SecurityRepository.FindObjectRights("ProviderPaymentQueueForm_FixedPayments")
        End Sub

        ''' <summary>
        ''' Renders the criteria screen with default dates and the queue lock state. The lock is
        ''' only read here; AddPPQLock and DeletePPQLock change it.
        ''' </summary>
        Function Index() As ActionResult
            ' default Date submitted date
            Dim vNow As Date = Date.Now
            ' Snaps the current date to the first day of its month. The defaults below are
            ' computed from that day, so the default range covers the whole previous month.
            Dim vDateToday As New Date(vNow.Year, vNow.Month, 1)
            ' Lock state goes to the view as 1 or 0 rather than a Boolean.
            Dim QueueLocked As Integer = If(LockRepository.IsLocked("Provider Payment Queue"), 1, 0)
            Dim WhoLocked = LockRepository.WhoLocked("Provider Payment Queue")
            Dim lockingUserId = LockRepository.LockingUserID("Provider Payment Queue")
            Dim currentUserId = _PPRepository.UserID
            Dim QueueLockRights = CAREDataRepository.SecurityRepository.FindObjectRights("ProviderPaymentQueueForm_Lock")

            ' The voucher date defaults to the current moment, time of day included.
            ViewData("VoucherDate") = vNow
            ViewData("StartDate") = DateAdd(DateInterval.Month, -1, vDateToday)  '  default for date from.
            ViewData("StopDate") = DateAdd(DateInterval.Day, -1, vDateToday)    ' default for date through.
            ViewData("QueueLocked") = QueueLocked
            ViewData("WhoLocked") = WhoLocked
            ' Set to 1 only when the queue is locked and the lock holder's user ID differs from
            ' the current user's. A user who holds the lock themselves gets 0.
            ViewData("QueueLockedAndNotCurrUser") = If(QueueLocked = 1 And lockingUserId <> currentUserId, 1, 0)

            ' Looks up the rights with the list-based call and keeps only the first result; the
            ' result is Nothing if no rights come back.
            Dim voucherDateRights = (From e In CAREDataRepository.SecurityRepository.FindAllObjectRights(New List(Of String) From {"ProviderPaymentQueueVoucherDateForm"})).FirstOrDefault
            ViewData("VoucherDateRights") = voucherDateRights

            ViewData("PPQLockSecurity") = QueueLockRights

            Return View()

        End Function

        ''' <summary>
        ''' Runs the duplicate-payment check for the current criteria and returns the repository's
        ''' count as "success". The action name mentions locking, but the lock is only taken inside
        ''' the repository call, if at all.
        ''' </summary>
        <HttpPost> _
        Public Function CheckDuplicateAndLockPayment(ByVal divisionID As Integer, ByVal controlNumberFrom As String, ByVal controlNumberTo As String, ByVal month As Nullable(Of Integer),
                                                               ByVal year As Nullable(Of Integer), ByVal dateSubmittedFrom As Nullable(Of DateTime), ByVal dateSubmittedTo As Nullable(Of DateTime),
                                                               ByVal programID As Nullable(Of Integer), ByVal programGroupID As Nullable(Of Integer), ByVal providerID_criteria As Nullable(Of Integer), ByVal providerAPID As String,
                                                               ByVal providerTypeID As Nullable(Of Integer),
                                                               ByVal childID As Nullable(Of Integer), ByVal familyID As Nullable(Of Integer),
                                                               ByVal specialistID As Nullable(Of Integer), ByVal userID As Nullable(Of Integer),
                                                               ByVal payFamily As Nullable(Of Byte), ByVal onHold As Nullable(Of Byte), ByVal sortBy As Nullable(Of Integer), ByVal voucherDate As Nullable(Of DateTime),
                                                               Optional fixedPayments As Nullable(Of Integer) = 0) As JsonResult
            ' get first and last date of the selected month.
            Dim vStartMonth As Nullable(Of DateTime)
            Dim vStopMonth As Nullable(Of DateTime)

            ' A range is built only when both month and year arrive; if either is missing, both
            ' bounds stay Nothing and no month filter is passed.
            If IsNothing(month) Or IsNothing(year) Then
                vStartMonth = Nothing
                vStopMonth = Nothing
            Else
                vStartMonth = DateSerial(year, month, 1)
                ' Gives the last day of the month: add one month to the first day, then step back
                ' one day. For month 2 of a leap year, 1 February becomes 1 March, then 29
                ' February.
                vStopMonth = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, DateSerial(year, month, 1)))
            End If

            ' The provider, child and family IDs go through as received. HoldAll and Post wrap
            ' those IDs in ReplaceValue with 0, so the same form can reach the repository with
            ' different values from each action.
            Dim vNumItems = _PPRepository.CheckDuplicatePayment(divisionID, ReplaceValue(controlNumberFrom, ""), ReplaceValue(controlNumberTo, ""), vStartMonth, vStopMonth,
                                                                dateSubmittedFrom, dateSubmittedTo,
                                                                ReplaceValue(programID, 0), ReplaceValue(programGroupID, 0), providerID_criteria, ReplaceValue(providerAPID, ""), providerTypeID,
                                                                childID, familyID,
                                                                ReplaceValue(specialistID, 0), ReplaceValue(userID, 0),
                                                                payFamily, ReplaceValue(onHold, 2), sortBy, voucherDate,
                                                                fixedPayments)

            ' The client reads the count from the "success" key, not "result".
            Return Json(New With {.success = vNumItems})
        End Function

        ''' <summary>
        ''' Releases the queue's lock through the queue repository, not through LockRepository. MVC
        ''' writes the Boolean back to the client as text.
        ''' </summary>
        Function ReleaseLockPayment() As Boolean
            Return _PPRepository.ReleaseLock()
        End Function

        ''' <summary>
        ''' Adds the queue lock under the same key that Index reads for the lock state. It returns
        ''' nothing, so the client gets an empty response.
        ''' </summary>
        Sub AddPPQLock()
            LockRepository.AddLock("Provider Payment Queue")
        End Sub

        ''' <summary>
        ''' Removes the lock under the same key; changing the key string in one place would leave
        ''' the lock and its check out of step.
        ''' </summary>
        Sub DeletePPQLock()
            LockRepository.DeleteLock("Provider Payment Queue")
        End Sub

        ''' <summary>
        ''' Deletes one queue detail row. Provider, child, program, date range, user and ID are all
        ''' passed to the repository to select it.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Post)> _
        Public Function DeleteDetail(ByVal providerID As Integer, ByVal childID As Integer, ByVal programID As Integer, ByVal startDate As Date, ByVal stopDate As Date, ByVal userID As Integer, ByVal ID As Integer) As JsonResult
            Try

                ' Both dates are passed through Utilities.FixDataType as Date before the call. The
                ' repository's own return value is sent back under "result".
                Return Json(New With {.result = _PPRepository.DeleteDetail(providerID, childID, programID, Utilities.FixDataType(startDate, DataType.Date), Utilities.FixDataType(stopDate, DataType.Date), userID, ID)})
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ' Validation failures and other errors return the same shape, result -1 plus the
                ' message, so the client cannot tell the two apart by shape.
                Return Json(New With {.result = -1, .message = ex.Message})
            Catch ex As Exception
                Return Json(New With {.result = -1, .message = ex.Message})
            End Try
        End Function
        ''' <summary>
        ''' Deletes several rows at once. Items is passed to the repository as one string, and this
        ''' action does not parse or check it.
        ''' </summary>
        <HttpPost> _
        Function DeleteBulk(Items As String) As JsonResult
            Try
                ' Same response shape as DeleteDetail: the repository value on success, -1 and a
                ' message on any exception.
                Return Json(New With {.result = _PPRepository.DeleteBulk(Items)})
            Catch ex As CAREData.ModelValidation.ModelValidationException
                Return Json(New With {.result = -1, .message = ex.Message})
            Catch ex As Exception
                Return Json(New With {.result = -1, .message = ex.Message})
            End Try
        End Function
        ''' <summary>
        ''' Pager target for pages after the first. It repeats ShowDetail's criteria handling but
        ''' uses the requested Page instead of page 1.
        ''' </summary>
        Public Function ShowDetailPage(ByVal Page As Nullable(Of Integer), ByVal divisionID As Integer, ByVal controlNumberFrom As String, ByVal controlNumberTo As String, ByVal month As Nullable(Of Integer),
                                                               ByVal year As Nullable(Of Integer), ByVal dateSubmittedFrom As Nullable(Of DateTime), ByVal dateSubmittedTo As Nullable(Of DateTime),
                                                               ByVal programID As Nullable(Of Integer), ByVal programGroupID As Nullable(Of Integer), ByVal providerID As Nullable(Of Integer), ByVal providerAPID As String,
                                                               ByVal providerTypeID As Nullable(Of Integer), ByVal methodOfPayment As Nullable(Of Byte),
                                                               ByVal childID As Nullable(Of Integer), ByVal familyID As Nullable(Of Integer),
                                                               ByVal specialistID As Nullable(Of Integer), ByVal userID As Nullable(Of Integer),
                                                               ByVal payFamily As Nullable(Of Byte), ByVal onHold As Nullable(Of Byte), ByVal sortBy As Nullable(Of Integer), ByVal voucherDate As Nullable(Of DateTime),
                                                               Optional fixedPayments As Nullable(Of Integer) = Nothing) As ActionResult
            ' row indexes for screen fields (date and amounts)
            ViewData("Field1Title") = _PPRepository.ReturnColumnHeader(1)
            ' Fills the titles of the seven variable columns in the Detail view from the
            ' repository, by position 1 to 7.
            ViewData("Field2Title") = _PPRepository.ReturnColumnHeader(2)
            ViewData("Field3Title") = _PPRepository.ReturnColumnHeader(3)
            ViewData("Field4Title") = _PPRepository.ReturnColumnHeader(4)
            ViewData("Field5Title") = _PPRepository.ReturnColumnHeader(5)
            ViewData("Field6Title") = _PPRepository.ReturnColumnHeader(6)
            ViewData("Field7Title") = _PPRepository.ReturnColumnHeader(7)
            ' Total row count for the pager. It stays 0 when the page returns no rows.
            Dim vNumber As Nullable(Of Integer) = 0

            ' get first and last date of the selected month.
            Dim vStartMonth As Nullable(Of DateTime)
            Dim vStopMonth As Nullable(Of DateTime)
            Dim fixedPayOption As Nullable(Of Integer)
            ' Without view rights on fixed payments the filter is forced to 0, whatever the client
            ' sent. With rights, a missing value becomes 2.
            If ViewData("ProviderPaymentQueue_FixedPaymentRights").CanView = False Then
                fixedPayOption = 0
            Else
                fixedPayOption = IIf(fixedPayments Is Nothing, 2, fixedPayments) ' if Nothing all voucher will be qet'd
            End If

            ' Same first-to-last-day conversion as the other actions. This copy reads .Value
            ' directly after checking HasValue.
            If (Not month.HasValue) Or (Not year.HasValue) Then
                vStartMonth = Nothing
                vStopMonth = Nothing
            Else
                vStartMonth = DateSerial(year.Value, month.Value, 1)
                vStopMonth = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, DateSerial(year.Value, month.Value, 1)))
            End If
            ' The repository does the paging: Page and pageSize go in and only that page's rows
            ' come back. ToList runs the query once, so the rows can be read again below.
            Dim vItems = (From t In _PPRepository.ReturnDetail(divisionID, ReplaceValue(controlNumberFrom, ""), ReplaceValue(controlNumberTo, ""), vStartMonth, vStopMonth,
                                                               dateSubmittedFrom, dateSubmittedTo,
                                                               ReplaceValue(programID, 0), ReplaceValue(programGroupID, 0), providerID, ReplaceValue(providerAPID, ""), providerTypeID, DefaultIfEmpty(methodOfPayment, 0),
                                                               childID, familyID,
                                                               ReplaceValue(specialistID, 0), ReplaceValue(userID, 0),
                                                               payFamily, fixedPayOption,
                                                               ReplaceValue(onHold, 2), sortBy, voucherDate, Page, pageSize
                                                                 )
                          ).ToList

            ' Totals come from the first row of the page. Each row is expected to carry the grand
            ' figures, not values for that row alone.
            Dim vProviderItems = (From a In vItems).FirstOrDefault
            If vProviderItems IsNot Nothing Then
                ' NumberOfRows is the full match count across all pages; it is what lets
                ' PaginatedList work out the page count.
                vNumber = vProviderItems.NumberOfRows
                ''v46 - new total fields.
                ViewData("Total") = vProviderItems.GrandTotal
                ViewData("TotalOnHold") = vProviderItems.TotalOnHold
                ViewData("TotalBalance") = vProviderItems.TotalBalance
            End If

            ' The route values carry every criterion so that each pager link calls this action
            ' again with the same filter. Here fixedPayments is forwarded as received, not the
            ' resolved fixedPayOption.
            Dim paginated As PaginatedList(Of ProviderPaymentQueueSummaryItem) = New PaginatedList(Of ProviderPaymentQueueSummaryItem)(vItems.AsQueryable, "ProviderPaymentQueueSummary", Page, pageSize, 9, "ProviderPaymentQueue", "ShowDetailPage", New With {.Page = -1, .divisionid = divisionID, .controlNumberFrom = controlNumberFrom, .controlNumberTo = controlNumberTo, .month = month, .year = year, .dateSubmittedFrom = dateSubmittedFrom, .dateSubmittedTo = dateSubmittedTo, .programid = programID, .programGroupID = programGroupID, .providerID = providerID, .providerApID = providerAPID, .providertypeID = providerTypeID, .methodOfPayment = methodOfPayment, .childid = childID, .familyid = familyID, .specialistID = specialistID, .userid = userID, .payfamily = payFamily, .fixedPayments = fixedPayments, .onhold = onHold, .sortby = sortBy, .voucherdate = voucherDate}, True, vNumber.Value)
            Return View("Detail", paginated)

        End Function

        ''' <summary>
        ''' First view of the filtered queue. It always loads page 1, and its pager links point at
        ''' ShowDetailPage.
        ''' </summary>
        Public Function ShowDetail(ByVal divisionID As Integer, ByVal controlNumberFrom As String, ByVal controlNumberTo As String, ByVal month As Nullable(Of Integer),
                                                               ByVal year As Nullable(Of Integer), ByVal dateSubmittedFrom As Nullable(Of DateTime), ByVal dateSubmittedTo As Nullable(Of DateTime),
                                                               ByVal programID As Nullable(Of Integer), ByVal programGroupID As Nullable(Of Integer), ByVal providerID_criteria As Nullable(Of Integer), ByVal methodOfPayment As Nullable(Of Byte), ByVal providerAPID As String,
                                                               ByVal providerTypeID As Nullable(Of Integer),
                                                               ByVal childID As Nullable(Of Integer), ByVal familyID As Nullable(Of Integer),
                                                               ByVal specialistID As Nullable(Of Integer), ByVal userID As Nullable(Of Integer),
                                                               ByVal payFamily As Nullable(Of Byte), ByVal onHold As Nullable(Of Byte), ByVal sortBy As Nullable(Of Integer),
                                                               ByVal voucherDate As Nullable(Of DateTime),
                                                               Optional fixedPayments As Nullable(Of Integer) = Nothing) As ActionResult
            'Old URL =ProviderPaymentQueue/ShowDetail?ID=1
            ' row indexes for screen fields (date and amounts)
            ViewData("Field1Title") = _PPRepository.ReturnColumnHeader(1)
            ViewData("Field2Title") = _PPRepository.ReturnColumnHeader(2)
            ViewData("Field3Title") = _PPRepository.ReturnColumnHeader(3)
            ViewData("Field4Title") = _PPRepository.ReturnColumnHeader(4)
            ViewData("Field5Title") = _PPRepository.ReturnColumnHeader(5)
            ViewData("Field6Title") = _PPRepository.ReturnColumnHeader(6)
            ViewData("Field7Title") = _PPRepository.ReturnColumnHeader(7)
            Dim vNumber As Nullable(Of Integer) = 0
            ' get first and last date of the selected month.

            Dim vStartMonth As Nullable(Of DateTime)
            Dim vStopMonth As Nullable(Of DateTime)
            Dim fixedPayOption As Nullable(Of Integer)

            ' Same rights gate as in ShowDetailPage: 0 without fixed-payment view rights,
            ' otherwise 2 when nothing was sent.
            If ViewData("ProviderPaymentQueue_FixedPaymentRights").CanView = False Then
                fixedPayOption = 0
            Else
                fixedPayOption = IIf(fixedPayments Is Nothing, 2, fixedPayments) ' if Nothing all voucher will be qet'd
            End If

            If (Not month.HasValue) Or (Not year.HasValue) Then
                vStartMonth = Nothing
                vStopMonth = Nothing
            Else
                vStartMonth = DateSerial(year.Value, month.Value, 1)
                vStopMonth = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, DateSerial(year.Value, month.Value, 1)))
            End If


            ' Fixed to page 1. Later pages come from ShowDetailPage through the route values built
            ' below.
            Dim vItems = (From t In _PPRepository.ReturnDetail(divisionID, ReplaceValue(controlNumberFrom, ""), ReplaceValue(controlNumberTo, ""), vStartMonth, vStopMonth,
                                                             dateSubmittedFrom, dateSubmittedTo,
                                                             ReplaceValue(programID, 0), ReplaceValue(programGroupID, 0), providerID_criteria, ReplaceValue(providerAPID, ""), providerTypeID, DefaultIfEmpty(methodOfPayment, 0),
                                                             childID, familyID,
                                                             ReplaceValue(specialistID, 0), ReplaceValue(userID, 0),
                                                             payFamily, fixedPayOption,
                                                                 ReplaceValue(onHold, 2), sortBy, voucherDate, 1, pageSize
                                                                 )
             ).ToList

            ' An empty result leaves vNumber at 0 and sets no Total, TotalOnHold or TotalBalance,
            ' so the view must cope with those ViewData entries being absent.
            Dim vProviderItems = (From a In vItems).FirstOrDefault
            If vProviderItems IsNot Nothing Then
                vNumber = vProviderItems.NumberOfRows
                ' v40.1 - get with grand total
                ViewData("Total") = vProviderItems.GrandTotal
                ViewData("TotalOnHold") = vProviderItems.TotalOnHold
                ViewData("TotalBalance") = vProviderItems.TotalBalance
            End If

            ' Unlike ShowDetailPage, this puts the resolved fixedPayOption into the pager links.
            ' Later pages therefore send 0 or 2, never Nothing.
            Dim paginated As PaginatedList(Of ProviderPaymentQueueSummaryItem) = New PaginatedList(Of ProviderPaymentQueueSummaryItem)(vItems.AsQueryable, "ProviderPaymentQueueSummary", 1, pageSize, 9, "ProviderPaymentQueue", "ShowDetailPage", New With {.Page = -1, .divisionid = divisionID, .controlNumberFrom = controlNumberFrom, .controlNumberTo = controlNumberTo, .month = month, .year = year, .dateSubmittedFrom = dateSubmittedFrom, .dateSubmittedTo = dateSubmittedTo, .programid = programID, .programGroupID = programGroupID, .providerID = providerID_criteria, .providerApID = providerAPID, .providertypeID = providerTypeID, .methodOfPayment = methodOfPayment, .childid = childID, .familyid = familyID, .specialistID = specialistID, .userid = userID, .payfamily = payFamily, .fixedPayments = fixedPayOption, .onhold = onHold, .sortby = sortBy, .voucherdate = voucherDate}, True, vNumber.Value)
            Return View("Detail", paginated)

        End Function

        ''' <summary>
        ''' Puts a single row, chosen by provider, child, program, date range and user, on hold.
        ''' Both dates pass through FixDataType, as in DeleteDetail.
        ''' </summary>
        <HttpPost> _
        Function Hold(providerID As Integer, childID As Integer, programID As Integer, startDate As Date, stopDate As Date, userID As Integer) As JsonResult
            Try
                ' The repository's return value is sent back as "result", with -1 and a message if
                ' anything throws.
                Return Json(New With {.result = _PPRepository.Hold(providerID, childID, programID, Utilities.FixDataType(startDate, DataType.Date), Utilities.FixDataType(stopDate, DataType.Date), userID)})
            Catch ex As CAREData.ModelValidation.ModelValidationException
                Return Json(New With {.result = -1, .message = ex.Message})
            Catch ex As Exception
                Return Json(New With {.result = -1, .message = ex.Message})
            End Try

        End Function
        ''' <summary>
        ''' Sets or clears the hold flag on several rows. SelectedItems is passed to the repository
        ''' as one string.
        ''' </summary>
        <HttpPost> _
        Function HoldSelected(SelectedItems As String, hold As Boolean) As JsonResult
            Try
                ' The hold argument chooses between setting and clearing the hold, so one endpoint
                ' serves both buttons.
                Return Json(New With {.result = _PPRepository.HoldSelected(SelectedItems, hold)})
            Catch ex As CAREData.ModelValidation.ModelValidationException
                Return Json(New With {.result = -1, .message = ex.Message})
            Catch ex As Exception
                Return Json(New With {.result = -1, .message = ex.Message})
            End Try
        End Function
        ''' <summary>
        ''' Applies or removes a hold on every row matching the criteria, not only the rows on the
        ''' current page.
        ''' </summary>
        <HttpPost> _
        Function HoldAll(ByVal divisionID As Integer, ByVal controlNumberFrom As String, ByVal controlNumberTo As String, ByVal month As Nullable(Of Integer),
                         ByVal year As Nullable(Of Integer), ByVal dateSubmittedFrom As Nullable(Of DateTime), ByVal dateSubmittedTo As Nullable(Of DateTime),
                         ByVal programID As Nullable(Of Integer), ByVal programGroupID As Nullable(Of Integer), ByVal providerID_criteria As Nullable(Of Integer), ByVal providerAPID As String,
                          ByVal providerTypeID As Nullable(Of Integer), ByVal methodOfPayment As Nullable(Of Byte),
                         ByVal childID As Nullable(Of Integer), ByVal familyID As Nullable(Of Integer),
                         ByVal specialistID As Nullable(Of Integer), ByVal userID As Nullable(Of Integer),
                         ByVal payFamily As Nullable(Of Byte), ByVal onHold As Nullable(Of Byte), ByVal sortBy As Nullable(Of Integer), ByVal voucherDate As Nullable(Of DateTime), ByVal hold As Boolean,
                         Optional fixedPayments As Nullable(Of Integer) = 0) As JsonResult
            Try
                ' get first and last date of the selected month.
                Dim vStartMonth As Nullable(Of DateTime)
                Dim vStopMonth As Nullable(Of DateTime)

                ' The month range is built inside the Try block, so an invalid month or year
                ' produces the JSON error shape rather than an unhandled exception.
                If IsNothing(month) Or IsNothing(year) Then
                    vStartMonth = Nothing
                    vStopMonth = Nothing
                Else
                    vStartMonth = DateSerial(year, month, 1)
                    vStopMonth = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, DateSerial(year, month, 1)))
                End If


                ' Optional IDs, including provider, child and family, are wrapped in ReplaceValue
                ' with 0 here. onHold uses 2 in every action, and the result goes back under
                ' "success".
                Return Json(New With {.success = _PPRepository.HoldAll(divisionID, ReplaceValue(controlNumberFrom, ""), ReplaceValue(controlNumberTo, ""), vStartMonth, vStopMonth,
                                                                              dateSubmittedFrom, dateSubmittedTo,
                                                                              ReplaceValue(programID, 0), ReplaceValue(programGroupID, 0), ReplaceValue(providerID_criteria, 0), ReplaceValue(providerAPID, ""), providerTypeID, ReplaceValue(methodOfPayment, 0),
                                                                              ReplaceValue(childID, 0), ReplaceValue(familyID, 0), ReplaceValue(specialistID, 0), ReplaceValue(userID, 0),
                                                                              payFamily, ReplaceValue(onHold, 2), sortBy, voucherDate, hold, fixedPayments
                                                                              )
                                                        }
                        )

            Catch ex As CAREData.ModelValidation.ModelValidationException
                ' Errors return success -1, so the client checks the same key for both the count
                ' and the failure.
                Return Json(New With {.success = -1, .message = ex.Message})
            Catch ex As Exception
                Return Json(New With {.success = -1, .message = ex.Message})
            End Try
        End Function

        ''' <summary>
        ''' Posts the queue entries matching the criteria, using the same criteria handling as
        ''' HoldAll but without the hold flag.
        ''' </summary>
        <HttpPost> _
        Function Post(ByVal divisionID As Integer, ByVal controlNumberFrom As String, ByVal controlNumberTo As String, ByVal month As Nullable(Of Integer),
                         ByVal year As Nullable(Of Integer), ByVal dateSubmittedFrom As Nullable(Of DateTime), ByVal dateSubmittedTo As Nullable(Of DateTime),
                         ByVal programID As Nullable(Of Integer), ByVal programGroupID As Nullable(Of Integer), ByVal providerID_criteria As Nullable(Of Integer), ByVal providerAPID As String,
                         ByVal providerTypeID As Nullable(Of Integer), ByVal methodOfPayment As Nullable(Of Byte), ByVal childID As Nullable(Of Integer), ByVal familyID As Nullable(Of Integer),
                         ByVal specialistID As Nullable(Of Integer), ByVal userID As Nullable(Of Integer),
                         ByVal payFamily As Nullable(Of Byte), ByVal onHold As Nullable(Of Byte), ByVal sortBy As Nullable(Of Integer), ByVal voucherDate As Nullable(Of DateTime),
                         Optional fixedPayments As Nullable(Of Integer) = 0) As JsonResult

            Try
                ' get first and last date of the selected month.
                Dim vStartMonth As Nullable(Of DateTime)
                Dim vStopMonth As Nullable(Of DateTime)

                If IsNothing(month) Or IsNothing(year) Then
                    vStartMonth = Nothing
                    vStopMonth = Nothing
                Else
                    vStartMonth = DateSerial(year, month, 1)
                    vStopMonth = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, DateSerial(year, month, 1)))
                End If

                ' The criteria are passed just as HoldAll passes them. The repository's result
                ' comes back under "success", and any exception becomes -1 with a message.
                Return Json(New With {.success = _PPRepository.Post(divisionID, ReplaceValue(controlNumberFrom, ""), ReplaceValue(controlNumberTo, ""), vStartMonth, vStopMonth,
                                                                           dateSubmittedFrom, dateSubmittedTo,
                                                                           ReplaceValue(programID, 0), ReplaceValue(programGroupID, 0), ReplaceValue(providerID_criteria, 0), ReplaceValue(providerAPID, ""), providerTypeID, ReplaceValue(methodOfPayment, 0),
                                                                           ReplaceValue(childID, 0), ReplaceValue(familyID, 0), ReplaceValue(specialistID, 0), ReplaceValue(userID, 0),
                                                                           payFamily, ReplaceValue(onHold, 2), sortBy, voucherDate, fixedPayments
                                                                           )
                                                        }
                        )
            Catch ex As CAREData.ModelValidation.ModelValidationException
                Return Json(New With {.success = -1, .message = ex.Message})
            Catch ex As Exception
                Return Json(New With {.success = -1, .message = ex.Message})
            End Try
        End Function

        ''' <summary>
        ''' Tells the client which print path to follow for the current criteria; it does not build
        ''' a report itself.
        ''' </summary>
        <HttpPost> _
        Function PrintAction(ByVal divisionID As Integer, ByVal controlNumberFrom As String, ByVal controlNumberTo As String, ByVal month As Nullable(Of Integer),
                         ByVal year As Nullable(Of Integer), ByVal dateSubmittedFrom As Nullable(Of DateTime), ByVal dateSubmittedTo As Nullable(Of DateTime),
                         ByVal programID As Nullable(Of Integer), ByVal programGroupID As Nullable(Of Integer), ByVal providerID_criteria As Nullable(Of Integer), ByVal methodOfPayment As Nullable(Of Byte), ByVal providerAPID As String,
                         ByVal providerTypeID As Nullable(Of Integer),
                         ByVal childID As Nullable(Of Integer), ByVal familyID As Nullable(Of Integer),
                         ByVal specialistID As Nullable(Of Integer), ByVal userID As Nullable(Of Integer),
                         ByVal payFamily As Nullable(Of Byte), ByVal onHold As Nullable(Of Byte), ByVal sortBy As Nullable(Of Integer), ByVal voucherDate As Nullable(Of DateTime),
                           Optional fixedPayments As Nullable(Of Integer) = 0) As JsonResult
            ' get first and last date of the selected month.
            Dim vStartMonth As Nullable(Of DateTime)
            Dim vStopMonth As Nullable(Of DateTime)

            ' Here the month bounds are set only when both parts are present; otherwise they keep
            ' their default of Nothing.
            If Not (IsNothing(month) Or IsNothing(year)) Then
                vStartMonth = DateSerial(year, month, 1)
                vStopMonth = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, DateSerial(year, month, 1)))
            End If

            Dim vAction As String
            ' check which report format is being used and notify client.
            Dim util As DatabaseUtilities = New DatabaseUtilities(CAREDataRepository.Entities.Connection)
            ' Only the NorreZa format makes the client print directly. Any other stored value
            ' sends it to the criteria form.
            If util.GetSystemOption("PreVoucherReportFormat") = Enumerations.PreVoucherReportFormat.NorreZa Then
                vAction = "Print"
            Else
                vAction = "Form"
            End If

            ' Only the action string goes back. The client then either prints or opens
            ' ShowCriteriaForm.
            Return Json(New With {.action = vAction}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Shows the print criteria view, given the stored report format option and the signed-in
        ''' user's name.
        ''' </summary>
        <HttpGet> _
        Function ShowCriteriaForm() As ActionResult
            ' Reads the same system option that PrintAction compares, so the form and the routing
            ' decision see the same stored value.
            ViewData("ReportFormatOption") = New DatabaseUtilities(CAREDataRepository.Entities.Connection).GetSystemOption("PreVoucherReportFormat")
            ViewData("UserName") = User.Identity.Name
            Return View("Print")
        End Function
        ''' <summary>
        ''' Sends the browser back to Index, which rebuilds the default criteria.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Get)> _
        Function Clear() As ActionResult
            Return Redirect("Index")
        End Function
        ''' <summary>
        ''' Returns specialists for a drop-down as id and "Last,First" pairs, sorted by that
        ''' combined text.
        ''' </summary>
        Function Specailist(IncludeInactive As Boolean) As JsonResult
            Dim vActive As IEnumerable(Of Object) = New List(Of Object)
            If IncludeInactive Then
                ' Matches Active True or False, so inactive specialists are included. Both
                ' branches skip any specialist missing a first or last name.
                vActive = CAREDataRepository.Entities.Specialists.Where(Function(e) (e.Active = True Or e.Active = False) And (e.FirstName IsNot Nothing And e.LastName IsNot Nothing)).Select(Function(e) New With {.id = e.ID, .name = e.LastName & "," & e.FirstName}).OrderBy(Function(e) e.name).ToList()
            Else
                ' Active specialists only, with the same name rule and the same ordering as the
                ' inclusive branch.
                vActive = CAREDataRepository.Entities.Specialists.Where(Function(e) e.Active = True And (e.FirstName IsNot Nothing And e.LastName IsNot Nothing)).Select(Function(e) New With {.id = e.ID, .name = e.LastName & "," & e.FirstName}).OrderBy(Function(e) e.name).ToList()
            End If

            Return Json(New With {.specialist = vActive}, JsonRequestBehavior.AllowGet)

        End Function

        ''' <summary>
        ''' Reports as a Boolean whether the queue filter option is switched on in the system
        ''' options, for client-side use.
        ''' </summary>
        Function ApplyFilterOption() As JsonResult
            Dim util As DatabaseUtilities = New DatabaseUtilities(CAREDataRepository.Entities.Connection)
            ' The stored option value is converted to Boolean on assignment, so it must hold
            ' something Boolean-convertible or the call throws.
            Dim boolOption As Boolean = util.GetSystemOption("ApplyProviderPaymentQueueFilter")

            Return Json(New With {.ApplyOption = boolOption}, JsonRequestBehavior.AllowGet)
        End Function

    End Class
End Namespace

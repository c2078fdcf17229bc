Imports CAREData
Imports System.Linq.Dynamic
Imports Newtonsoft.Json
Imports System.Data.Entity
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports log4net
Imports System.IO
Imports System.Data.Objects.SqlClient
Imports System.Data.SqlClient
Imports System.Web.Mvc

Namespace CAREWeb.Areas.FamilyFee.Controllers
    Public Class CashReceiptEntryController
        Inherits SecureController

        Private _CAREDataRepository As CAREDataRepository
        Private _CashReceiptEntryRepository As CashReceiptEntryRepository
        Private _FamilyFeeHistoryRepository As FamilyFeeHistoryRepository

        Private ProviderRepository As ProviderRepository

        ''' <summary>
        ''' This is setup similarly to what you may see in other controllers, but
        '''   this one contains validations for the data passed from the page.
        ''' </summary>
        ''' <remarks></remarks>
        Public Class CriteriaValidator
            Inherits ValidatorBase
            Implements ICustomEntityValidator(Of Object)

            Public FormData As Object

            Public Sub New()
                Validations = New List(Of ValidationBase)
            End Sub

            Public Overloads Function Validate(ByRef FormData As Object) As Boolean Implements ICustomEntityValidator(Of Object).Validate
                Me.FormData = FormData

                For Each v As ValidationBase In Validations
                    If Not v.Validate(Me.FormData) Then IsValid = False
                Next

                Return IsValid
            End Function
        End Class

        Public Validator As New CriteriaValidator
        Public Invoice_Validator As New CriteriaValidator  '2417 Change validate

        Private sr As Dictionary(Of String, SecurityRight)

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            '* Setup an instance of the repository on which to call reference data.

            _CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)

            _CashReceiptEntryRepository = _CAREDataRepository.CashReceiptEntryRepository()
            SetPrimaryRepository(_CashReceiptEntryRepository)

            Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
            Validator.Validations.Add(New ValidateDate("TransactionDate_Criteria", "A valid date is required for the transaction date."))
            Validator.Validations.Add(New ValidateNotEmpty("TransactionDate_Criteria", "You must enter a transaction date."))
            Validator.Validations.Add(New ValidateNotEmpty("TransactionTypeID", "You must enter a transaction type."))
            Validator.Validations.Add(New ValidateNotEmpty("PaymentMethodID", "You must enter a payment method."))
            Validator.Validations.Add(New ValidateNotEmpty("TransactionAmount", "You must enter a transaction amount."))
            Validator.Validations.Add(New ValidateCurrency("TransactionAmount", "A valid transaction amount is required."))

            '2417
            Invoice_Validator.Validations.Add(New ValidateNotEmptyListItem("ProgramID", "You must select a program."))
            Invoice_Validator.Validations.Add(New ValidateNotEmpty("AmountApplied", "A valid amount to apply is required."))
            Invoice_Validator.Validations.Add(New ValidateCurrency("AmountApplied", "A valid amount must be numeric."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
            ViewData("ClientSideValidations_Invoice") = Invoice_Validator.ClientSideValidations()

            '#387 - need to send the browser type on the request from the client 
            '*         side browser detection is unreliale
            ViewData("UserAgent") = Request.Headers("User-Agent")

            Dim ObjectNames As New List(Of String)
            ObjectNames.Add("CashReceiptEntryForm")

            sr = _CAREDataRepository.SecurityRepository.FindAllObjectRights(ObjectNames)
            ViewData("SecurityRights") = sr

            Dim FamilyID As Integer = filterContext.RouteData.Values("familyid")
            If FamilyID = 0 Then
                FamilyID = filterContext.HttpContext.Request.QueryString("familyid")
            End If
            Dim SecurityRights As SecurityRight = _CashReceiptEntryRepository.ReturnSecurityRights(FamilyID)

            ViewData("HasDeleteRights") = IIf(Me.PrimaryRepository.SecurityValidations.HasDeleteRights(PrimaryRepository.CannotDeleteMessage, False), 1, 0) And If(SecurityRights IsNot Nothing, SecurityRights.CanDelete, 1)  '2417 set rights by family
            ViewData("ErrorMessage_Delete") = "There was a problem with your security rights for this form.:" & PrimaryRepository.CannotDeleteMessage
        End Sub

        Public Function DeleteReferenceNumber(familyID As Integer, referenceNumber As String) As ActionResult
            Try
                _CashReceiptEntryRepository.DeleteByReferenceNumber(familyID, referenceNumber)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)

                DisplayNotice(ex.Message)
                Me.PrimaryRepository.SecurityValidations.CancelValidation = True
            End Try

            Return RedirectToAction("Index")
        End Function

        Function Index() As ActionResult
            Dim DefaultUserID As ObjectControlProperty = _CAREDataRepository.CustomPropsObjectProp("frmCashReceiptEntry", "AllUsers", "DefaultValue")
            Dim DefaultPaymentMethodID As ObjectControlProperty = _CAREDataRepository.CustomPropsObjectProp("frmCashReceiptEntry", "PaymentMethod", "DefaultValue")
            Dim PaymentMethodVal As Object = If(DefaultPaymentMethodID Is Nothing, 2, DefaultPaymentMethodID.Value)

            '* Setup view data for transaction types.
            If Not DefaultUserID Is Nothing Then
                ViewData("DefaultUserIDCustomProp") = DefaultUserID.Value
            End If
            ViewData("TransactionTypes") = _CAREDataRepository.TransactionTypes.Where(Function(t) t.ShowInCashReceiptEntry = True And t.Code <> "01").ToList
            ViewData("PaymentMethods") = _CAREDataRepository.PaymentMethods
            ViewData("PaymentMethodDefaultVal") = PaymentMethodVal
            ViewData("ReferenceNumbers") = New List(Of String)
            ViewData("TransactionDate") = DateTime.Today
            ViewData("LastTransactionDateOption") = _CashReceiptEntryRepository.LastTransactionDateOption()  '2417
            ViewData("AccountClosingDate") = _CashReceiptEntryRepository.AccountingClosingDateOption().ToString("d")

            '2365 - validate closing date for new transactions

            ViewData("UserID") = _CashReceiptEntryRepository.UserID

            Return View()
        End Function

        <HttpGet()> _
        Function PopulateFamilyName(familyID As Integer?) As ContentResult
            Return Content(_CashReceiptEntryRepository.FamilyName(familyID))
        End Function

        <HttpPost()> _
        Function PopulateChildName(childID As Integer?) As JsonResult
            Dim strChildName As String = ""
            Dim FamilyID As String = ""

            If childID > 0 Then
                Dim c As Child = _CAREDataRepository.ChildRepository(0).Find(childID)
                strChildName = c.ChildName
                FamilyID = c.FamilyID
            End If

            Return Json(New With {.ChildName = strChildName, .familyID = FamilyID})
        End Function

        <HttpGet()> _
        Function GetTransactionTypeCode(transtypeID As Integer?) As ContentResult
            Return Content(_CashReceiptEntryRepository.TransactionTypeCode(transtypeID))
        End Function

        ''' <summary>
        ''' This method will automatically perform the apply function.
        ''' Triggered from the press of the Tab key within the Amount Paid field.
        ''' </summary>
        ''' <param name="familyID">The FamilyID provided by the user on the form as a query string variable.</param>
        ''' <param name="transactionDate">The TransactionDate provided by the user on the form.</param>
        ''' <param name="transactionTypeID">The ID of the transaction type provided by the user.</param>
        ''' <param name="paymentMethodID">The ID of the payment method provided by the user.</param>
        ''' <param name="referenceNumber">The reference number provided by the user on the form.</param>
        ''' <param name="transactionAmount">The transaction amount provided by the user on the form.</param>
        ''' <returns>This method will return a Json result with the following properties:
        ''' -amountRemaining - the result of the apply or remove operation.
        ''' -familyBalance -  will hold the family balance
        ''' -user - the list of users posting cash receipts
        ''' </returns>
        ''' <remarks></remarks>
        <HttpPost()> _
        Function AutoApply(familyID As Integer, transactionDate As Date, transactionTypeID As Integer,
                           paymentMethodID As Integer?, referenceNumber As String, transactionAmount As Decimal?,
                           applyAmount As Boolean, invoiceID As Integer?,
                           programID As Integer?, providerID As Integer?, amountApplied As Decimal?) As JsonResult  '2417 add parameters

            Dim newRefList As Object
            If applyAmount Then
                newRefList = _CashReceiptEntryRepository.AutoApply(familyID, transactionDate, transactionTypeID,
                                   paymentMethodID, referenceNumber, transactionAmount.Value, _CashReceiptEntryRepository.UserID, invoiceID, programID, providerID, amountApplied) '2417
            Else
                newRefList = _CashReceiptEntryRepository.RemoveEntry(familyID, referenceNumber, transactionAmount.Value, invoiceID.Value, programID, providerID)
            End If


            Dim familyBalance As Decimal = _CashReceiptEntryRepository.RequeryTransaction(familyID, referenceNumber).FamilyBalance
            Dim Users As Object = _CAREDataRepository.Users_CashReceipt

            Return Json(New With {.amountRemaining = newRefList, .familyBalance = familyBalance, .user = Users})

        End Function

        <HttpPost()> _
        Function SaveInvoice(familyID As Integer, transactionDate As Date, transactionTypeID As Integer,
                           paymentMethodID As Integer?, referenceNumber As String, transactionAmount As Decimal?, invoiceID As Integer?,
                           description As String, amountApplied As Decimal?) As JsonResult

            _CashReceiptEntryRepository.RemoveEntry(familyID, referenceNumber, transactionAmount.Value, invoiceID.Value, Nothing, Nothing)

            Dim invoiceBalance As Decimal = _CashReceiptEntryRepository.AutoApply(familyID, transactionDate, transactionTypeID,
                               paymentMethodID, referenceNumber, transactionAmount.Value, _CashReceiptEntryRepository.UserID,
                               invoiceID, Nothing, Nothing, amountApplied)

            Return Json(New With {.amountRemaining = invoiceBalance})
        End Function

        <HttpPost()> _
        Function SaveDetail(familyID As Integer, transactionDate As Date, transactionTypeID As Integer,
                          paymentMethodID As Integer?, referenceNumber As String, transactionAmount As Decimal?, invoiceID As Integer?,
                          programID As Integer?, providerID As Integer?, description As String, amountApplied As Decimal?) As JsonResult


            Dim invoiceBalance As Decimal = _CashReceiptEntryRepository.SaveDetail(familyID, transactionDate, transactionTypeID,
                               paymentMethodID, referenceNumber, transactionAmount.Value,
                               _CashReceiptEntryRepository.UserID, invoiceID, programID,
                               providerID, description, amountApplied)

            Return Json(New With {.amountRemaining = invoiceBalance})
        End Function

        Function Print(UserID As Integer) As ActionResult
            ViewData("UserName") = User.Identity.Name
            ViewData("IncomepleteTrans") = _CashReceiptEntryRepository.IncomepleteTransactions(UserID)
            ViewData("UserID") = UserID
            ViewData("Format") = _CashReceiptEntryRepository.FamilyFeeReceiptFormat
            Return View()
        End Function

        ''' <summary>
        ''' This method is used to obtain a new list of reference numbers for a familyID.
        ''' </summary>
        ''' <param name="familyID">The ID of the family.</param>
        ''' <returns>Returns a JSON result containing the new list of reference numbers.</returns>
        ''' <remarks></remarks>
        <HttpGet()> _
        Function RequeryReferenceNumber(familyID As Integer) As JsonResult
            Dim refnums As New Dictionary(Of String, String)
            Dim refs As List(Of String) = _CashReceiptEntryRepository.RequeryReferenceNumber(familyID)
            For Each refnum As String In refs
                refnums.Add(refnum, refnum)
            Next

            Return Json(New With {.referenceNumbers = refnums}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' This method is to obtain a cash receipt that might exist in the database based on
        '''   a familyID and a reference number.
        ''' </summary>
        ''' <param name="familyID">The ID of the family.</param>
        ''' <param name="referenceNumber">The customer provded reference number.</param>
        ''' <returns>This returns a JSON result with a few properties. These are:
        ''' -transactionDate - This will be the transation date found in the DB if one exisit.
        ''' --OR-- it should be the value that is currently on the client-side if no record can be
        '''        found. Examples would be: A new number is chosen by the user or a number that
        '''        previously existed but was cleared by the press of the clear button.
        ''' </returns>
        ''' <remarks></remarks>
        <HttpGet()> _
        Function RequeryTransaction(familyID As Integer, referenceNumber As String) As JsonResult

            '* First attempt to get a cash receipt DB record.
            Dim r As CashReceiptEntry = _CashReceiptEntryRepository.RequeryTransaction(familyID, referenceNumber)

            '* Get the default payment method custom prop.
            Dim defaultPaymentMethod As ObjectControlProperty = _
                _CAREDataRepository.CustomPropsObjectProp("frmCashReceiptEntry", "PaymentMethod", _
                    "DefaultValue")
            Dim defaultPaymentMethodID As Byte = If(Not defaultPaymentMethod Is Nothing, defaultPaymentMethod.Value, 0)

            '* Setup return values. These need to be defined here so 
            '*   when the defaultPaymentMethodID changes, the return values will
            '*   be the CashReceiptEntry values unless the latter does not have one,
            '*   then the return value will be the default payment method.
            Dim tTransactionDate As String
            Dim tTransactionTypeID As Byte?
            Dim tPaymentMethodID As Byte?
            Dim tPaymentAmount As Decimal?
            Dim tAmountRemaining As Decimal?
            Dim lastBillingChild As String
            Dim familyBalance As Decimal?

            '* This is a new record. Set some defaults.
            tTransactionDate = If(IsNothing(r.ID) = True Or r.ID = 0, Date.Today, _
                     r.TransactionDate.ToShortDateString)
            tTransactionTypeID = If(r.TransactionTypeID <> 0 Or r.TransactionTypeID <> 0, r.TransactionTypeID, 2)
            tPaymentMethodID = If(r.PaymentMethodID <> 0 Or r.PaymentMethodID IsNot Nothing, r.PaymentMethodID, defaultPaymentMethodID)
            tPaymentAmount = r.PaymentAmount
            tAmountRemaining = _CashReceiptEntryRepository.ReturnTransactionAmountRemaining(familyID, referenceNumber, tPaymentAmount)

            '*  Get the "Last billing child" list to show in the read only LastBillinChild.
            lastBillingChild = r.LastBillingChild
            familyBalance = r.FamilyBalance

            ViewData("SecurityRights") = Me._CashReceiptEntryRepository.ReturnSecurityRights(familyID)

            Return Json(New With {.lastBillingChild = lastBillingChild, .familyBalance = familyBalance, .transactionDate = tTransactionDate,
                                  .transactionTypeID = tTransactionTypeID, .paymentMethodID = tPaymentMethodID,
                                  .transactionAmount = tPaymentAmount, .transactionAmountRemaining = tAmountRemaining}, JsonRequestBehavior.AllowGet)
        End Function

        Function RequeryUsers() As JsonResult

            '* Get a list ofthe Users posting documents.

            Dim Users As List(Of User) = _CAREDataRepository.Users_CashReceipt

            Return Json(New With {.user = Users}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' This method is used to check for an existing reference number in the cash
        '''   receipt table for a specific family.
        ''' </summary>
        ''' <param name="familyID">This is the current ID of the family.</param>
        ''' <param name="referenceNumber">This is the current reference number to check.</param>
        ''' <returns>This returns a JSON result with the response of:
        ''' 1 = the reference number was found 
        ''' 0 = the reference number was not found</returns>
        ''' <remarks>This method will also be used to return true or false in the event that a 
        '''   transaction exists that has $0 which if so, none of the other data needs to be null out on the form
        ''' </remarks>
        <HttpGet()> _
        Function CheckReferenceNumber(familyID As Integer?, referenceNumber As String) As JsonResult
            Return Json(New With {.exists = _CashReceiptEntryRepository.CheckReferenceNumber(familyID, referenceNumber)}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' This method is used to obtain a transaction amount remaining.
        ''' </summary>
        ''' <param name="familyID">The ID of the family.</param>
        ''' <param name="referenceNumber">The reference number.</param>
        ''' <param name="transactionAmount">The current tranasction amount.</param>
        ''' <returns>Thsi method returns a Json result with the property amountRemaining
        '''   that will hold the result of the transaction amount remaining calculation.</returns>
        ''' <remarks></remarks>
        <HttpGet()> _
        Function TransactionAmountRemaining(familyID As Integer, referenceNumber As String, Optional transactionAmount As Decimal = 0) As JsonResult

            '* First attempt to get a cash receipt DB record.
            Dim r As CashReceiptEntry = _CashReceiptEntryRepository.RequeryTransaction(familyID, referenceNumber)

            '  2417
            Dim aFamilyBalance As Decimal? = r.FamilyBalance

            Return Json(New With {.familyBalance = aFamilyBalance,
                                  .amountRemaining = _CashReceiptEntryRepository.ReturnTransactionAmountRemaining(familyID, referenceNumber, transactionAmount)}, JsonRequestBehavior.AllowGet)

        End Function

        ''' <summary>
        ''' This method is used to remove all invoice entires of a reference number (new transaction)
        '''   or a reference number with a zero transaction amount (new transaction).
        '''   This is used to true up the post table with the Apply pickle system.
        ''' </summary>
        ''' <param name="familyID">This is the current ID of the family.</param>
        ''' <param name="referenceNumber">This is the current reference number to check.</param>
        ''' <returns>This returns a JSON result with the response of:
        ''' True = the delete was successful
        ''' False = something went wrong</returns>
        ''' <remarks>This methods should be called only on a new reference number or
        ''' A reference number with a zero transaction amount
        ''' </remarks>
        <HttpGet()> _
        Function ClearExistingTransaction(familyID As Integer,
                                          ReferenceNumber As String, transactionAmount As Decimal) As JsonResult

            Dim isRefNumberBeenCleared As Boolean =
                _CashReceiptEntryRepository.ClearExisitngTransaction(
                                familyID, ReferenceNumber, transactionAmount)

            Return Json(New With {.result = isRefNumberBeenCleared}, JsonRequestBehavior.AllowGet)

        End Function

        ''' <summary>
        ''' This method is used to check for posted cash receipts
        '''   for certain users based on the CurrentUser value.
        ''' </summary>
        ''' <param name="AllUsers">This value is non-null (0 or 1) if all or current
        '''   users will be searched on. Otherwise this value is Nothing if
        '''   all users will be searched.</param>
        ''' <returns>This returns a JSON result based on 2 possible conditions:
        ''' 1 = a record was found.
        ''' 0 = no records were found.
        ''' </returns>
        ''' <remarks></remarks>
        <HttpGet()> _
        Function IncompleteTransactions(AllUsers As Short?) As JsonResult

            '* If AllUsers is 1, the parameter passed to the repository method will be 0.
            '*   This means that all users will be used in the search. This can be refactored to
            '*   handle "current user's" records only or all users.

            Dim userID As Integer? = If(AllUsers = 1, 0, _CAREDataRepository.UserID)
            Dim response As Boolean = _CashReceiptEntryRepository.IncomepleteTransactions(userID)
            Return Json(New With {.IsIncomplete = response}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Individual cash receipt entries are not explicitly saved in the database.
        ''' </summary>
        ''' <param name="form"></param>
        ''' <returns></returns>
        Function Post(form As FormCollection) As JsonResult
            Try
                Dim DivisionID As Integer? = DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)
                Dim UserID As Integer = DefaultIfEmpty(FixDataType(form("UserID"), SqlDbType.Int), 0)

                Dim result As Object = _CashReceiptEntryRepository.Post(DivisionID, UserID)
                Return Json(New With {.success = result})
            Catch ex As ModelValidationException
                Return Json(New With {.success = -1, .message = ex.Message})
            Catch ex As Exception
                Return Json(New With {.success = -1, .message = ex.Message})
            End Try
        End Function

        <HttpGet()> _
        Public Function ShowDetail(familyID As Integer?, referenceNumber As String, zeroBalance As Boolean,
                                   transactionDate As Date, transactionTypeID As Integer, paymentMethodID As Integer?,
                                   transactionAmount As Decimal?) As ActionResult
            Dim totalDue As Decimal? = 0
            Dim totalApplied As Decimal? = 0


            Dim transactionType As String = _CAREDataRepository.TransactionTypes.AsQueryable.
                Where(Function(t) t.ID = transactionTypeID).First.Name
            Dim paymentType As String = ""
            If Not IsNothing(paymentMethodID) Then
                paymentType = _CAREDataRepository.PaymentMethods.AsQueryable.Where(Function(pm) pm.ID = paymentMethodID).First.Name
            End If
            Dim desc As String = transactionType
            If Not IsNothing(paymentMethodID) And transactionType <> "ADJUSTMENT" Then
                desc &= ": " & paymentType
            End If
            desc &= " " & referenceNumber


            ViewData("FamilyID") = familyID
            ViewData("TransactionDate") = transactionDate
            ViewData("TransactionTypeID") = transactionTypeID
            ViewData("PaymentMethodID") = paymentMethodID
            ViewData("ReferenceNumber") = referenceNumber
            ViewData("TransactionAmount") = transactionAmount
            ViewData("UserName") = _CashReceiptEntryRepository.Username
            ViewData("Description") = desc
            ViewData("SecurityRights") = Me._CashReceiptEntryRepository.ReturnSecurityRights(familyID)

            '2365 Bug - sort the list when transaction date has changed
            _CashReceiptEntryRepository.UpdateTransactionDate(familyID, referenceNumber, transactionDate)

            Dim invoiceList As List(Of CashReceiptEntry_InvoiceList) = _CashReceiptEntryRepository.InvoiceList(familyID, referenceNumber, zeroBalance)
            If invoiceList.Count > 0 Then
                totalDue = invoiceList.Sum(Function(e) e.BeginningBalance)
                totalApplied = invoiceList.Sum(Function(e) e.AppliedAmount)
            End If
            ViewData("AppliedDue") = String.Format("{0:C2}", totalDue)
            ViewData("AppliedAmount") = String.Format("{0:C2}", totalApplied)

            Return View("InvoiceList", invoiceList)
        End Function

        Function ShowInvoiceDetail(familyID As Integer?, invoiceID As Integer?) As ActionResult
            If _FamilyFeeHistoryRepository Is Nothing Then _FamilyFeeHistoryRepository = _CAREDataRepository.FamilyFeeHistoryRepository()
            Dim rows As List(Of FamilyFeeHistorySummaryItem) = _FamilyFeeHistoryRepository.ReturnSummary(0, familyID, invoiceID, Nothing, Nothing, 0, 0, Nothing, 0, 0, False, Nothing, Nothing, 0, Nothing, False, Nothing, 0, 0)
            ViewData("Count") = rows.Count
            Return View("Detail", rows)
        End Function

        ''' <summary>
        ''' This method will show a grid based of cash receipt entry invoice data.
        ''' </summary>
        ''' <param name="familyID">The ID of the family.</param>
        ''' <returns>A view.</returns>
        ''' <remarks></remarks>
        <HttpGet()> _
        Function List(familyID As Integer?, invoiceID As Integer?, transactionDate As Date, transactionTypeID As Integer,
                      paymentMethodID As Integer?, referenceNumber As String, transactionAmount As Decimal?) As ActionResult

            ViewData("FamilyID") = familyID
            ViewData("InvoiceID") = invoiceID
            ViewData("TransactionDate") = transactionDate
            ViewData("TransactionTypeID") = transactionTypeID
            ViewData("PaymentMethodID") = paymentMethodID
            ViewData("ReferenceNumber") = referenceNumber
            ViewData("TransactionAmount") = transactionAmount

            Return View()
        End Function

        '''<summary>
        ''' This method will load a passed in list of cash receipt entry invoice records.
        ''' </summary>
        ''' <param name="familyID"></param>
        ''' <param name="referenceNumber"></param>
        ''' <returns>Return partial view sorted list</returns>
        ''' <remarks>Partial view is different from view its shares the same window as calling view.
        ''' In ListContent partial view, sort function, select, remove, it will call ajax process itself to fresh this page.
        ''' It also shows in the partial view without calling a full view page, no Loaded Firing (Document Never Loaded on page created.)
        ''' </remarks>
        <HttpGet()> _
        Function ListContent(familyID As Integer?, invoiceID As Integer?, transactionDate As Date, transactionTypeID As Integer,
                      paymentMethodID As Integer?, referenceNumber As String, transactionAmount As Decimal?) As ActionResult

            ViewData("FamilyID") = familyID
            ViewData("TransactionDate") = transactionDate
            ViewData("TransactionTypeID") = transactionTypeID
            ViewData("PaymentMethodID") = paymentMethodID
            ViewData("ReferenceNumber") = referenceNumber
            ViewData("TransactionAmount") = transactionAmount

            Dim itemRecords As List(Of CashReceiptEntry_InvoiceDetail) = _CashReceiptEntryRepository.List(invoiceID, referenceNumber)

            Return View(itemRecords)
        End Function

        ''' <summary>
        ''' This method wil be used to generate a blank cash receipt object and return
        ''' the data with a view to relaod the form with a blank detail dialog.
        ''' </summary>
        ''' <param name="familyID">FamilyID</param>
        ''' <param name="invoiceID">InvoiceID</param>
        ''' <param name="transactionDate">TransactionDate from form for original parent (Invoice List)</param>
        ''' <param name="transactionTypeID">TransactionTypeID for original parent (Invoice List)</param>
        ''' <param name="paymentMethodID">PaymentMethodID for original parent (Invoice List)</param>
        ''' <param name="referenceNumber">ReferenceNumber for original parent (Invoice List)</param>
        ''' <param name="transactionAmount">TransactionAmount for original parent (Invoice List)</param>
        ''' <returns>View</returns>
        ''' <remarks>financials pg308 New - called from CashReceiptEntryListForm</remarks>
        <HttpGet()> _
        Function Add(familyID As Integer, invoiceID As Integer, transactionDate As Date, transactionTypeID As Integer, paymentMethodID As Integer?,
                     referenceNumber As String, transactionAmount As Decimal?) As ActionResult

            Dim transactionType As String = _CAREDataRepository.TransactionTypes.AsQueryable.
                Where(Function(t) t.ID = transactionTypeID).First.Name
            Dim paymentType As String = ""
            If Not IsNothing(paymentMethodID) Then
                paymentType = _CAREDataRepository.PaymentMethods.AsQueryable.Where(Function(pm) pm.ID = paymentMethodID).First.Name
            End If
            Dim desc As String = transactionType
            If Not IsNothing(paymentMethodID) Then
                desc &= ": " & paymentType
            End If
            desc &= " " & referenceNumber

            Dim newItem As CashReceiptEntry = _CashReceiptEntryRepository.[New](familyID, invoiceID)
            newItem.Description = desc
            ViewData("InvoiceBalance") = 0

            ViewData("FamilyID") = familyID
            ViewData("InvoiceID") = invoiceID
            ViewData("TransactionDate") = transactionDate
            ViewData("TransactionTypeID") = transactionTypeID
            ViewData("PaymentMethodID") = paymentMethodID
            ViewData("ReferenceNumber") = referenceNumber
            ViewData("TransactionAmount") = transactionAmount
            ViewData("UserName") = User.Identity.Name
            Return View(newItem)
        End Function

        <HttpGet()> _
        Function AddInvoice(familyID As Integer, referenceNumber As String, transactionDate As Date, transactionTypeID As Integer,
                     paymentMethodID As Integer?, transactionAmount As Decimal?) As ActionResult

            Dim transactionType As String = _CAREDataRepository.TransactionTypes. _
                AsQueryable.Where(Function(t) t.ID = transactionTypeID).First.Name
            Dim paymentType As String = ""
            If Not IsNothing(paymentMethodID) Then
                paymentType = _CAREDataRepository.PaymentMethods.AsQueryable.Where(Function(pm) pm.ID = paymentMethodID).First.Name
            End If
            Dim desc As String = transactionType
            If Not IsNothing(paymentMethodID) Then
                desc &= ": " & paymentType
            End If
            desc &= " " & referenceNumber

            ViewData("FamilyID") = familyID
            ViewData("InvoiceID") = _CashReceiptEntryRepository.GetNextInvoiceID(familyID)
            ViewData("TransactionDate") = transactionDate
            ViewData("TransactionTypeID") = transactionTypeID
            ViewData("TransactionType") = transactionType
            ViewData("PaymentMethodID") = paymentMethodID
            ViewData("PaymentMethod") = paymentType
            ViewData("ReferenceNumber") = referenceNumber
            ViewData("TransactionAmount") = transactionAmount
            ViewData("Description") = desc
            ViewData("UserName") = User.Identity.Name
            Return View()
        End Function

        ''' <summary>
        ''' This method will create a new cash receipt entry record.
        ''' </summary>
        ''' <param name="familyID">FamilyID value, maybe cast in the form or not</param>
        ''' <param name="invoiceID">InvoiceID value</param>
        ''' <param name="transactionDate">TransactionDate value</param>
        ''' <param name="transactionTypeID">TransactionTypeID value</param>
        ''' <param name="paymentMethodID">PaymentMethodID value</param>
        ''' <param name="referenceNumber">ReferenceNumber value</param>
        ''' <param name="transactionAmount">TransactionAmount value</param>
        ''' <param name="form">Collection of values here, it has original FamilyID, Invoice ID Added, TransactionDate, TransactionTypeID, PaymentMethodID
        ''' ReferenceNumber, but no AppliedAmount, Description, ProgramID or ProviderID</param>
        ''' <returns>It return current view with the posted object passed back to it.</returns>
        ''' <remarks>The model itself is not updated, it only updates the passed in object (item).</remarks>
        <HttpPost()> _
        Function Create(familyID As Integer, invoiceID As Integer?, transactionDate As Date, transactionTypeID As Integer,
                        paymentMethodID As Integer?, referenceNumber As String, transactionAmount As Decimal?, form As FormCollection) As ActionResult
            Dim item As CashReceiptEntry = _CashReceiptEntryRepository.[New](familyID, invoiceID, transactionDate, transactionTypeID, paymentMethodID, referenceNumber, transactionAmount)
            item.AppliedAmount = -DefaultIfEmpty(form("AmountApplied"), 0)  'Posting functionality requires inverted Apply Amounts
            Dim isUpdated As Boolean = TryUpdateModel(item, form)

            Dim ProgramID As Integer? = 0
            Dim ProviderID As Integer? = 0
            If isUpdated Then
                Try
                    item = _CashReceiptEntryRepository.Create(item)
                    ProgramID = item.ProgramID
                    ProviderID = item.ProviderID
                Catch ex As Exception
                    ModelState.AddModelError("message", ex.Message)
                End Try
            Else
                ModelState.AddModelError("message", "There was an error adding the cash receipt.  Please review the errors below.")
            End If

            '2417 save a blank transaction to use in the list
            ViewData("FamilyID") = familyID
            ViewData("InvoiceID") = invoiceID
            ViewData("TransactionDate") = transactionDate
            ViewData("TransactionTypeID") = transactionTypeID
            ViewData("PaymentMethodID") = paymentMethodID
            ViewData("ReferenceNumber") = referenceNumber
            ViewData("TransactionAmount") = transactionAmount
            ViewData("UserName") = User.Identity.Name
            Return View("Show", _CashReceiptEntryRepository.ShowDetail(invoiceID, referenceNumber, ProgramID, ProviderID))  'Pass the object back to the view to reload the form

        End Function

        ''' <summary>
        ''' Create a new blank record in the database to then enter detail records related to it.
        ''' </summary>
        ''' <param name="form"></param>
        ''' <returns></returns>
        ''' <remarks>financial manual 3.1.1.3 PG308</remarks>
        <HttpPost()> _
        Function CreateInvoice(form As FormCollection) As Boolean
            Dim item As CashReceiptEntry = _CashReceiptEntryRepository.[New]()  'New needss to set UserID
            item.AppliedAmount = -DefaultIfEmpty(form("AmountApplied"), 0)  'Enter Applied to Invoice own amount  '2417
            item.PaymentAmount = DefaultIfEmpty(form("TransactionAmount"), 0)  '2417
            If TryUpdateModel(item, form) Then
                Try
                    item = _CashReceiptEntryRepository.Create(item)
                Catch ex As Exception
                    Return False
                End Try
            Else
                ModelState.AddModelError("message", "There was an error adding the cash receipt.  Please review the errors below.")
            End If

            '2417 save a blank transaction to use in the InvoiceList
            ViewData("FamilyID") = item.FamilyID
            ViewData("InvoiceID") = item.InvoiceID
            ViewData("TransactionDate") = item.TransactionDate
            ViewData("TransactionTypeID") = item.TransactionTypeID
            ViewData("PaymentMethodID") = item.PaymentMethodID
            ViewData("ReferenceNumber") = item.ReferenceNumber
            ViewData("TransactionAmount") = item.PaymentAmount
            ViewData("UserName") = User.Identity.Name
            Return True

        End Function

        ''' <summary>
        ''' Delete the passed in record.
        ''' </summary>
        ''' <param name="cashReceiptEntryID"></param>
        ''' <returns></returns>
        ''' <remarks>financial manual 3.1.1.3 PG308</remarks>
        <HttpPost()> _
        Function Delete(cashReceiptEntryID As Integer) As ActionResult
            Dim item As CashReceiptEntry = _CashReceiptEntryRepository.Find(cashReceiptEntryID)
            _CashReceiptEntryRepository.Delete(item)
            Return Content("The cash receipt was successfully deleted.")
        End Function

        <HttpGet()> _
        Function Edit(cashReceiptEntryID As Integer) As ActionResult
            Dim item As CashReceiptEntry = _CashReceiptEntryRepository.Find(cashReceiptEntryID)

            ViewData("Programs") = _CAREDataRepository.Programs
            ViewData("CareTimes") = _CAREDataRepository.CareTimes
            ViewData("RateTypes") = _CAREDataRepository.RateTypes

            Return View(item)
        End Function

        <HttpPost()> _
        Function Update(cashReceiptEntryID As Integer, form As FormCollection) As ActionResult
            Dim item As CashReceiptEntry = _CashReceiptEntryRepository.Find(cashReceiptEntryID)

            If TryUpdateModel(item, form) Then
                Try
                    item = _CashReceiptEntryRepository.Update(item)
                Catch ex As Exception
                    ModelState.AddModelError("message", ex.Message)
                End Try
            Else
                ModelState.AddModelError("message", "There was an error updating the cash receipt.  Please review the errors below.")
            End If

            Return View("Show", item)
        End Function

        ''' <summary>
        ''' This method cannot use the generic ajax function for update because of the peculiar behavior when updating applied to nothing vs updating a row -- in this case a single amount.
        ''' </summary>
        ''' <param name="CashReceiptID"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Function UpdateInvoice(ByVal CashReceiptID As Integer, ByVal InvoiceID As Integer, ByVal InvoiceDate As Date,
                         ByVal FamilyID As Integer, ByVal TransactionTypeID As Integer, ByVal TransactionDate As Date,
                         ByVal PaymentMethodID As Integer?, ByVal ReferenceNo As String,
                         ByVal ProgramID As Integer, ByVal ProviderID As Integer?, ByVal Description As String,
                         ByVal PaymentAmount As Decimal, ByVal AppliedAmount As Decimal?) As JsonResult

            Dim item As CashReceiptEntry = _CashReceiptEntryRepository.Find(CashReceiptID)
            Dim NewCashReceiptID As Integer
            Dim WasInserted As Boolean = False
            Dim users As List(Of User)

            If item Is Nothing Then
                item = _CashReceiptEntryRepository.[New]()
                item.InvoiceID = InvoiceID
                item.TransactionDate = TransactionDate
                item.FamilyID = FamilyID
                item.TransactionTypeID = TransactionTypeID
                item.PaymentMethodID = PaymentMethodID
                item.ReferenceNumber = ReferenceNo
                item.ProgramID = ProgramID
                item.ProviderID = DefaultIfEmpty(ProviderID, Nothing)
                item.Description = Description
                item.PaymentAmount = PaymentAmount
                item.AppliedAmount = -1 * DefaultIfEmpty(AppliedAmount, 0)  'Posting Functionality requires even dollar amounts to be inverted %case  '2417 convert to double negative
                item.UserID = _CashReceiptEntryRepository.UserID

                Try
                    item = _CashReceiptEntryRepository.Create(item)
                    NewCashReceiptID = item.ID
                    WasInserted = True
                Catch ex As Exception
                    Throw
                End Try
            Else
                If AppliedAmount = 0 Then
                    Try
                        _CashReceiptEntryRepository.RemoveEntry(FamilyID, ReferenceNo, PaymentAmount, InvoiceID, ProgramID, ProviderID)
                        ' Need to delete the record
                    Catch ex As Exception
                        Throw
                    End Try

                Else
                    item.InvoiceID = InvoiceID
                    item.TransactionDate = TransactionDate
                    item.ProgramID = ProgramID
                    item.ProviderID = DefaultIfEmpty(ProviderID, Nothing)
                    item.Description = Description
                    item.AppliedAmount = -1 * DefaultIfEmpty(AppliedAmount, 0)   '2417 convert to double negative

                    Try
                        item = _CashReceiptEntryRepository.Update(item)
                        NewCashReceiptID = item.ID

                    Catch ex As Exception
                        Throw
                    End Try
                End If
            End If

            users = _CAREDataRepository.Users_CashReceipt

            Return Json(New With {.isNew = WasInserted, .newCashReceiptID = NewCashReceiptID, .user = users}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' This method is used to obtain a list of programs for a quick pick operation on the Program ID.
        ''' </summary>
        ''' <param name="FamilyID">The ID of the family.</param>
        ''' <param name="ProgramFilter">Text that is used to find a pick item.</param>
        ''' <param name="DisplayIDs">Text that is used to find a pick item.</param>
        ''' <returns>A view.</returns>
        ''' <remarks></remarks>
        Function QuickPickProgram(ByVal FamilyID As Integer, ByVal ProgramFilter As String, ByVal DisplayIDs As Byte) As ActionResult

            Dim result As List(Of CashReceiptProgramItem) = _CashReceiptEntryRepository.QuickPickProgram(FamilyID, ProgramFilter, DisplayIDs)

            ViewData("Count") = result.Count
            Return View(result)
        End Function

        ''' <summary>
        ''' This method is used to obtain a list of program providers
        '''   where the program provider is directly related to the family.
        ''' </summary>
        ''' <param name="FamilyID">The ID of the family.</param>
        ''' <returns>Returns a view.</returns>
        ''' <remarks></remarks>
        Function QuickPickProvider(ByVal FamilyID As Integer) As ActionResult
            Dim result As List(Of CashReceiptProviderItem) = _CashReceiptEntryRepository.QuickPickProvider(FamilyID, 0, 1) _
                .Where(Function(e) e.SortNumber = 1).ToList

            ViewData("Count") = result.Count
            ViewData("FamilyID") = FamilyID
            Return View(result)
        End Function

        ''' <summary>
        ''' This method is used to obtain a list of provider for the Provider ID column.
        ''' </summary>
        ''' <param name="FamilyID">The ID of the family.</param>
        ''' <param name="ProviderID">The ID of the provider.</param>
        ''' <param name="ProviderName">The name of the provider.</param>
        ''' <returns>The list of existing Provider based on the input parameters.</returns>
        ''' <remarks></remarks>
        Function QuickPickProviderListing(ByVal FamilyID As Integer, ByVal ProviderID As Integer?, ByVal ProviderName As String) As JsonResult

            Dim result As List(Of CashReceiptProviderItem) = _CashReceiptEntryRepository.QuickPickProvider(FamilyID, 0, 1)

            If ProviderID Then result = result.Where(Function(e) e.ProviderID = ProviderID).ToList
            If ProviderName <> "" Then result = result.Where(Function(e) e.ProviderName.ToLower.Contains(ProviderName.ToLower)).ToList

            ViewData("Count") = result.Count

            Return Json(New With {.count = result.Count, .providerListing = result}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' This method is used to validate the Division.
        ''' </summary>
        ''' <param name="FamilyID">The ID of the family.</param>
        ''' <returns>Returns true if the family Division has been validated. 
        '''   Otherwise, null or false indicating that the Division has not been validated.</returns>
        ''' <remarks></remarks>
        Function ValidateDivision(ByVal FamilyID As Integer) As JsonResult
            Dim isDivisionValidatedVal As Boolean = _CashReceiptEntryRepository.ValidateDivision(FamilyID)
            Return Json(New With {.isValid = isDivisionValidatedVal}, JsonRequestBehavior.AllowGet)

        End Function
    End Class
End Namespace

' Manages cash receipt entries for families, with every operation gated by the current user's
' rights through SecurityValidations: form-level rights, per-family data restrictions and, for
' some deletes and for posting, division rights. A failed check throws ModelValidationException
' carrying a message. Single-entry reads, adds and deletes go through the Entity Framework context
' Entities. Applying, saving, removing, posting, calculating and clearing amounts are handed to
' stored procedures run through DatabaseUtilities on the context's connection. AutoApply,
' SaveDetail and RemoveEntry each end by calling ReturnTransactionAmountRemaining, so the caller
' gets back the part of the receipt still unapplied after the change. The nested InvoiceValidator
' holds the field rules used as this repository's primary validator.
Imports System.Data.SqlClient
Imports CAREData.ModelValidation

''' <summary>
''' Repository for CashReceiptEntry. The permission checks in its members read SecurityValidations,
''' Rights and the Cannot*Message texts, all of which the constructor prepares.
''' </summary>
Public Class CashReceiptEntryRepository
    Inherits EntityRepository(Of CashReceiptEntry)

    'Primary Validations
    Public CashReceiptInvoiceValidator As InvoiceValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        ' Built from the same context and user name as this repository; the security and
        ' custom-property validators created below take it as an argument, so it must exist before
        ' them.
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ' ObjectName must be set before the rights lookup and the validators, because each of them
        ' is keyed on it.
        ObjectName = "CashReceiptEntryForm"
        CannotAddMessage = "You do not have permission to add a new cash receipt entry record."
        CannotDeleteMessage = "You do not have permission to delete cash receipt entry records."
        CannotEditMessage = "You do not have permission to edit cash receipt entry records."
        CannotViewMessage = "You do not have permission to view cash receipt entry records."
        ' Rights for this form are loaded once here and handed to the SecurityValidator built a
        ' few lines below.
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        CashReceiptInvoiceValidator = New InvoiceValidator(Me)
        ' The invoice field rules become the primary validator, while the security and
        ' custom-property validators are appended to the Validators collection.
        PrimaryValidator = CashReceiptInvoiceValidator
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
    End Sub

    ''' <summary>
    ''' Checks the family's data restriction for Add first, then the form-level add right; only
    ''' after both pass is the current user stamped on the entry, which is then inserted into the
    ''' CashReceiptEntries set and saved. The saved row is read back through Find, so the returned
    ''' entry carries its generated ID with Family and Program loaded.
    ''' </summary>
    Public Overrides Function Create(cashReceiptEntry As CashReceiptEntry) As CashReceiptEntry
        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", , cashReceiptEntry.FamilyID) Then
            If SecurityValidations.HasAddRights(CannotAddMessage) Then
                cashReceiptEntry.UserID = UserID
                Entities.AddObject("CashReceiptEntries", cashReceiptEntry)
                Entities.SaveChanges()
                Return (Find(cashReceiptEntry.ID))
            Else
                Throw New ModelValidationException(SecurityValidations.ErrorSummary)
            End If
        Else
            ' Reached when the data-restriction check for this family fails, before the add right
            ' is even tested.
            Throw New ModelValidationException("You do not have permission to create this family.")
        End If
    End Function

    ''' <summary>
    ''' Removes a family's receipt data for one reference number by passing the family, the
    ''' reference number and the current user to the removal procedure. The division check is
    ''' computed first but only acted on after the data-restriction and delete-right checks pass, so
    ''' those two failures take precedence in the message thrown.
    ''' </summary>
    Public Overloads Function DeleteByReferenceNumber(ByVal familyID As Integer, ByVal referenceNumber As String) As Boolean
        Dim delete As Boolean = True
        ' Loads the family's DivisionID into familyDivisionID and records familyID in
        ' UserFamilyID. If no family has that ID, both fields keep whatever values an earlier call
        ' left in them.
        SetFamilyDivisionID(familyID)
        If Not SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete") Then
            delete = False
        End If
        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", , familyID) Then
            If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
                If delete Then
                    ' When the lookup above found the family, UserFamilyID equals familyID, so
                    ' this repeats the restriction check on the same family.
                    If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", , UserFamilyID) Then
                        Dim databaseUtilities As New DatabaseUtilities(Entities.Connection)
                        ' VB array bounds are inclusive: params(2) holds three parameters, at
                        ' indexes 0 to 2.
                        Dim params(2) As SqlParameter
                        params(0) = New SqlParameter("@criFamilyID", familyID)
                        params(1) = New SqlParameter("@criReferenceNumber", referenceNumber)
                        params(2) = New SqlParameter("@criUserID", UserID)
                        databaseUtilities.ExecuteProcedure("sfrmCashReceiptEntry_RemoveEntry", params)
                        ' Returns True without reading the procedure's result.
                        Return True
                    Else
                        Throw New ModelValidationException("You do not have permission to delete data for this family.")
                    End If
                Else
                    Throw New ModelValidationException("You do not have permission to delete data for families outside of your division.")
                End If
            Else
                Throw New ModelValidationException(SecurityValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidationException("You do not have permission to delete this family.")
        End If
    End Function
    ''' <summary>
    ''' Checks in order: the family data restriction, the form delete right, then the division of
    ''' the stored entry. The entry is reloaded with Find rather than taken from the argument, so
    ''' the division is read from the database copy, whose Family is eager-loaded, and the tracked
    ''' instance is the one removed.
    ''' </summary>
    Public Overrides Function Delete(cashReceiptEntry As CashReceiptEntry) As Boolean
        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", , cashReceiptEntry.FamilyID) Then
            If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
                Dim EntityToDelete As CashReceiptEntry = Find(cashReceiptEntry.ID)
                If SecurityValidations.CheckDivisionRights(UserID, EntityToDelete.Family.DivisionID, "Delete") Then
                    Entities.DeleteObject(EntityToDelete)
                    ' ObjectContext.SaveChanges returns the count of affected objects; converted
                    ' to Boolean, any non-zero count is True.
                    Return Entities.SaveChanges()
                Else
                    Throw New ModelValidationException("You do not have permission to delete data for families outside of your division.")
                End If
            Else
                Throw New ModelValidationException(SecurityValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidationException("You do not have permission to delete data for this family.")
        End If
    End Function

    ''' <summary>
    ''' Returns every invoice-detail row for the invoice and reference number. It passes 0 for the
    ''' program and provider arguments, where ShowDetail passes the caller's values.
    ''' </summary>
    Public Function List(ByVal invoiceID As Integer?, ByVal referenceNumber As String) As List(Of CashReceiptEntry_InvoiceDetail)
        'You can now show the list copy to user if can view rights. No need to check division rights because the Select Family cash reciept entry views division rights on choose family. 
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return Entities.CashReceiptEntry_InvoiceDetail(invoiceID, referenceNumber, 0, 0).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Builds an unsaved entry stamped with the current user; nothing is added to the context until
    ''' the entry is passed to Create.
    ''' </summary>
    Public Overrides Function [New]() As CashReceiptEntry
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Return (New CashReceiptEntry() With {.UserID = UserID})
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Same as the parameterless overload, with the family prefilled.
    ''' </summary>
    Public Overloads Function [New](ByVal familyID As Integer) As CashReceiptEntry
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Return (New CashReceiptEntry() With {.FamilyID = familyID, .UserID = UserID})
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Same again, with both family and invoice prefilled.
    ''' </summary>
    Public Overloads Function [New](ByVal familyID As Integer, ByVal invoiceID As Integer) As CashReceiptEntry
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Return (New CashReceiptEntry() With {.FamilyID = familyID, .InvoiceID = invoiceID, .UserID = UserID})
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Fully prefilled entry; note that transactionAmount is stored in PaymentAmount, and
    ''' paymentMethodID and transactionAmount may be Nothing.
    ''' </summary>
    Public Overloads Function [New](ByVal familyID As Integer, ByVal invoiceID As Integer, ByVal transactionDate As Date, ByVal transactionTypeID As Integer, ByVal paymentMethodID As Integer?, ByVal referenceNumber As String, ByVal transactionAmount As Decimal?) As CashReceiptEntry
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Return (New CashReceiptEntry() With {.FamilyID = familyID, .InvoiceID = invoiceID, .TransactionDate = transactionDate, .TransactionTypeID = transactionTypeID,
                                                 .PaymentMethodID = paymentMethodID, .ReferenceNumber = referenceNumber, .PaymentAmount = transactionAmount, .UserID = UserID})
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Checks the family restriction for Edit, then the edit right, then saves whatever changes the
    ''' context is tracking. The argument is neither attached nor copied here, only returned, so its
    ''' edits are saved only if it is already tracked by this repository's context, for example when
    ''' it was loaded through Find.
    ''' </summary>
    Public Overrides Function Update(cashReceiptEntry As CashReceiptEntry) As CashReceiptEntry
        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", , cashReceiptEntry.FamilyID) Then
            If SecurityValidations.HasEditRights(CannotEditMessage) Then
                SaveChanges()
                Return (cashReceiptEntry)
            Else
                Throw New ModelValidationException(SecurityValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidationException("You do not have permission to edit data for this family.")
        End If
    End Function

    ''' <summary>
    ''' Requires the view right. An id of 0 returns a blank, untracked entry without querying. Any
    ''' other id eager-loads Family and Program, which Delete relies on to read DivisionID, and
    ''' yields Nothing when no row matches.
    ''' </summary>
    Public Overrides Function Find(ByVal id As Integer) As CashReceiptEntry
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            If id = 0 Then
                Return (New CashReceiptEntry)
            Else
                Return (Entities.CashReceiptEntries _
                    .Include("Family") _
                    .Include("Program") _
                    .FirstOrDefault(Function(s) s.ID = id))
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Takes only the first row the function import returns for these four arguments, or Nothing
    ''' when none match.
    ''' </summary>
    Public Function ShowDetail(ByVal invoiceID As Integer, ByVal referenceNumber As String, ByVal programID As Integer?, ByVal providerID As Integer?) As CashReceiptEntry_InvoiceDetail
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (Entities.CashReceiptEntry_InvoiceDetail(invoiceID, referenceNumber, programID, providerID).AsQueryable.FirstOrDefault)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Sends one receipt to the auto-apply procedure along with its optional invoice, program,
    ''' provider and amount limits. The result comes from the follow-up remaining-amount call, which
    ''' runs after the procedure so that it reflects what was just applied.
    ''' </summary>
    Public Function AutoApply(ByVal familyID As Integer, ByVal transactionDate As Date, ByVal transactionTypeID As Integer, ByVal paymentMethodID As Integer?, ByVal referenceNumber As String,
                              ByVal transactionAmount As Decimal, ByVal userID As Integer, ByVal invoiceID As Integer?, ByVal programID As Integer?, ByVal providerID As Integer?,
                              ByVal amountToApply As Decimal?) As Decimal
        ' Me.UserID is required here: the userID parameter shadows the repository's property, so
        ' the check uses the signed-in user while the procedure below receives the caller-supplied
        ' ID.
        If SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, "Edit", , familyID) Then
            If SecurityValidations.HasEditRights(CannotEditMessage) Then
                Dim params As New List(Of SqlParameter)
                params.Add(New SqlParameter("@criFamilyID", familyID))
                params.Add(New SqlParameter("@criTransactionDate", transactionDate))
                params.Add(New SqlParameter("@criTransactionTypeID", transactionTypeID))
                ' DBNull.Value is given as the fallback for this nullable ID, so an empty payment
                ' method reaches the procedure as SQL NULL.
                params.Add(New SqlParameter("@criPaymentMethodID", Utilities.DefaultIfEmpty(paymentMethodID, DBNull.Value)))
                params.Add(New SqlParameter("@criReferenceNo", referenceNumber))
                params.Add(New SqlParameter("@criTransactionAmount", transactionAmount))
                params.Add(New SqlParameter("@criUserID", userID))
                params.Add(New SqlParameter("@criInvoiceID", invoiceID))
                params.Add(New SqlParameter("@criProgramID", programID))
                params.Add(New SqlParameter("@criProviderID", providerID))
                params.Add(New SqlParameter("@criAmountToApply", amountToApply))
                Dim databaseUtilities As New DatabaseUtilities(Entities.Connection)
                ' The procedure's return value is ignored.
                databaseUtilities.ExecuteProcedure("sfrmCashReceiptEntry_AutoApply_NET", params.ToArray)
                Return ReturnTransactionAmountRemaining(familyID, referenceNumber, transactionAmount)
            Else
                Throw New ModelValidationException(SecurityValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidationException("You do not have permission to edit data for this family.")
        End If
    End Function
    ''' <summary>
    ''' Narrows the removal to one invoice, program and provider and runs the same procedure that
    ''' DeleteByReferenceNumber uses, checking only the form delete right first. It returns the
    ''' amount of the receipt still unapplied afterwards.
    ''' </summary>
    Public Function RemoveEntry(ByVal familyID As Integer, ByVal referenceNumber As String, ByVal transactionAmount As Decimal, ByVal invoiceID As Integer,
                                ByVal programID As Integer?, ByVal providerID As Integer?) As Decimal
        If SecurityValidations.HasDeleteRights(CannotEditMessage) Then
            Dim params As New List(Of SqlParameter)
            params.Add(New SqlParameter("@criFamilyID", familyID))
            params.Add(New SqlParameter("@criReferenceNumber", referenceNumber))
            params.Add(New SqlParameter("@criUserID", UserID))
            params.Add(New SqlParameter("@criInvoiceID", invoiceID))
            params.Add(New SqlParameter("@criProgramID", programID))
            params.Add(New SqlParameter("@criProviderID", providerID))
            Dim databaseUtilities As New DatabaseUtilities(Entities.Connection)
            databaseUtilities.ExecuteProcedure("sfrmCashReceiptEntry_RemoveEntry", params.ToArray)
            Return ReturnTransactionAmountRemaining(familyID, referenceNumber, transactionAmount)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Shared state for DeleteByReferenceNumber: it writes familyDivisionID and UserFamilyID only
    ''' when the family exists.
    ''' </summary>
    Private Sub SetFamilyDivisionID(ByVal familyID As Integer)
        Dim family As Family = (Entities.Families).FirstOrDefault(Function(f) f.ID = familyID)
        If family IsNot Nothing Then
            familyDivisionID = family.DivisionID
            UserFamilyID = familyID
        End If
    End Sub

    ''' <summary>
    ''' Saves the applied amount and description for one invoice line through the save-detail
    ''' procedure, then returns the receipt's remaining unapplied amount. As in AutoApply, Me.UserID
    ''' drives the restriction check, while the userID parameter is the value sent to the procedure.
    ''' </summary>
    Public Function SaveDetail(ByVal familyID As Integer, ByVal transactionDate As Date, ByVal transactionTypeID As Integer, ByVal paymentMethodID As Integer?, ByVal referenceNumber As String,
                              ByVal transactionAmount As Decimal, ByVal userID As Integer, ByVal invoiceID As Integer?, ByVal programID As Integer?, ByVal providerID As Integer?, ByVal description As String,
                              ByVal amountApplied As Decimal?) As Decimal
        ' A failed restriction throws immediately, before the edit right is tested.
        If Not SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, "Edit", , familyID) Then
            Throw New ModelValidationException("You do not have permission to edit data for this family.")
        End If
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
                Dim params As New List(Of SqlParameter)
                params.Add(New SqlParameter("@criFamilyID", familyID))
                params.Add(New SqlParameter("@criTransactionDate", transactionDate))
                params.Add(New SqlParameter("@criTransactionTypeID", transactionTypeID))
                params.Add(New SqlParameter("@criPaymentMethodID", paymentMethodID))
                params.Add(New SqlParameter("@criReferenceNo", referenceNumber))
                params.Add(New SqlParameter("@criTransactionAmount", transactionAmount))
                params.Add(New SqlParameter("@criUserID", userID))
                params.Add(New SqlParameter("@criInvoiceID", invoiceID))
                params.Add(New SqlParameter("@criProgramID", programID))
                params.Add(New SqlParameter("@criProviderID", providerID))
                params.Add(New SqlParameter("@criDescription", description))
                params.Add(New SqlParameter("@criAppliedAmount", amountApplied))
                Dim databaseUtilities As New DatabaseUtilities(Entities.Connection)
                databaseUtilities.ExecuteProcedure("sfrmCashReceiptEntry_SaveDetail", params.ToArray)
                Return ReturnTransactionAmountRemaining(familyID, referenceNumber, transactionAmount)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Returns whatever ExecuteProcedure yields for this family when called with its True flag.
    ''' </summary>
    Public Function GetNextInvoiceID(ByVal familyID As Integer) As Integer
        Dim params As New List(Of SqlParameter)
        params.Add(New SqlParameter("@criFamilyID", familyID))
        Dim databaseUtilities As New DatabaseUtilities(Entities.Connection)
        Return databaseUtilities.ExecuteProcedure("sfrmCashReceiptEntry_NextInvoiceID", True, params.ToArray)
    End Function

    ''' <summary>
    ''' Returns each distinct reference number used by the family, trimmed; because trimming happens
    ''' before Distinct, "R100 " and "R100" collapse into one entry.
    ''' </summary>
    Public Function RequeryReferenceNumber(ByVal familyID As Integer) As List(Of String)
        Return (Entities.CashReceiptEntries.Where(Function(f) f.FamilyID = familyID).Select(Function(f) Trim(f.ReferenceNumber)).Distinct.ToList)
    End Function

    ''' <summary>
    ''' Loads the family's entry for a reference number and attaches the footer values, the last
    ''' billing child and the family balance, from the footer-data procedure.
    ''' </summary>
    Public Function RequeryTransaction(ByVal familyID As Integer, ByVal referenceNumber As String) As CashReceiptEntry
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Dim lastChildBillingProgram As String = ""
            Dim familyBalance As Decimal = 0

            ' Picks the first entry of the family whose reference number matches exactly as given.
            Dim cashReceiptEntries As CashReceiptEntry = Entities.CashReceiptEntries.Where(Function(f) f.FamilyID = familyID).FirstOrDefault(Function(r) r.ReferenceNumber = referenceNumber)

            'This information is needed but we are unsure if it still works properly
            Dim databaseUtilities As New DatabaseUtilities(Entities.Connection)
            Dim params As New List(Of SqlParameter)
            lastChildBillingProgram = "" ' Default value is "" per product owner.
            familyBalance = 0 ' Default value is 0 per product owner.

            params.Add(New SqlParameter("@criFamilyID", familyID))

            Dim ds As DataSet = databaseUtilities.ExecuteProcedureReturnDataSet("sfrmCashReceiptEntry_FooterData", params.ToArray)
            ' Only the first row of the first result table is read; when that table has no rows,
            ' the empty-string and zero defaults set above stay.
            If ds.Tables(0).Rows.Count > 0 Then
                lastChildBillingProgram = Utilities.DefaultIfEmpty(ds.Tables(0).Rows(0).Item("ChildName"), 0)
                familyBalance = Utilities.DefaultIfEmpty(ds.Tables(0).Rows(0).Item("Balance"), 0)
            End If

            ' Both branches attach the footer values, so the caller always gets an entry back;
            ' when no entry matched, it is a new, untracked one that carries only the footer data.
            If cashReceiptEntries IsNot Nothing Then
                cashReceiptEntries.LastBillingChild = lastChildBillingProgram
                cashReceiptEntries.FamilyBalance = familyBalance
                Return cashReceiptEntries
            Else
                cashReceiptEntries = New CashReceiptEntry()
                cashReceiptEntries.LastBillingChild = lastChildBillingProgram
                cashReceiptEntries.FamilyBalance = familyBalance
                Return cashReceiptEntries
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Asks the remaining-amount procedure how much of the receipt is still unapplied for the
    ''' family and reference number, given the receipt's total amount.
    ''' </summary>
    Public Function ReturnTransactionAmountRemaining(ByVal familyID As Integer, ByVal referenceNumber As String, ByVal transactionAmount As Decimal) As Decimal
        Dim params As New List(Of SqlParameter)
        params.Add(New SqlParameter("@criFamilyID", familyID))
        params.Add(New SqlParameter("@criReferenceNumber", referenceNumber))
        params.Add(New SqlParameter("@criTransactionAmount", transactionAmount))
        Dim databaseUtilities As New DatabaseUtilities(Entities.Connection)
        ' The single field the procedure returns is converted to Decimal with CDec.
        Return CDec(databaseUtilities.ExecuteProcedureReturnField("sfrmCashReceiptEntry_TransactionAmountRemaining", params.ToArray))
    End Function

    ''' <summary>
    ''' Returns the form rights, narrowed by the family's data restrictions when a family is given.
    ''' </summary>
    Public Function ReturnSecurityRights(ByVal familyid As Integer?) As SecurityRight
        Dim SecurityRight As SecurityRight = SecurityRepository.FindObjectRights("CashReceiptEntryForm")
        ' Converting Integer? to Boolean? turns 0 into False and any other value into True, while
        ' Nothing stays Nothing, which If treats as False. So family 0 or no family returns the
        ' plain form rights, whereas family 12, for example, ANDs each right with the restriction
        ' check for that family.
        Dim UseDataRestrictions As Boolean? = familyid
        If UseDataRestrictions Then
            ' And, not AndAlso, means the restriction check runs even when the form right is
            ' already False.
            SecurityRight.CanView = SecurityRight.CanView And
            SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", , familyid)
            SecurityRight.CanAdd = SecurityRight.CanAdd And
            SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", , familyid)
            SecurityRight.CanEdit = SecurityRight.CanEdit And
            SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", , familyid)
            SecurityRight.CanDelete = SecurityRight.CanDelete And
            SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", , familyid)
        End If
        Return SecurityRight
    End Function

    ''' <summary>
    ''' Takes the first value the function import returns for this user; an empty result becomes
    ''' False.
    ''' </summary>
    Public Function IncomepleteTransactions(ByVal UserID As Integer) As Boolean
        Return Entities.CashReceiptEntry_IncompleteTransactions(UserID).FirstOrDefault
    End Function

    ''' <summary>
    ''' Returns 1 when the family already uses the reference number in either source, otherwise 0. A
    ''' reference present only in the fee history still returns 1.
    ''' </summary>
    Public Function CheckReferenceNumber(ByVal familyID As Integer?, ByVal referenceNumber As String) As Integer
        ' A reference of the receipts being entered, or of one already posted to the family's ledger.
        If (Entities.CashReceiptEntries.FirstOrDefault(Function(s) s.FamilyID = familyID And s.ReferenceNumber = referenceNumber)) IsNot Nothing OrElse
           Entities.FamilyFeeHistoryItems.Any(Function(l) l.FamilyID = familyID And l.ReferenceNumber = referenceNumber) Then
            Return 1
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Requires the add right plus rights in every division listed for this division and user, then
    ''' runs the posting procedure and returns its raw result through the untyped return.
    ''' </summary>
    Public Function Post(ByVal divisionID As Integer?, ByVal userID As Integer?)
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            ' The procedure-supplied division list decides which divisions must pass the Add
            ' check.
            Dim divisions As List(Of Integer) = GetDivision(divisionID, userID)
            ' An empty division list passes, because ValidateDivision starts at True.
            If ValidateDivision(divisions, "Add") Then
                Dim params As New List(Of SqlParameter)
                params.Add(New SqlParameter("@criDivisionID", divisionID))
                params.Add(New SqlParameter("@criUserID", userID))
                Dim databaseUtilities As New DatabaseUtilities(Entities.Connection)
                Return databaseUtilities.ExecuteProcedure("spAR_InsertReceipt", params.ToArray)
            Else
                Throw New ModelValidationException("You do not have permission to post payments for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Loads the family's invoices for the reference number, then fills ProgramName and
    ''' ProviderName on each by separate lookups.
    ''' </summary>
    Public Function InvoiceList(ByVal familyID As Integer?, ByVal referenceNumber As String, ByVal zeroBalance As Boolean) As List(Of CashReceiptEntry_InvoiceList)
        If SecurityValidations.HasViewRights(CannotEditMessage) Then
            Dim invoices As List(Of CashReceiptEntry_InvoiceList) = Entities.CashReceiptEntry_InvoiceList(familyID, referenceNumber, zeroBalance, False).ToList
            ' Two lookups per invoice, so n invoices cost 2n extra queries. A missing program or
            ' provider leaves an empty name instead of failing.
            For i = 0 To invoices.Count - 1
                Dim invoice = invoices(i)
                Dim program = (Entities.Programs.FirstOrDefault(Function(e) e.ID = invoice.ProgramID))
                Dim provider = (Entities.Providers.FirstOrDefault(Function(e) e.ID = invoice.ProviderID))
                invoices(i).ProgramName = If(program IsNot Nothing, program.Name, "")
                invoices(i).ProviderName = If(provider IsNot Nothing, provider.Name, "")
                invoices(i).CashReceiptID = If(invoices(i).CashReceiptID = 0, invoices(i).CashReceiptID, -(i + 1))
            Next
            Return invoices
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Builds one row per family from its receipt entries, with the family's names, division name,
    ''' grouped entries and the total applied amount.
    ''' </summary>
    Public Function FamilyList(ByVal famID As Integer?, ByVal childID As Integer?, ByVal divisionID As Integer?, ByVal programID As Integer?, ByVal specialistID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?)
        If SecurityValidations.HasViewRights(CannotEditMessage) Then
            ' Family, Family.Division, RateType, CareTime and Program are eager-loaded so the
            ' grouped entries carry them.
            Dim transactions As IQueryable(Of CashReceiptEntry) = Entities.CashReceiptEntries.Include("Family").Include("Family.Division").Include("RateType").Include("CareTime").Include("Program")
            ' Only famID, divisionID and programID narrow the query; each filter applies just when
            ' a value is given.
            If famID.HasValue Then transactions = transactions.Where(Function(f) f.FamilyID = famID)
            If divisionID.HasValue Then transactions = transactions.Where(Function(d) d.Family.DivisionID = divisionID)
            If programID.HasValue Then transactions = transactions.Where(Function(p) p.ProgramID = programID)
            transactions = transactions.OrderBy(Function(ln) ln.Family.PrimaryLastName).ThenBy(Function(fn) fn.Family.PrimaryFirstName)
            ' Grouping is by family ID, primary first and last name and division name. For
            ' example, entries of 10 and 15 applied to one family give a single row with FeeTotal
            ' 25.
            Dim result = (From fee In transactions
                          Group By fee.FamilyID, FamilyFirstName = fee.Family.PrimaryFirstName,
                                   FamilyLastName = fee.Family.PrimaryLastName, DivisionName = fee.Family.Division.Name
                          Into FeesByFamily = Group, FeeTotal = Sum(fee.AppliedAmount)).ToList
            ' The groups are anonymous-typed, so the list is returned through the function's
            ' untyped result.
            Return result
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Runs the calculation procedure over the given filters for the current user after checking
    ''' the edit right, and returns its result as a Boolean.
    ''' </summary>
    Public Function Calculate(ByVal familyID As Integer?, ByVal childID As Integer?, ByVal divisionID As Integer?, ByVal programID As Integer?, ByVal specialistID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?) As Boolean
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            ' Nine slots, indexes 0 to 8, one for each parameter below.
            Dim params(8) As SqlParameter
            params(0) = New SqlParameter("@criFamilyID", familyID)
            params(1) = New SqlParameter("@criChildID", childID)
            params(2) = New SqlParameter("@criDivisionID", divisionID)
            params(3) = New SqlParameter("@criProgramID", programID)
            params(4) = New SqlParameter("@criSpecialistID", specialistID)
            params(5) = New SqlParameter("@criStartDate", startDate)
            params(6) = New SqlParameter("@criStopDate", stopDate)
            ' @criOption is fixed at 3 for this call.
            params(7) = New SqlParameter("@criOption", 3)
            params(8) = New SqlParameter("@criUserID", UserID)
            Dim databaseUtilities As New DatabaseUtilities(Entities.Connection)
            Return databaseUtilities.ExecuteProcedure("spCalc", params)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Requires the delete right, then runs the clear procedure over the same filters as Calculate,
    ''' without the option parameter, so eight slots.
    ''' </summary>
    Public Function Clear(ByVal familyID As Integer?, ByVal childID As Integer?, ByVal divisionID As Integer?, ByVal programID As Integer?, ByVal specialistID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            Dim params(7) As SqlParameter
            params(0) = New SqlParameter("@criFamilyID", familyID)
            params(1) = New SqlParameter("@criChildID", childID)
            params(2) = New SqlParameter("@criDivisionID", divisionID)
            params(3) = New SqlParameter("@criProgramID", programID)
            params(4) = New SqlParameter("@criSpecialistID", specialistID)
            params(5) = New SqlParameter("@criStartDate", startDate)
            params(6) = New SqlParameter("@criStopDate", stopDate)
            params(7) = New SqlParameter("@criUserID", UserID)
            Dim databaseUtilities As New DatabaseUtilities(Entities.Connection)
            Return databaseUtilities.ExecuteProcedure("sfrmCashReceiptEntry_Clear", params)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Clears an existing transaction identified by family, reference number and payment amount.
    ''' </summary>
    Public Function ClearExisitngTransaction(ByVal familyID As Integer, ByVal ReferenceNumber As String, ByVal PaymentAmount As Decimal) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            Dim params(2) As SqlParameter
            params(0) = New SqlParameter("@criFamilyID", familyID)
            params(1) = New SqlParameter("@criReferenceNumber", ReferenceNumber)
            params(2) = New SqlParameter("@criPaymentAmount", PaymentAmount)
            Dim databaseUtilities As New DatabaseUtilities(Entities.Connection)
            ' True only when the procedure's result equals 0.
            Return databaseUtilities.ExecuteProcedure("sfrmCashReceiptEntry_ClearExistingTransaction", params) = 0
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Runs the fee-insert procedure over the same filters as Clear for the current user, after the
    ''' rights check, and returns its result as a Boolean.
    ''' </summary>
    Public Function Submit(ByVal familyID As Integer?, ByVal childID As Integer?, ByVal divisionID As Integer?, ByVal programID As Integer?, ByVal specialistID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?) As Boolean
        If SecurityValidations.HasEditRights(CannotDeleteMessage) Then
            Dim params(7) As SqlParameter
            params(0) = New SqlParameter("@criFamilyID", familyID)
            params(1) = New SqlParameter("@criChildID", childID)
            params(2) = New SqlParameter("@criDivisionID", divisionID)
            params(3) = New SqlParameter("@criProgramID", programID)
            params(4) = New SqlParameter("@criSpecialistID", specialistID)
            params(5) = New SqlParameter("@criStartDate", startDate)
            params(6) = New SqlParameter("@criStopDate", stopDate)
            params(7) = New SqlParameter("@criUserID", UserID)
            Dim databaseUtilities As New DatabaseUtilities(Entities.Connection)
            Return databaseUtilities.ExecuteProcedure("spAR_InsertFee", params)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Returns the primary first and last names joined by a single space, or an empty string.
    ''' </summary>
    Public Function FamilyName(ByVal familyID As Integer?) As String
        Dim family As Family
        ' The comparison is False for 0 and negatives and Nothing for a null ID, which If treats
        ' as False; all three cases return the empty string without a query.
        If familyID > 0 Then
            family = (Entities.Families).FirstOrDefault(Function(f) f.ID = familyID)
            If family IsNot Nothing Then
                Return family.PrimaryFirstName + " " + family.PrimaryLastName
            End If
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Uses the same null and non-positive handling as FamilyName; returns the transaction type's
    ''' Code as text, or an empty string when the ID is absent or not positive.
    ''' </summary>
    Public Function TransactionTypeCode(ByVal transtypeID As Integer?) As String
        Dim transtype As TransactionType
        If transtypeID > 0 Then
            transtype = (Entities.TransactionTypes).FirstOrDefault(Function(t) t.ID = transtypeID)
            If transtype IsNot Nothing Then
                Return (From t In (Entities.TransactionTypes) Where t.ID = transtypeID Select t.Code).FirstOrDefault.ToString
            End If
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Pass-through to the program function import, with the filter and display flag unchanged.
    ''' </summary>
    Public Function QuickPickProgram(ByVal FamilyID As Integer, ByVal ProgramFilter As String, ByVal DisplayIDs As Byte) As List(Of CashReceiptProgramItem)
        Return Entities.CashReceiptProgram(FamilyID, ProgramFilter, DisplayIDs).ToList
    End Function

    ''' <summary>
    ''' Filters out provider rows that lack a provider name. InvoiceID is an Int16, so it only
    ''' accepts values from -32768 to 32767.
    ''' </summary>
    Public Function QuickPickProvider(ByVal FamilyID As Integer, ByVal InvoiceID As Int16, ByVal DisplayIDs As Byte) As List(Of CashReceiptProviderItem)
        Return Entities.CashReceiptProvider(FamilyID, InvoiceID, DisplayIDs).Where(Function(e) e.ProviderName <> Nothing).ToList
    End Function

    ''' <summary>
    ''' Sends the family, reference number and new date to the update procedure; nothing is returned
    ''' to the caller.
    ''' </summary>
    Public Sub UpdateTransactionDate(ByVal familyID As Integer, ByVal referenceNumber As String, ByVal transactionDate As Date)
        Dim params As New List(Of SqlParameter)
        params.Add(New SqlParameter("@criFamilyID", familyID))
        params.Add(New SqlParameter("@criReferenceNo", referenceNumber))
        params.Add(New SqlParameter("@criTransactionDate", transactionDate))
        Dim databaseUtilities As New DatabaseUtilities(Entities.Connection)
        Dim updated As Boolean = databaseUtilities.ExecuteProcedure("supdCashReceiptResult", params.ToArray())
    End Sub

    ''' <summary>
    ''' Collects the DivisionID column from every row of the first table returned by the
    ''' post-division procedure; Post checks rights against each of these divisions.
    ''' </summary>
    Public Function GetDivision(ByVal divisionID As Integer?, ByVal userID As Integer?) As List(Of Integer)
        Dim params As New List(Of SqlParameter)
        params.Add(New SqlParameter("@criDivisionID", divisionID))
        params.Add(New SqlParameter("@criUserID", userID))
        Dim databaseUtilities As New DatabaseUtilities(Entities.Connection)
        ' would have to investigate the procedure that this calls to see if any other settings are returned into a datatable
        Dim ds As DataSet = databaseUtilities.ExecuteProcedureReturnDataSet("sfrmCashReceiptEntry_PostDivisionList", params.ToArray)
        Dim divisionIDs As New List(Of Integer)
        For Each row As DataRow In ds.Tables(0).Rows
            ' Each row's DivisionID value is converted to Integer as it is added.
            divisionIDs.Add(row("DivisionID"))
        Next
        Return divisionIDs
    End Function

    ''' <summary>
    ''' ANDs the division right for the given action across all IDs. For example, divisions {3, 5}
    ''' with rights only in 3 give True And False = False, and an empty list returns True.
    ''' </summary>
    Public Overloads Function ValidateDivision(ByVal divisionIDs As List(Of Integer), ByVal action As String) As Boolean
        Dim SecValid As Boolean = True
        For Each id As Integer In divisionIDs
            SecValid = SecValid And
            SecurityValidations.CheckDivisionRights(UserID, id, action)
        Next
        Return SecValid
    End Function

    ''' <summary>
    ''' Looks up the family's division and requires the View, Add and Edit rights there; And
    ''' evaluates all three checks.
    ''' </summary>
    Public Overloads Function ValidateDivision(ByVal FamilyID As Integer) As Boolean
        Dim SecValid As Boolean = True
        Dim DivisionID = (Entities.Families) _
                                    .Where(Function(e) e.ID = FamilyID) _
                                    .Select(Function(e) e.DivisionID).FirstOrDefault()
        SecValid = SecValid And
        SecurityValidations.CheckDivisionRights(UserID, DivisionID, "View") And
        SecurityValidations.CheckDivisionRights(UserID, DivisionID, "Add") And
        SecurityValidations.CheckDivisionRights(UserID, DivisionID, "Edit")
        Return SecValid
    End Function
    ''' <summary>
    ''' Reads the AccountClosingDate system option, with Nothing as the fallback, which as a Date
    ''' return becomes Date's default value.
    ''' </summary>
    Public Function AccountingClosingDateOption() As Date
        Dim databaseUtilities As New DatabaseUtilities(Entities.Connection)
        Return Utilities.DefaultIfEmpty(databaseUtilities.GetSystemOption("AccountClosingDate"), Nothing)
    End Function

    ''' <summary>
    ''' Reads the receipt format option, with 0 when it is empty.
    ''' </summary>
    Public Function FamilyFeeReceiptFormat() As Integer
        Dim databaseUtilities As New DatabaseUtilities(Entities.Connection)
        Return Utilities.DefaultIfEmpty(databaseUtilities.GetSystemOption("FamilyFeeReceiptFormat"), 0)
    End Function

    ''' <summary>
    ''' The fallback of 0 converts to False, so this option is off unless it is set.
    ''' </summary>
    Public Function LastTransactionDateOption() As Boolean
        Dim databaseUtilities As New DatabaseUtilities(Entities.Connection)
        Return Utilities.DefaultIfEmpty(databaseUtilities.GetSystemOption("UseLastTransactionDate"), 0)
    End Function

    ''' <summary>
    ''' Field-level rules for a cash receipt entry, run as this repository's primary validator.
    ''' </summary>
    Public Class InvoiceValidator
        Inherits ValidatorBase
        Implements ModelValidation.ICustomEntityValidator(Of CashReceiptEntry)

        Private repository As CashReceiptEntryRepository
        ''' <summary>
        ''' Holds the entry from the most recent Validate call.
        ''' </summary>
        Private CashReceiptEntry As CashReceiptEntry

        ''' <summary>
        ''' Starts out valid with four rules. ProgramID is checked twice, once for a selection and
        ''' once for being an integer, and each check has its own message.
        ''' </summary>
        Public Sub New(ByRef repository As CashReceiptEntryRepository)
            IsValid = True
            Validations = New List(Of ModelValidation.ValidationBase)
            Me.repository = repository
            'Validations
            Validations.Add(New Validations.ValidateNotEmptyListItem("ProgramID", "You must select a program."))
            Validations.Add(New Validations.ValidateInteger("ProviderID", "Provider ID must be a numeric value."))
            Validations.Add(New Validations.ValidateInteger("ProgramID", "You must enter a program id."))
            Validations.Add(New Validations.ValidateNotEmpty("AmountApplied", "You must enter a amount to apply."))
        End Sub

        Public Overloads Function Validate(ByRef CashReceiptEntryToValidate As CashReceiptEntry) As Boolean Implements ModelValidation.ICustomEntityValidator(Of CashReceiptEntry).Validate
            ' IsValid is reset on every call so that an earlier failure does not carry over; every
            ' rule runs even after one fails, and any failure makes the result False.
            IsValid = True
            Me.CashReceiptEntry = CashReceiptEntryToValidate
            For Each item As ModelValidation.ValidationBase In Validations
                If Not item.Validate(Me.CashReceiptEntry) Then
                    IsValid = False
                End If
            Next
            Return IsValid
        End Function

    End Class

End Class

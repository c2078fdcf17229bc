' Manages the history of payments made to providers. It reads single records and filtered
' summaries, deletes or voids payments, builds export lines for voucher, direct deposit and GEARS
' files, and refuses any direct create or edit. The delete, void, read, export, garnishment and
' transfer paths check rights first, mostly through the SecurityValidator built in the
' constructor. For multi-row operations the check has two steps: a GetDivision overload runs a
' stored procedure to list the affected division IDs, then ValidateDivision requires the user's
' right in each one. Writes and exports run stored procedures through DatabaseUtilities on the
' entity connection, and system options such as VoucherVoid, VoucherExportFormat and
' DirectDepositExportFormat decide which IDs are cleared, which procedure runs and how rows are
' laid out.
Imports System.Data.Entity.Core.Objects
Imports System.Data.SqlClient
Imports CAREData.ModelValidation

Public Class ProviderPaymentHistoryRepository
    Inherits SecureRecordRepository(Of ProviderPaymentHistoryItem)

    Private LockRepository As LockRepository

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        ' The data repository is created before anything reads from it, because the lock
        ' repository and both validators below are built from this instance.
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        Me.LockRepository = Me.CAREDataRepository.LockRepository
        ' ObjectName must be set here, before the rights lookup and the validators that follow,
        ' because they all key on it. Changing it changes which form's rights apply to this whole
        ' repository.
        ObjectName = "VoucherHistoryForm"

        ' Security Messages
        CannotAddMessage = "You do not have permission to add a new provider payment history record."
        CannotDeleteMessage = "You do not have permission to delete provider payment history records."
        CannotEditMessage = "You do not have permission to edit provider payment history records."
        CannotViewMessage = "You do not have permission to view provider payment history records."

        ' Security
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        ' The validator receives the Rights looked up just above. The HasViewRights,
        ' HasEditRights, HasDeleteRights, data restriction and division checks in this class all
        ' go through this instance.
        SecurityValidations = New ModelValidation.SecurityValidator(Me.CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(Me.CAREDataRepository, ObjectName, "")
        ' Registers both validators with the base repository's Validators collection.
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
    End Sub

    'does not apply
    Public Overrides Function Create(ByVal ProviderPaymentHistory As ProviderPaymentHistoryItem) As ProviderPaymentHistoryItem
        ' Always throws. In this repository, records change only through Delete and the
        ' stored-procedure methods such as Void and TransferFundingSourcePayment, never through
        ' the generic create path.
        Throw New Exception("Cannot add new payments to the provider payment history directly.  Please use the appropriate procedure.")
    End Function

    ''' <summary>
    ''' Deletes one payment row after four gates, in order: provider and family data restrictions,
    ''' then the object delete right, then a reload through Find, which also needs the view right.
    ''' It returns True when the save reports any changed object.
    ''' </summary>
    Public Overrides Function Delete(ByVal ProviderPaymentHistory As ProviderPaymentHistoryItem) As Boolean
        Dim Repository As CAREData.ChildRepository

        ' ChildRepository(0) supplies the child lookup needed to reach the payment's family for
        ' the restriction check.
        Repository = CAREDataRepository.ChildRepository(0)

        ' The payment must point at an existing child, because FamilyID is read from this result
        ' without a null check. A missing child raises an exception before any rights are checked.
        Dim ChildItem As Child = Repository.Find(ProviderPaymentHistory.ChildID)

        'replicate "vouchedtd" functionality
        'check that the Data Restriction Rights don't explicitly deny this delete... if so, veto the operation
        Dim proceed As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, ProviderPaymentHistory.ProviderID)
        ' The provider is checked with restriction type 0 and the family with type 1. Both are
        ' evaluated before the combined test, because the next line uses the non-short-circuit
        ' And.
        Dim checkFamily As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 1, ChildItem.FamilyID)

        ' If either restriction fails, the delete is vetoed with a single message, whatever the
        ' object-level delete right is.
        If proceed And checkFamily Then
            ' The object-level delete right is checked only after the data restrictions pass. On
            ' failure, the validator's ErrorSummary becomes the exception text.
            If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
                ' Reloads the row by ID through Find, so the entity deleted is the one tracked by
                ' this context rather than the object the caller passed in. This reload also
                ' requires the view right.
                Dim ExistingItem As ProviderPaymentHistoryItem = Find(ProviderPaymentHistory.ID)
                Entities.DeleteObject(ExistingItem)
                ' SaveChanges returns the number of saved objects. The implicit conversion to
                ' Boolean makes any nonzero count True and 0 False.
                Return Entities.SaveChanges
            Else
                Throw New ModelValidationException(SecurityValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidationException("You do not have permission to delete this family or provider.")
        End If

    End Function

    'v 2015_2501 Video 14, Time 26:19
    'does not apply
    Public Overrides Function Edit(id As Integer) As ProviderPaymentHistoryItem
        ' Opening an existing payment by ID throws just like Create, so callers cannot start an
        ' edit through the generic repository path.
        Throw New Exception("Cannot add new payments to the provider payment history directly.  Please use the appropriate procedure.")
    End Function

    'does not apply
    Public Overrides Function [New]() As ProviderPaymentHistoryItem
        Throw New Exception("Cannot add new payments to the provider payment history directly.  Please use the appropriate procedure.")
    End Function

    'does not apply
    Public Overrides Function Update(ByVal ProviderPaymentHistory As ProviderPaymentHistoryItem) As ProviderPaymentHistoryItem
        ' Update throws as well. Existing payments change through Void or the funding source
        ' transfer methods instead.
        Throw New Exception("Cannot edit payments in the provider payment history directly.  Please use the appropriate procedure.")
    End Function

    Public Overrides Function Find(ByVal id As Integer) As ProviderPaymentHistoryItem
        ' View rights are checked before any lookup, so a user without them gets
        ' CannotViewException even for ID 0.
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' ID 0 returns a new, unsaved item instead of querying the database.
            If IsNothing(id) OrElse id = 0 Then
                Return New ProviderPaymentHistoryItem
            Else
                ' FirstOrDefault gives Nothing when no row has this ID, so callers must handle a
                ' missing record.
                Return (From s In Entities.ProviderPaymentHistoryItems
                        Where s.ID = id
                        Select s).FirstOrDefault
            End If
        Else
            Throw New CannotViewException(CannotViewMessage)
        End If
    End Function

    ''' <summary>
    ''' Lists the division IDs touched by one batch and voucher pair, for Void's division check. The
    ''' VoucherVoid option decides which of the two IDs the procedure actually receives.
    ''' </summary>
    Public Function GetDivision(ByVal batchID As Integer, ByVal voucherID As Integer, ByVal dataSource As Byte) As List(Of Integer)
        Dim voidType As Object = Me.CAREDataRepository.GetSystemOption("VoucherVoid")

        ' With VoucherVoid 1 the voucher ID is cleared, with 2 the batch ID is cleared, and any
        ' other value passes both. Example: batch 12 and voucher 345 with option 1 send 12 and 0,
        ' while option 2 sends 0 and 345. Void repeats this rule, so the divisions checked match
        ' the IDs the void procedure receives.
        If voidType = 1 Then
            voucherID = 0
        ElseIf voidType = 2 Then
            batchID = 0
        End If

        Dim paramList As New List(Of SqlParameter)
        paramList.Add(New SqlParameter("@criBatchID", batchID))
        paramList.Add(New SqlParameter("@criVoucherID", voucherID))
        paramList.Add(New SqlParameter("@criDataSource", dataSource))

        Dim db As New DatabaseUtilities(Entities.Connection)
        ' Only the first result table is read. Each row's DivisionID is added as returned, so
        ' duplicates and order come from the procedure.
        Dim ds As DataSet = db.ExecuteProcedureReturnDataSet("sfrmVoucherHistory_VoidPaymentDivisionList", paramList.ToArray)
        Dim divisionIDs As New List(Of Integer)

        For Each dr As DataRow In ds.Tables(0).Rows
            divisionIDs.Add(dr.Item("DivisionID"))
        Next

        Return divisionIDs
    End Function

    ''' <summary>
    ''' Builds the filter parameter list for the division-list procedure from individual criteria.
    ''' Each value passes through Utilities normalisation, with the fallbacks noted below, before
    ''' being wrapped in a SqlParameter.
    ''' </summary>
    Public Function GetDivision(ByVal divisionID As Integer, ByVal batchIDFrom As Nullable(Of Integer), ByVal batchIDTo As Nullable(Of Integer), ByVal voucherIDFrom As Nullable(Of Integer), ByVal voucherIDTo As Nullable(Of Integer), ByVal controlNumberFrom As String, ByVal controlNumberTo As String,
                                   ByVal serviceDateFrom As Nullable(Of Date), ByVal serviceDateTo As Nullable(Of Date), ByVal familyID As Nullable(Of Integer), ByVal childID As Nullable(Of Integer), ByVal programID As Nullable(Of Integer),
                                   ByVal scheduleID As Nullable(Of Integer), ByVal providerID As Nullable(Of Integer), ByVal providerAPID As String, ByVal providerCategory As Integer, ByVal methodOfPayment As Byte, ByVal specialistID As Nullable(Of Integer),
                                   ByVal void As Byte, ByVal export As Byte, ByVal DirectDepositExport As Byte, ByVal userID As Nullable(Of Integer), ByVal payfamily As Nullable(Of Byte), ByVal bankAccountID As Integer, ByVal checkNumberFrom As Nullable(Of Integer),
                                   ByVal checkNumberTo As Nullable(Of Integer), ByVal PrintedCheck As Byte, ByVal warrantNumber As String, ByVal dataSource As Byte, ByVal VoucherDateFrom As Nullable(Of Date), ByVal VoucherDateTo As Nullable(Of Date), ByVal ExportStartDate As Nullable(Of Date),
                                   ByVal ExportStopDate As Nullable(Of Date), ByVal TransferProgramID As Integer, ByVal TransferProgramIDTo As Integer, Optional ByVal fixedPayments As Nullable(Of Integer) = 0) As List(Of Integer)

        Dim paramList As New List(Of SqlParameter)
        ' Numeric criteria go through FixDataType with code 8 and then DefaultIfEmpty with 0 as
        ' the fallback. An unset batch, voucher, family or similar filter therefore reaches the
        ' procedure as 0.
        paramList.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(divisionID, 8), 0)))
        paramList.Add(New SqlParameter("@criBatchIDFrom", Utilities.DefaultIfEmpty(Utilities.FixDataType(batchIDFrom, 8), 0)))
        paramList.Add(New SqlParameter("@criBatchIDTo", Utilities.DefaultIfEmpty(Utilities.FixDataType(batchIDTo, 8), 0)))
        ' String criteria use code 22, and ReplaceValue swaps an empty string for DBNull.Value, so
        ' a blank control number, AP ID or warrant number is sent as SQL NULL rather than ''.
        paramList.Add(New SqlParameter("@criControlNumberFrom", Utilities.ReplaceValue(Utilities.FixDataType(controlNumberFrom, 22), "", DBNull.Value)))
        paramList.Add(New SqlParameter("@criControlNumberTo", Utilities.ReplaceValue(Utilities.FixDataType(controlNumberTo, 22), "", DBNull.Value)))
        paramList.Add(New SqlParameter("@criVoucherIDFrom", Utilities.DefaultIfEmpty(Utilities.FixDataType(voucherIDFrom, 8), 0)))
        paramList.Add(New SqlParameter("@criVoucherIDTo", Utilities.DefaultIfEmpty(Utilities.FixDataType(voucherIDTo, 8), 0)))
        paramList.Add(New SqlParameter("@criFamilyID", Utilities.DefaultIfEmpty(Utilities.FixDataType(familyID, 8), 0)))
        paramList.Add(New SqlParameter("@criChildID", Utilities.DefaultIfEmpty(Utilities.FixDataType(childID, 8), 0)))
        paramList.Add(New SqlParameter("@criProgramID", Utilities.DefaultIfEmpty(Utilities.FixDataType(programID, 8), 0)))
        paramList.Add(New SqlParameter("@criScheduleID", Utilities.DefaultIfEmpty(Utilities.FixDataType(scheduleID, 8), 0)))
        paramList.Add(New SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(providerID, 8), 0)))
        paramList.Add(New SqlParameter("@criProviderAPID", Utilities.ReplaceValue(Utilities.FixDataType(providerAPID, 22), "", DBNull.Value)))
        paramList.Add(New SqlParameter("@criProviderCategory", Utilities.DefaultIfEmpty(Utilities.FixDataType(providerCategory, 8), 0)))
        ' Byte flags such as method of payment, void, export and printed check use code 20, still
        ' with 0 as the fallback.
        paramList.Add(New SqlParameter("@criMethodOfPayment", Utilities.DefaultIfEmpty(Utilities.FixDataType(methodOfPayment, 20), 0)))
        paramList.Add(New SqlParameter("@criSpecialistID", Utilities.DefaultIfEmpty(Utilities.FixDataType(specialistID, 8), 0)))
        ' Both service dates are normalised first. Each then goes through FixDataType code 31 with
        ' DBNull.Value, not 0, as the DefaultIfEmpty fallback.
        serviceDateFrom = Utilities.DefaultIfEmpty(serviceDateFrom, Nothing)
        serviceDateTo = Utilities.DefaultIfEmpty(serviceDateTo, Nothing)
        paramList.Add(New SqlParameter("@criServiceDateFrom", Utilities.DefaultIfEmpty(Utilities.FixDataType(If(serviceDateFrom = Nothing, Nothing, serviceDateFrom), 31), DBNull.Value)))
        paramList.Add(New SqlParameter("@criServiceDateTo", Utilities.DefaultIfEmpty(Utilities.FixDataType(If(serviceDateTo = Nothing, Nothing, serviceDateTo), 31), DBNull.Value)))
        paramList.Add(New SqlParameter("@criVoid", Utilities.DefaultIfEmpty(Utilities.FixDataType(void, 20), 0)))
        paramList.Add(New SqlParameter("@criExport", Utilities.DefaultIfEmpty(Utilities.FixDataType(export, 20), 0)))
        paramList.Add(New SqlParameter("@criDirectDepositExport", Utilities.DefaultIfEmpty(Utilities.FixDataType(DirectDepositExport, 20), 0)))
        paramList.Add(New SqlParameter("@criUserID", Utilities.DefaultIfEmpty(Utilities.FixDataType(userID, 8), 0)))
        ' Pay family and fixed payments fall back to 2 rather than 0, and data source falls back
        ' to 1 a few lines below. These are the values the procedure receives when the caller
        ' leaves them empty.
        paramList.Add(New SqlParameter("@criPayFamily", Utilities.DefaultIfEmpty(Utilities.FixDataType(payfamily, 20), 2)))
        paramList.Add(New SqlParameter("@criFixedPayments", Utilities.DefaultIfEmpty(Utilities.FixDataType(fixedPayments, 20), 2)))
        paramList.Add(New SqlParameter("@criBankAccountID", Utilities.DefaultIfEmpty(Utilities.FixDataType(bankAccountID, 8), 0)))
        paramList.Add(New SqlParameter("@criCheckNumberFrom", Utilities.DefaultIfEmpty(Utilities.FixDataType(checkNumberFrom, 8), 0)))
        paramList.Add(New SqlParameter("@criCheckNumberTo", Utilities.DefaultIfEmpty(Utilities.FixDataType(checkNumberTo, 8), 0)))
        paramList.Add(New SqlParameter("@criPrintedCheck", Utilities.DefaultIfEmpty(Utilities.FixDataType(PrintedCheck, 20), 0)))
        paramList.Add(New SqlParameter("@criWarrantNumber", Utilities.ReplaceValue(Utilities.FixDataType(warrantNumber, 22), "", DBNull.Value)))
        paramList.Add(New SqlParameter("@criDataSource", Utilities.DefaultIfEmpty(Utilities.FixDataType(dataSource, 20), 1)))


        Dim db As New DatabaseUtilities(Entities.Connection)
        ' Uses the same procedure and the same reading loop as the overload that takes a
        ' ready-made parameter list, so both return the same shape.
        Dim ds As DataSet = db.ExecuteProcedureReturnDataSet("sfrmVoucherHistory_DivisionList", paramList.ToArray)
        Dim divisionIDs As New List(Of Integer)

        For Each dr As DataRow In ds.Tables(0).Rows
            divisionIDs.Add(dr.Item("DivisionID"))
        Next

        Return divisionIDs
    End Function

    ''' <summary>
    ''' Runs the division-list procedure with a parameter list the caller has already built. Export,
    ''' DirectDepositExport and GEARSExport use this overload to find every division their selection
    ''' touches.
    ''' </summary>
    Public Function GetDivision(ByVal paramList As List(Of SqlParameter)) As List(Of Integer)
        Dim db As New DatabaseUtilities(Entities.Connection)
        Dim ds As DataSet = db.ExecuteProcedureReturnDataSet("sfrmVoucherHistory_DivisionList", paramList.ToArray)
        Dim divisionIDs As New List(Of Integer)

        For Each dr As DataRow In ds.Tables(0).Rows
            divisionIDs.Add(dr.Item("DivisionID"))
        Next

        Return divisionIDs
    End Function

    ''' <summary>
    ''' Returns True only when the user holds the given action right in every listed division.
    ''' Example: IDs 3 and 7 whose checks give True and False return False. An empty list returns
    ''' True, so a selection with no matching rows passes.
    ''' </summary>
    Public Function ValidateDivision(ByVal divisionIDs As List(Of Integer), ByVal action As String) As Boolean
        Dim flag As Boolean = True

        For Each id As Integer In divisionIDs
            ' The non-short-circuit And calls CheckDivisionRights for every ID, even after one has
            ' already failed.
            flag = flag And SecurityValidations.CheckDivisionRights(UserID, id, action)
        Next

        Return flag
    End Function

    ''' <summary>
    ''' Returns the summary rows matching the filters, with the sort, page number and
    ''' records-per-page arguments passed straight through. The optional ones default to 0 when
    ''' omitted.
    ''' </summary>
    Public Function ReturnSummary(ByVal divisionID As Integer, ByVal batchIDFrom As Nullable(Of Integer), ByVal batchIDTo As Nullable(Of Integer), ByVal voucherIDFrom As Nullable(Of Integer), ByVal voucherIDTo As Nullable(Of Integer), ByVal controlNumberFrom As String, ByVal controlNumberTo As String,
                                  ByVal serviceDateFrom As Nullable(Of Date), ByVal serviceDateTo As Nullable(Of Date), ByVal voucherDateFrom As Nullable(Of Date), ByVal voucherDateTo As Nullable(Of Date), ByVal familyID As Nullable(Of Integer), ByVal childID As Nullable(Of Integer), ByVal programID As Nullable(Of Integer),
                                  ByVal scheduleID As Nullable(Of Integer), ByVal providerID As Nullable(Of Integer), ByVal providerAPID As String, ByVal providerCategory As Integer, ByVal methodOfPayment As Byte, ByVal specialistID As Nullable(Of Integer),
                                  ByVal void As Byte, ByVal export As Byte, ByVal directDepositExport As Byte, ByVal userID As Nullable(Of Integer), ByVal payFamily As Nullable(Of Byte), ByVal fixedPayments As Nullable(Of Integer), ByVal bankAccountID As Integer, ByVal checkNumberFrom As Nullable(Of Integer),
                                  ByVal checkNumberTo As Nullable(Of Integer), ByVal printedCheck As Byte, ByVal warrantNumber As String, ByVal dataSource As Byte, Optional ByVal sortBy As Nullable(Of Integer) = 0, Optional ByVal PageNumber As Nullable(Of Integer) = 0, Optional ByVal RecordPerPage As Nullable(Of Integer) = 0) As List(Of ProviderPaymentHistorySummaryItem)

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The function import takes its arguments in a different order from this method's
            ' signature: control numbers come before voucher IDs, and voucher dates follow service
            ' dates. Any change to either list must be matched position by position.
            Return Entities.ProviderPaymentHistorySummary(divisionID, batchIDFrom, batchIDTo, controlNumberFrom, controlNumberTo, voucherIDFrom, voucherIDTo, familyID, childID, programID, scheduleID, providerID, providerAPID, providerCategory, methodOfPayment, specialistID,
                                                      serviceDateFrom, serviceDateTo, voucherDateFrom, voucherDateTo, void, export,
                                                      directDepositExport, userID, payFamily, fixedPayments, bankAccountID, checkNumberFrom, checkNumberTo, printedCheck, warrantNumber, dataSource, sortBy, PageNumber, RecordPerPage).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Takes the same filters as ReturnSummary, without the voucher date range and paging, and
    ''' returns the total rows for that selection after the same view-right check.
    ''' </summary>
    Public Function ReturnSummaryTotal(ByVal divisionID As Integer, ByVal batchIDFrom As Nullable(Of Integer), ByVal batchIDTo As Nullable(Of Integer), ByVal voucherIDFrom As Nullable(Of Integer), ByVal voucherIDTo As Nullable(Of Integer), ByVal controlNumberFrom As String, ByVal controlNumberTo As String,
                                  ByVal serviceDateFrom As Nullable(Of Date), ByVal serviceDateTo As Nullable(Of Date), ByVal familyID As Nullable(Of Integer), ByVal childID As Nullable(Of Integer), ByVal programID As Nullable(Of Integer),
                                  ByVal scheduleID As Nullable(Of Integer), ByVal providerID As Nullable(Of Integer), ByVal providerAPID As String, ByVal providerCategory As Integer, ByVal methodOfPayment As Byte, ByVal specialistID As Nullable(Of Integer),
                                  ByVal void As Byte, ByVal export As Byte, ByVal directDepositExport As Byte, ByVal userID As Nullable(Of Integer), ByVal payFamily As Nullable(Of Byte), ByVal fixedPayments As Nullable(Of Integer), ByVal bankAccountID As Integer, ByVal checkNumberFrom As Nullable(Of Integer),
                                  ByVal checkNumberTo As Nullable(Of Integer), ByVal printedCheck As Byte, ByVal warrantNumber As String, ByVal dataSource As Byte) As List(Of ProviderPaymentHistorySummaryTotalItem)

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The argument order again follows the function import, not this signature.
            Return Entities.ProviderPaymentHistorySummaryTotal(divisionID, batchIDFrom, batchIDTo, controlNumberFrom, controlNumberTo, voucherIDFrom, voucherIDTo, familyID, childID, programID, scheduleID, providerID, providerAPID, providerCategory, methodOfPayment, specialistID,
                                                      serviceDateFrom, serviceDateTo, void, export,
                                                      directDepositExport, userID, payFamily, fixedPayments, bankAccountID, checkNumberFrom, checkNumberTo, printedCheck, warrantNumber, dataSource).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Sets or clears the void flag for one batch and voucher pair. It checks family and provider
    ''' restrictions, then the delete right, then the division rights, and returns True when the
    ''' void procedure reports nonzero.
    ''' </summary>
    Public Function Void(ByVal batchID As Integer, ByVal voucherID As Integer, ByVal setVoid As Boolean, ByVal dataSource As Byte) As Boolean
        ' Looks up the first matching payment only to learn its provider and family for the
        ' restriction checks. The void itself is done by the stored procedure further down.
        Dim ProviderPaymentHistoryItem As ProviderPaymentHistoryItem = (From e In Entities.ProviderPaymentHistoryItems
                                                       Where e.VoucherID = voucherID And e.BatchID = batchID
                                                       Select e).FirstOrDefault
        ' When no payment matches, UserProviderID and UserFamilyID keep whatever values they
        ' already held on this repository, and the checks below use those values.
        If ProviderPaymentHistoryItem IsNot Nothing Then
            UserProviderID = ProviderPaymentHistoryItem.ProviderID
            ' A payment without a child gives family ID 0.
            UserFamilyID = If(ProviderPaymentHistoryItem.Child IsNot Nothing, ProviderPaymentHistoryItem.Child.FamilyID, 0)
        End If

        'replicate "vouchedtd" functionality
        'check that the Data Restriction Rights don't explicitly deny this edit... if so, veto the operation
        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID) Then
            ' The family was checked with restriction type 0 on the line above, and the provider
            ' is checked with type 1 here. Both use the Edit action, and each failure has its own
            ' message.
            If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 1, UserProviderID) Then

                ' Voiding requires the delete right, not the edit right, even though the
                ' restriction checks above use Edit.
                If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
                    ' GetDivision receives the caller's original IDs and applies the VoucherVoid
                    ' rule to its own ByVal copies, so the division list reflects the same cleared
                    ' ID as the void call below.
                    Dim divisionIDs As List(Of Integer) = GetDivision(batchID, voucherID, dataSource)
                    Dim proceed As Boolean = ValidateDivision(divisionIDs, "Delete")

                    If proceed Then
                        'clear the voucherID or batchID based on system config
                        Dim voidType As Object = Me.CAREDataRepository.GetSystemOption("VoucherVoid")

                        ' The same VoucherVoid rule is applied again here, because the clearing
                        ' inside GetDivision touched only that method's copies.
                        If voidType = 1 Then
                            voucherID = 0
                        ElseIf voidType = 2 Then
                            batchID = 0
                        End If

                        Dim paramList As New List(Of SqlParameter)
                        paramList.Add(New SqlParameter("@criBatchID", batchID))
                        paramList.Add(New SqlParameter("@criVoucherID", voucherID))
                        ' setVoid is passed as the flag value, so the same call clears an existing
                        ' void when False.
                        paramList.Add(New SqlParameter("@criVoid", setVoid))
                        paramList.Add(New SqlParameter("@criDataSource", dataSource))
                        paramList.Add(New SqlParameter("@criUserID", UserID))

                        Dim db As New DatabaseUtilities(Entities.Connection)
                        ' A nonzero result from ExecuteProcedure gives True and 0 gives False.
                        Return db.ExecuteProcedure("sfrmVoucherHistory_VoidPayment", True, paramList.ToArray) <> 0
                    Else
                        Throw New ModelValidationException("You do not have permission to delete data for families outside of your division.")
                    End If
                Else
                    Throw New ModelValidationException(SecurityValidations.ErrorSummary)
                End If
            Else
                Throw New ModelValidationException("You do not have permission to void data for this provider.")
            End If
        Else
            Throw New ModelValidationException("You do not have permission to void data for this family.")
        End If

    End Function

    ''' <summary>
    ''' Returns the batch IDs for the given data source straight from the function import.
    ''' </summary>
    Public Function BatchNumberList(ByVal dataSource As Byte?) As List(Of ProviderPaymentHistory_BatchID)
        Return Entities.ProviderPaymentHistory_BatchIDList(dataSource).ToList
    End Function

    ''' <summary>
    ''' Returns the voucher IDs within the batch range for the data source, also straight from the
    ''' function import.
    ''' </summary>
    Public Function VoucherNumberList(ByVal batchIDFrom As Nullable(Of Integer), ByVal batchIDTo As Nullable(Of Integer), ByVal dataSource As Byte?) As List(Of ProviderPaymentHistory_VoucherID)
        Return Entities.ProviderPaymentHistory_VoucherIDList(batchIDFrom, batchIDTo, dataSource).ToList
    End Function

    ''' <summary>
    ''' Returns Nothing for a null ID or an unknown bank account, otherwise the account's stored
    ''' NextCheckNumber.
    ''' </summary>
    Public Function NextCheckNumber(ByVal bankAccountID As Integer?) As Integer?
        If IsNothing(bankAccountID) Then
            Return Nothing
        Else
            Dim bankAccount As BankAccount = (From i In Entities.BankAccounts
                                          Where i.ID = bankAccountID
                                          Select i).FirstOrDefault

            If bankAccount Is Nothing Then
                Return Nothing
            Else
                Return bankAccount.NextCheckNumber
            End If
        End If
    End Function

    ''' <summary>
    ''' Asks sfrmVoucherHistory_Exported whether the selection has already been exported, converting
    ''' the single returned field to Boolean.
    ''' </summary>
    Public Function CheckDuplicateExport(ByVal paramList As List(Of SqlParameter)) As Boolean
        Dim db As New DatabaseUtilities(CAREDataRepository.Entities.Connection)
        Return db.ExecuteProcedureReturnField("sfrmVoucherHistory_Exported", paramList.ToArray)
    End Function

    'update ap ledger records to Exported
    Public Sub UpdateExportStatus(ByVal paramList As List(Of SqlParameter))
        ' Copies every parameter except @criInvoiceDate and @criExportBankAccountID, so only the
        ' remaining filters reach supdAPLedger_Exported.
        Dim newParamList As New List(Of SqlParameter)
        For Each param As SqlParameter In paramList
            If (param.ParameterName <> "@criInvoiceDate") And (param.ParameterName <> "@criExportBankAccountID") Then
                newParamList.Add(param)
            End If
        Next

        Dim db As New DatabaseUtilities(CAREDataRepository.Entities.Connection)
        db.ExecuteProcedureReturnField("supdAPLedger_Exported", newParamList.ToArray)
    End Sub

    'version 2015.6001   Video 51      Time: 05:39
    Public Function Export(ByVal paramList As List(Of SqlParameter)) As List(Of String)
        ' Exporting needs the edit right. The string is the message used when that right is
        ' missing.
        If SecurityValidations.HasEditRights("You do not have permission to export vouchers.", 0) Then
            ' The division lookup gets the filters without the four export-only parameters:
            ' invoice date, export bank account, due date and GL object code. spVoucherExport
            ' below gets the caller's full list.
            Dim paramList2 As New List(Of SqlParameter)
            For Each param As SqlParameter In paramList
                If (param.ParameterName <> "@criInvoiceDate") And (param.ParameterName <> "@criExportBankAccountID") And (param.ParameterName <> "@criDueDate") And (param.ParameterName <> "@criGLObjectCode") Then
                    paramList2.Add(param)
                End If
            Next

            Dim divisionIDs As List(Of Integer) = GetDivision(paramList2)
            ' The export marks records, so the user needs the Edit right in every division the
            ' selection touches.
            Dim proceed As Boolean = ValidateDivision(divisionIDs, "Edit")

            If proceed Then
                Dim db As New DatabaseUtilities(Entities.Connection)
                Dim paramList3 As New List(Of SqlParameter)
                ' Copies the caller's full list into a new list, which is what spVoucherExport
                ' receives.
                paramList3.AddRange(paramList)
                Dim ds As DataSet = db.ExecuteProcedureReturnDataSet("spVoucherExport", paramList3.ToArray)        'this routine always forces an export

                Dim dbf As New DatabaseUtilities(Entities.Connection)
                ' VoucherExportFormat decides both whether a header line is written and how each
                ' data row is laid out below.
                Dim VoucherExportFormat As Integer = dbf.GetSystemOption("VoucherExportFormat")
                Dim row As String
                Dim rows As New List(Of String)
                Dim header As String = ""

                ' Formats 24 to 27 start with a header of all column names joined by commas, RowID
                ' columns included. Format 28 shares their quoted row layout but gets no header.
                If VoucherExportFormat = 24 Or VoucherExportFormat = 25 Or VoucherExportFormat = 26 Or VoucherExportFormat = 27 Then
                    For Each col As DataColumn In ds.Tables(0).Columns
                        If header <> "" Then
                            header &= ","
                        End If
                        header &= col.ColumnName
                    Next
                    rows.Add(header)
                End If

                ' Each data row becomes one output line, except in format 2, which writes a block
                ' of several lines per row.
                For Each dr As DataRow In ds.Tables(0).Rows
                    Select Case VoucherExportFormat
                        Case 2
                            'The date, payee for the checks, statement code, check amount, the clerk number, and voucher number.
                            rows.Add(String.Format("D{0}", Convert.ToDateTime(dr("Date")).ToString("MM/dd/yyyy")))
                            ' N2 gives two decimals with group separators from the current
                            ' culture, so 1234.5 becomes 1,234.50 under US settings. The same
                            ' amount is written on both the U- and T- lines.
                            rows.Add(String.Format("U-{0}", Format(Convert.ToDecimal(dr("Payment")).ToString("N2"), "")))
                            rows.Add(String.Format("T-{0}", Format(Convert.ToDecimal(dr("Payment")).ToString("N2"), "")))
                            rows.Add("NPrint") 'Major Payee
                            rows.Add(String.Format("P{0}", dr("Payee").ToString)) 'Payee
                            ' Address lines are cut to 28 characters with Left, so a longer payee
                            ' or street is truncated, not wrapped onto another line.
                            rows.Add(String.Format("A{0}", Left(dr("Payee").ToString(), 28)))
                            rows.Add(String.Format("A{0}", Left(dr("Street").ToString(), 28))) 'Street
                            ' City, state and zip are joined first and then cut to 28 characters
                            ' as one string, so a long city can push the zip off the line.
                            rows.Add(String.Format("A{0}", Left(String.Format("{0}, {1} {2}", dr("City").ToString, dr("State").ToString, dr("ZipCode").ToString), 28))) 'City, State ZipCode
                            rows.Add(String.Format("MVoucher ID# {0}", dr("Memo").ToString)) 'Memo
                            rows.Add(String.Format("L{0}", dr("Category").ToString)) 'Category
                            ' Each format 2 block ends with a "^" line and a blank line, giving
                            ' twelve lines per payment in all.
                            rows.Add("^")
                            rows.Add("")
                        ' In formats 11 and 14, every column after the first is preceded by a
                        ' comma, and values are uppercased and not quoted. Example: values "ab"
                        ' and "cd" give AB,CD.
                        Case 11, 14
                            Dim str As String = ""
                            Dim comma As String = ""
                            For Each col As DataColumn In ds.Tables(0).Columns
                                If col.Ordinal > 0 Then
                                    comma = ","
                                End If
                                str &= String.Format("{0}{1}", comma, dr(col.ColumnName).ToString.ToUpper)
                            Next
                            rows.Add(str)
                        ' In the quoted layout, each non-RowID value is wrapped in double quotes,
                        ' and a comma is appended whenever the line is already non-empty. A RowID
                        ' column in the middle therefore still leaves an empty field. Example:
                        ' Name x, RowID, Amount 5 give "x",,"5".
                        Case 24, 26, 27, 28
                            Dim str As String = ""
                            For Each col As DataColumn In ds.Tables(0).Columns
                                If str <> "" Then
                                    str = String.Format("{0},", str)
                                End If
                                ' A RowID column that comes first leaves nothing behind, since no
                                ' comma is added while the line is still empty.
                                If Not col.ColumnName.Contains("RowID") Then
                                    str &= String.Format("""{0}""", dr(col.ColumnName).ToString)
                                End If
                            Next
                            rows.Add(str)
                        ' Format 25 builds its rows exactly like formats 24, 26, 27 and 28.
                        Case 25
                            Dim str As String = ""
                            For Each col As DataColumn In ds.Tables(0).Columns
                                If str <> "" Then
                                    str = String.Format("{0},", str)
                                End If
                                If Not col.ColumnName.Contains("RowID") Then
                                    str &= String.Format("""{0}""", dr(col.ColumnName).ToString)
                                End If
                            Next
                            rows.Add(str)
                        ' Every other format, including 0 and 3, concatenates the uppercased
                        ' values with no separator.
                        Case Else
                            Dim sData As String = ""
                            For Each col As DataColumn In ds.Tables(0).Columns
                                sData &= dr(col.ColumnName).ToString.ToUpper
                            Next
                            rows.Add(sData)
                    End Select
                Next
                ' The dataset is released once all output lines are built, before the ledger
                ' update runs.
                ds.Dispose()

                'version 2015.6001   Video 51      Time: 05:39
                Dim ExportFileSummaryReport As Boolean = New DatabaseUtilities(Entities.Connection).GetSystemOption("ExportFileSummaryReport")

                'update ap ledger records to Exported
                'currently this routine forces an 'export' as we need to know the record to mark as exported
                Dim paramList4 As New List(Of SqlParameter)
                ' The ledger update receives the full original parameter list plus the exporting
                ' user, so it marks the same selection that was exported.
                paramList4.AddRange(paramList)
                paramList4.Add(New SqlParameter("@criExportUserID", UserID)) 'assign the exportuser 
                ' Runs after formatting, on the same DatabaseUtilities instance. If this call
                ' throws, the built rows are never returned to the caller.
                db.ExecuteProcedure("supdAPLedger_Exported", paramList4.ToArray)

                Return rows
            Else
                Throw New ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Returns True when the duplicate-garnishment procedure returns nonzero.
    ''' </summary>
    Public Function CheckDuplicateGarnishment(ByVal paramList As List(Of SqlParameter)) As Boolean
        Dim db As New DatabaseUtilities(Entities.Connection)
        Return db.ExecuteProcedure("sfrmVoucherHistory_DuplicateProviderGarnishment", paramList.ToArray) <> 0
    End Function

    'version 2015.6106      Video 8     Time: 31:21
    Public Function PostGarnishment() As Boolean
        If SecurityValidations.HasEditRights("You do not have permission to post garnishments.", 0) Then

            Dim paramList As New List(Of SqlParameter)
            ' The garnishing user comes from the data repository's UserID.
            paramList.Add(New SqlParameter("@criGarnishingUserID", Me.CAREDataRepository.UserID))

            Dim db As New DatabaseUtilities(Entities.Connection)
            ' Unlike the other procedure calls in this class, success here is a return of 0, so
            ' any nonzero result gives False.
            Return db.ExecuteProcedure("sinsAPLedger_ProviderGarnishment", paramList.ToArray) = 0
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Builds direct deposit file lines. Rights come from the view right on the
    ''' VoucherHistory_PrintChecksForm object rather than from this repository's validator.
    ''' </summary>
    Public Function DirectDepositExport(ByVal paramList As List(Of SqlParameter), ByVal divisionParams As List(Of SqlParameter)) As List(Of String)

        If Me.CAREDataRepository.SecurityRepository.FindObjectRights("VoucherHistory_PrintChecksForm").CanView Then

            ' divisionParams is used only for the division lookup, while paramList goes to the
            ' export procedure, so the caller must keep both selections aligned.
            Dim divisionIDs As List(Of Integer) = GetDivision(divisionParams)
            Dim proceed As Boolean = ValidateDivision(divisionIDs, "Edit")

            If proceed Then
                Dim db As New DatabaseUtilities(Entities.Connection)
                Dim VoucherExportFormat As Integer = db.GetSystemOption("DirectDepositExportFormat")
                Dim StoredProcedureName As String = ""

                ' DirectDepositExportFormat picks the procedure: values 1 to 9 each name one, and
                ' any other value, 0 included, falls back to the plain procedure also used by 1.
                Select Case VoucherExportFormat
                    Case 1
                        StoredProcedureName = "spVoucherExport_DirectDeposit"
                    Case 2
                        StoredProcedureName = "spVoucherExport_DirectDeposit_ACH"
                    Case 3
                        StoredProcedureName = "spVoucherExport_DirectDeposit_Bananas"
                    Case 4
                        StoredProcedureName = "spVoucherExport_DirectDeposit_RenviZa"
                    Case 5
                        StoredProcedureName = "spVoucherExport_DirectDeposit_SelriTor"
                    Case 6
                        StoredProcedureName = "spVoucherExport_DirectDeposit_CYVOTEC"
                    Case 7
                        StoredProcedureName = "spVoucherExport_DirectDeposit_AldeRo_SC"
                    Case 8
                        StoredProcedureName = "spVoucherExport_DirectDeposit_RenroRio"
                    Case 9
                        StoredProcedureName = "spVoucherExport_DirectDeposit_IXROREL"
                    Case Else
                        'includes 0
                        StoredProcedureName = "spVoucherExport_DirectDeposit"
                End Select

                Dim ds As DataSet = db.ExecuteProcedureReturnDataSet(StoredProcedureName, paramList.ToArray)
                Dim rows As New List(Of String)

                For Each dr As DataRow In ds.Tables(0).Rows
                    ' Format 9 uses the quoted comma layout with RowID columns skipped, and a
                    ' RowID in the middle still leaves an empty field. Every other format
                    ' concatenates uppercased values with no separator.
                    If VoucherExportFormat = 9 Then
                        Dim sData As String = ""
                        For Each col As DataColumn In ds.Tables(0).Columns
                            If sData <> "" Then
                                sData &= ","
                            End If
                            If Not col.ColumnName.Contains("RowID") Then
                                sData &= String.Format("""{0}""", dr(col.ColumnName).ToString)
                            End If
                        Next
                        rows.Add(sData)
                    Else
                        Dim sData As String = ""
                        For Each col As DataColumn In ds.Tables(0).Columns
                            sData &= dr(col.ColumnName).ToString.ToUpper
                        Next
                        rows.Add(sData)
                    End If
                Next
                ds.Dispose()

                Return rows
            Else
                Throw New ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            ' This throws a plain Exception rather than ModelValidationException, so callers that
            ' catch only validation errors will not catch a missing right here.
            Throw New Exception("You do not have permission to export payments for direct deposit.")
        End If

    End Function

    ''' <summary>
    ''' Follows the same check-then-export shape as Export, except that one parameter list serves
    ''' both the division lookup and spVoucherExport_GEARS, and no ledger records are marked
    ''' afterwards.
    ''' </summary>
    Public Function GEARSExport(ByVal paramList As List(Of SqlParameter)) As List(Of String)
        If SecurityValidations.HasEditRights("You do not have permission to export to GEARS.", 0) Then
            Dim divisionIDs As List(Of Integer) = GetDivision(paramList)
            Dim proceed As Boolean = ValidateDivision(divisionIDs, "Edit")

            If proceed Then
                Dim db As New DatabaseUtilities(Entities.Connection)
                Dim ds As DataSet = db.ExecuteProcedureReturnDataSet("spVoucherExport_GEARS", paramList.ToArray)
                Dim rows As New List(Of String)

                For Each dr As DataRow In ds.Tables(0).Rows
                    Dim sData As String = ""
                    For Each col As DataColumn In ds.Tables(0).Columns
                        ' Values are uppercased and concatenated with no separator, one line per
                        ' result row.
                        sData &= dr(col.ColumnName).ToString.ToUpper
                    Next
                    rows.Add(sData)
                Next
                ds.Dispose()

                Return rows
            Else
                Throw New ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    'version 2015.6001   Video 17        Time: 15:08

    Public Function FundingSourceTransferPaymentList(ByVal divisionID As Integer, ByVal batchIDFrom As Nullable(Of Integer), ByVal batchIDTo As Nullable(Of Integer), ByVal voucherIDFrom As Nullable(Of Integer), ByVal voucherIDTo As Nullable(Of Integer), ByVal controlNumberFrom As String, ByVal controlNumberTo As String,
                                  ByVal serviceDateFrom As Nullable(Of Date), ByVal serviceDateTo As Nullable(Of Date), ByVal familyID As Nullable(Of Integer), ByVal childID As Nullable(Of Integer), ByVal programID As Nullable(Of Integer),
                                  ByVal scheduleID As Nullable(Of Integer), ByVal providerID As Nullable(Of Integer), ByVal providerAPID As String, ByVal providerCategory As Integer, ByVal methodOfPayment As Byte, ByVal specialistID As Nullable(Of Integer),
                                  ByVal void As Byte, ByVal export As Byte, ByVal directDepositExport As Byte, ByVal userID As Nullable(Of Integer), ByVal payFamily As Nullable(Of Byte), ByVal bankAccountID As Integer, ByVal checkNumberFrom As Nullable(Of Integer),
                                  ByVal checkNumberTo As Nullable(Of Integer), ByVal printedCheck As Byte, ByVal warrantNumber As String, ByVal dataSource As Byte, ByVal VoucherDateFrom As Nullable(Of Date), ByVal VoucherDateTo As Nullable(Of Date), ByVal ExportStartDate As Nullable(Of Date),
                                  ByVal ExportStopDate As Nullable(Of Date), ByVal TransferProgramID As Integer, Optional ByVal fixedPayments As Nullable(Of Integer) = 0) As List(Of ProviderPaymentHistory_FundingSourceTransferPaymentItem)

        'only Transfer payments that have not been voided and exported
        If SecurityValidations.HasEditRights("You do not have permission to perform a funding source transfer.", 0) Then
            ' Lists the payments matching the filters for a funding source transfer, after the
            ' edit-right check. A TransferProgramID of 0 goes through ReplaceValue with Nothing as
            ' the replacement.
            Return Entities.ProviderPaymentHistory_FundingSourceTransferPaymentList(divisionID, batchIDFrom, batchIDTo, controlNumberFrom, controlNumberTo, voucherIDFrom, voucherIDTo, familyID, childID, programID, scheduleID, providerID, providerAPID, providerCategory, methodOfPayment, specialistID,
                                                      serviceDateFrom, serviceDateTo, void, export, directDepositExport, userID, payFamily, fixedPayments, bankAccountID, checkNumberFrom, checkNumberTo, printedCheck, warrantNumber, dataSource, VoucherDateFrom, VoucherDateTo, ExportStartDate, ExportStopDate, Utilities.ReplaceValue(TransferProgramID, 0, Nothing)).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Function TransferFundingSourcePayment(ByVal divisionID As Integer, ByVal batchIDFrom As Nullable(Of Integer), ByVal batchIDTo As Nullable(Of Integer), ByVal voucherIDFrom As Nullable(Of Integer), ByVal voucherIDTo As Nullable(Of Integer), ByVal controlNumberFrom As String, ByVal controlNumberTo As String,
                                  ByVal serviceDateFrom As Nullable(Of Date), ByVal serviceDateTo As Nullable(Of Date), ByVal familyID As Nullable(Of Integer), ByVal childID As Nullable(Of Integer), ByVal programID As Nullable(Of Integer),
                                  ByVal scheduleID As Nullable(Of Integer), ByVal providerID As Nullable(Of Integer), ByVal providerAPID As String, ByVal providerCategory As Integer, ByVal methodOfPayment As Byte, ByVal specialistID As Nullable(Of Integer),
                                  ByVal void As Byte, ByVal export As Byte, ByVal DirectDepositExport As Byte, ByVal userID As Nullable(Of Integer), ByVal payfamily As Nullable(Of Byte), ByVal bankAccountID As Integer, ByVal checkNumberFrom As Nullable(Of Integer),
                                  ByVal checkNumberTo As Nullable(Of Integer), ByVal PrintedCheck As Byte, ByVal warrantNumber As String, ByVal dataSource As Byte, ByVal VoucherDateFrom As Nullable(Of Date), ByVal VoucherDateTo As Nullable(Of Date), ByVal ExportStartDate As Nullable(Of Date),
                                  ByVal ExportStopDate As Nullable(Of Date), ByVal TransferProgramID As Integer, ByVal TransferProgramIDTo As Integer, Optional ByVal fixedPayments As Nullable(Of Integer) = 0) As Boolean

        'only Transfer payments that have not been voided and exported
        If SecurityValidations.HasEditRights("You do not have permission to perform a funding source transfer.", 0) Then
            ' Performs the transfer and returns True when the import returns nonzero.
            ' TransferProgramID passes through ReplaceValue with 0 as both target and replacement,
            ' while a TransferProgramIDTo of 0 is replaced with Nothing.
            Return Entities.ProviderPaymentHistory_FundingSourceTransferPayment(divisionID, batchIDFrom, batchIDTo, controlNumberFrom, controlNumberTo, voucherIDFrom, voucherIDTo, familyID, childID, programID, scheduleID, providerID, providerAPID, providerCategory, methodOfPayment, specialistID,
                                                      serviceDateFrom, serviceDateTo, void, export, DirectDepositExport, userID, payfamily, fixedPayments, bankAccountID, checkNumberFrom, checkNumberTo, PrintedCheck, warrantNumber, dataSource, VoucherDateFrom, VoucherDateTo, ExportStartDate, ExportStopDate,
                                                                                Utilities.ReplaceValue(TransferProgramID, 0, 0), Utilities.ReplaceValue(TransferProgramIDTo, 0, Nothing)) <> 0
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    'Version 2015_2604      Video 11        Time: 06:12
    Public Function CheckPreventCheckNumberReuse(ByVal CheckNumber As Nullable(Of Integer), ByVal AccountID As Nullable(Of Integer), ByVal DivisionID As Integer, ByVal BatchIDFrom As Nullable(Of Integer), ByVal BatchIDTo As Nullable(Of Integer), ByVal ControlNumberFrom As String, ByVal ControlNumberTo As String, ByVal VoucherIDFrom As Nullable(Of Integer), ByVal VoucherIDTo As Nullable(Of Integer),
                                                 ByVal FamilyID As Nullable(Of Integer), ByVal ChildID As Nullable(Of Integer), ByVal ProgramID As Integer, ByVal ScheduleID As Nullable(Of Integer), ByVal ProviderID As Nullable(Of Integer), ByVal ProviderAPID As String, ByVal ProviderCategory As Integer, ByVal MethodOfPayment As Byte, ByVal SpecialistID As Nullable(Of Integer),
                                                 ByVal ServiceDateFrom As Nullable(Of Date), ByVal ServiceDateTo As Nullable(Of Date), ByVal VoucherDateFrom As Nullable(Of Date), ByVal VoucherDateTo As Nullable(Of Date), ByVal Void As Byte, ByVal Export As Nullable(Of Byte), ByVal ExportForDirectDeposit As Nullable(Of Byte),
                                                 ByVal UserID As Nullable(Of Integer), ByVal Payee As Nullable(Of Byte), ByVal fixedPayments As Nullable(Of Byte), ByVal CheckNumberFrom As Nullable(Of Integer), ByVal CheckNumberTo As Nullable(Of Integer), ByVal DisplayPreviouslyPrintedChecks As Nullable(Of Byte),
                                                 ByVal WarrantNumber As String, ByVal DataSource As Byte, ByVal CheckDate As Nullable(Of Date), ByVal PreviouslyPrinted As Nullable(Of Integer), ByVal ProviderAddress As Byte, ByVal DuplicateRun As Nullable(Of Integer)) As List(Of String)

        ' The result is a two-item list: "True" or "False", then a duplicate code. The code is "1"
        ' from the reuse check, "2" from CheckDuplicate, or "" when nothing was found.
        Dim chkFound As String = ""
        Dim duplicateCode As String = ""
        Dim returnValue As New List(Of String)
        Dim db As New DatabaseUtilities(Entities.Connection)

        ' With PreventCheckNumberReuse set, any existing check in the same bank account numbered
        ' at or above CheckNumber counts as a clash. Example: if checks 100 to 150 exist,
        ' CheckNumber 120 gives "True","1" and 151 gives "False","".
        If Utilities.DefaultIfEmpty(db.GetSystemOption("PreventCheckNumberReuse"), 0) Then
            Dim existingItem As Check = (From e In Entities.Checks
                                         Where e.Number >= CheckNumber And e.BankAccountID = AccountID
                                         Select e).FirstOrDefault

            ' Boolean.ToString yields "True" or "False", the exact text the next line compares
            ' against and the caller receives.
            chkFound = (existingItem IsNot Nothing).ToString
            If chkFound = "True" Then
                duplicateCode = "1"
            End If
        Else
            ' Otherwise the CheckDuplicate import decides, with AccountID passed twice: as the
            ' filter's bank account and as the check's account. Calling .Value on the first result
            ' means the import must return a non-null first row, or this line throws.
            chkFound = (Entities.CheckDuplicate(DivisionID, BatchIDFrom, BatchIDTo, ControlNumberFrom, ControlNumberTo, VoucherIDFrom, VoucherIDTo, FamilyID, ChildID, ProgramID, ScheduleID, ProviderID, ProviderAPID, ProviderCategory, MethodOfPayment, SpecialistID, ServiceDateFrom, ServiceDateTo,
                                                                    VoucherDateFrom, VoucherDateTo, Void, Export, ExportForDirectDeposit, UserID, Payee, fixedPayments, AccountID, CheckNumberFrom, CheckNumberTo, DisplayPreviouslyPrintedChecks, WarrantNumber, DataSource, AccountID, CheckNumber, CheckDate, PreviouslyPrinted, ProviderAddress, DuplicateRun).FirstOrDefault.Value <> 0).ToString
            If chkFound = "True" Then
                duplicateCode = "2"
            End If
        End If

        returnValue.Add(chkFound)
        returnValue.Add(duplicateCode)
        Return returnValue

    End Function


    'version 2015.6001   Video 16        Time: 53:51
    Public Function ReturnColumnHeader(ByVal columnNumber As Nullable(Of Integer)) As String
        ' The option name is built by appending the column number, so 3 reads
        ' VoucherHistoryLabel3. An empty option gives "".
        Dim db As New DatabaseUtilities(Entities.Connection)
        Return Utilities.DefaultIfEmpty(db.GetSystemOption("VoucherHistoryLabel" & columnNumber), "")
    End Function

    'v 2015_2501 Video 14, Time 57:49
    Public Function ExportVoucherFormat() As Integer
        Dim db As New DatabaseUtilities(Entities.Connection)
        ' A missing VoucherExportFormat counts as 0, which Export handles in its Case Else
        ' concatenation layout.
        Return Utilities.DefaultIfEmpty(db.GetSystemOption("VoucherExportFormat"), 0)
    End Function

    'v 2015_2501 Video 14, Time 57:49
    Public Function ExportToFileOption() As Boolean
        Dim VoucherExportFormat As Integer = Me.ExportVoucherFormat
        ' Only formats 3 and 9 consult VoucherExportToFile, and every other format returns False
        ' without reading it.
        If VoucherExportFormat = 3 Or VoucherExportFormat = 9 Then
            Dim db As New DatabaseUtilities(CAREDataRepository.Entities.Connection)
            Return Utilities.DefaultIfEmpty(db.GetSystemOption("VoucherExportToFile"), False)
        Else
            Return False
        End If
    End Function

    'v 2015_2504 Video 11, Time 1:07:42
    Public Function CheckWritingOption() As Boolean
        Dim db As New DatabaseUtilities(Entities.Connection)
        ' An empty option falls back to 0, which converts to False, and any nonzero value converts
        ' to True. GEARSExportOption and VoucherFundingSourceTransferOption below follow the same
        ' rule.
        Return Utilities.DefaultIfEmpty(db.GetSystemOption("EnableCheckWriting"), 0)
    End Function

    'Version 2015_2602      Time: 33:02
    Public Function GEARSExportOption() As Boolean
        Dim db As New DatabaseUtilities(Entities.Connection)
        Return Utilities.DefaultIfEmpty(db.GetSystemOption("PaymentsIntoGEARSExport"), 0)
    End Function

    'Version 2015_2801      Time: 35:52
    Public Function VoucherFundingSourceTransferOption() As Boolean
        Dim db As New DatabaseUtilities(Entities.Connection)
        Return Utilities.DefaultIfEmpty(db.GetSystemOption("EnableVoucherFundingSourceTransfer"), 0)
    End Function

End Class

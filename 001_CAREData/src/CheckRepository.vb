' Guards provider payment (check) records with per-user rights, using Entity Framework queries and
' named stored procedures run through DatabaseUtilities. The constructor looks up the user's
' rights for the form name and builds the security validator that the gated methods consult.
' Create, New, Edit and Update all throw, so changes go through Delete, Void, Reconcile,
' ClearBulk, garnishment posting and the export procedures. Both export methods run a procedure
' and flatten each result row into one uppercased line.
Imports System.Data.SqlClient
Public Class CheckRepository
    Inherits SecureRecordRepository(Of Check)

    ''' <summary>
    ''' ObjectName must be set before FindObjectRights runs, and Rights before the validators are
    ''' built, because each step reads what the previous one set.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        Me.ObjectName = "VoucherHistoryForm"
        Me.CannotAddMessage = "You do not have permission to add a new provider payment history record."
        Me.CannotDeleteMessage = "You do not have permission to delete provider payment history records."
        Me.CannotEditMessage = "You do not have permission to edit provider payment history records."
        Me.CannotViewMessage = "You do not have permission to view provider payment history records."
        Me.Rights = Me.SecurityRepository.FindObjectRights(ObjectName)
        Me.SecurityValidations = New ModelValidation.SecurityValidator(Me.CAREDataRepository, Me.ObjectName, Me.Rights, "")
        Me.CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(Me.CAREDataRepository, Me.ObjectName, "")
        Me.Validators.Add(SecurityValidations)
        Me.Validators.Add(CustomPropertiesValidations)
    End Sub

    ''' <summary>
    ''' Create, New, Edit and Update each throw unconditionally, so no Check can be added or saved
    ''' through the inherited generic repository path.
    ''' </summary>
    Public Overrides Function Create(Check As Check) As Check
        Throw New Exception("Cannot add new payments to the provider payment history directly.  Please use the appropriate procedure.")
    End Function
    ''' <summary>
    ''' Deletes a range of checks in one procedure call, behind the same delete-rights gate as
    ''' Delete. The start and stop numbers go to sdelChecks unchanged, so the procedure decides what
    ''' a null bound means.
    ''' </summary>
    Public Function ClearBulk(startNum As Integer?, stopNum As Integer?) As Boolean
        If Not SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Dim paramList As New List(Of SqlParameter)
        paramList.Add(New SqlParameter("@cristartNum", startNum))
        paramList.Add(New SqlParameter("@cristopNum", stopNum))
        Dim dbUtilities As New DatabaseUtilities(Entities.Connection)
        Return dbUtilities.ExecuteProcedure("sdelChecks", paramList.ToArray)
    End Function

    ''' <summary>
    ''' Re-reads the record by ID through Find, so deleting also needs view rights, because Find
    ''' throws CannotViewException otherwise. The entity removed is the one this context returns for
    ''' that ID.
    ''' </summary>
    Public Overrides Function Delete(Check As Check) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            Dim found As Check = Find(Check.ID)
            Entities.DeleteObject(found)
            ' SaveChanges returns the number of entries written, which converts to True for any
            ' non-zero count.
            Return Entities.SaveChanges
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Edit(id As Integer) As Check
        Throw New Exception("Cannot add new payments to the provider payment history directly.  Please use the appropriate procedure.")
    End Function

    Public Overrides Function [New]() As Check
        Throw New Exception("Cannot add new payments to the provider payment history directly.  Please use the appropriate procedure.")
    End Function

    Public Overrides Function Update(Check As Check) As Check
        Throw New Exception("Cannot edit payments in the provider payment history directly.  Please use the appropriate procedure.")
    End Function

    ''' <summary>
    ''' An ID of 0 yields a fresh unsaved Check without querying. Any other ID yields the first
    ''' match, or Nothing when none exists. Without view rights both branches are skipped and the
    ''' method throws.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As Check
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            If id = 0 Then
                Return New Check
            Else
                Return Entities.Checks.Where(Function(s) s.ID = id).Select(Function(s) s).FirstOrDefault
            End If
        End If
        Throw New CannotViewException(CannotViewMessage)
    End Function

    Public Function ReturnList(checkNumberFrom As Integer?, checkNumberTo As Integer?, providerID As Integer?, bankAccountID As Integer, checkDateFrom As Date?, checkDateTo As Date?, checkDatePrintedFrom As Date?, checkDatePrintedTo As Date?, [void] As Byte, reconciled As Byte, dataSource As Byte) As List(Of CheckRegisterItem)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' providerID is passed eighth, after the printed-date range, not third as in this
            ' method's signature, and ReturnListTotals uses the same order. ToList runs the query
            ' now, inside the rights check.
            Return Entities.CheckRegisterList(checkNumberFrom, checkNumberTo, bankAccountID, checkDateFrom, checkDateTo, checkDatePrintedFrom, checkDatePrintedTo, providerID, [void], reconciled, dataSource).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function ReturnListTotals(checkNumberFrom As Integer?, checkNumberTo As Integer?, providerID As Integer?, bankAccountID As Integer, checkDateFrom As Date?, checkDateTo As Date?, checkDatePrintedFrom As Date?, checkDatePrintedTo As Date?, [void] As Byte, reconciled As Byte, dataSource As Byte) As CheckRegisterItemsTotals
        ' FirstOrDefault gives Nothing when the totals query yields no row, so callers must handle
        ' a missing totals object.
        Return Entities.CheckRegisterListTotals(checkNumberFrom, checkNumberTo, bankAccountID, checkDateFrom, checkDateTo, checkDatePrintedFrom, checkDatePrintedTo, providerID, [void], reconciled, dataSource).FirstOrDefault
    End Function

    ''' <summary>
    ''' Voiding is gated by delete rights, and the Boolean comes straight from CheckRegisterVoid.
    ''' </summary>
    Public Function Void(CheckID As Integer, dataSource As Byte) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            Return Entities.CheckRegisterVoid(CheckID, dataSource)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function Reconcile(CheckID As Integer, IsReconcile As Boolean, dataSource As Byte) As Boolean
        If SecurityValidations.HasDeleteRights(CannotViewMessage, 0) Then
            Return Entities.CheckRegisterReconcile(CheckID, IsReconcile, dataSource)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function Detail(CheckID As Integer, dataSource As Byte) As List(Of CheckRegisterDetailListItem)
        Return Entities.CheckRegisterDetailList(CheckID, dataSource).ToList
    End Function

    ''' <summary>
    ''' Only reads the account's stored next number and never advances it, so two callers asking
    ''' before a check is written get the same value. A null ID or an unknown account gives Nothing.
    ''' </summary>
    Public Function NextCheckNumber(bankAccountID As Integer?) As Integer?
        If IsNothing(bankAccountID) Then Return Nothing
        Dim accountInfo As BankAccount = Entities.BankAccounts.Where(Function(i) i.ID = bankAccountID).FirstOrDefault
        If accountInfo Is Nothing Then Return Nothing
        Return accountInfo.NextCheckNumber
    End Function

    ''' <summary>
    ''' Uses the connection of the CAREDataRepository built in the constructor rather than this
    ''' repository's own Entities. The returned field is converted to Boolean.
    ''' </summary>
    Public Function CheckDuplicateExport(paramList As List(Of SqlParameter)) As Boolean
        Dim dbUtilities As New DatabaseUtilities(CAREDataRepository.Entities.Connection)
        Return dbUtilities.ExecuteProcedureReturnField("sfrmVoucherHistory_Exported", paramList.ToArray)
    End Function

    Public Function Export(paramList As List(Of SqlParameter)) As List(Of String)
        Dim dbUtilities As New DatabaseUtilities(Entities.Connection)
        Dim paramListWithDate As New List(Of SqlParameter)
        paramListWithDate.AddRange(paramList)

        paramListWithDate.Add(New SqlParameter("@criInvoiceDate", DBNull.Value))
        Dim dsExportData As DataSet = dbUtilities.ExecuteProcedureReturnDataSet("spVoucherExport", paramListWithDate.ToArray)

        Dim dbUtil As New DatabaseUtilities(Entities.Connection)
        Dim ExportFormat As Integer = dbUtil.GetSystemOption("VoucherExportFormat")
        Dim arrLines As New List(Of String)
        ' Columns are joined with no separator, in result-set order, so the procedure's columns
        ' define the line layout. For example, a row of 'ab', 12 and NULL becomes 'AB12', because
        ' DBNull prints as an empty string.
        For Each drExport As DataRow In dsExportData.Tables(0).Rows
            Dim strRow As String = ""
            For Each drColumn As DataColumn In dsExportData.Tables(0).Columns
                strRow = strRow & drExport.Item(drColumn.ColumnName).ToString.ToUpper
            Next
            arrLines.Add(strRow)
        Next
        dsExportData.Dispose()

        Dim dbUtilSummary As New DatabaseUtilities(Entities.Connection)
        Dim sumReportFromOption As Boolean = dbUtilSummary.GetSystemOption("ExportFileSummaryReport")

        ' Rows are marked exported only after all lines are built, so an exception while reading
        ' the export data leaves nothing marked. A failure after this method returns finds the
        ' rows already marked.
        dbUtilities.ExecuteProcedure("supdAPLedger_Exported", paramList.ToArray)

        Return arrLines

    End Function

    Public Function CheckDuplicateGarnishment(paramList As List(Of SqlParameter)) As Boolean
        Dim dbUtilities As New DatabaseUtilities(Entities.Connection)
        Return dbUtilities.ExecuteProcedure("sfrmVoucherHistory_DuplicateProviderGarnishment", paramList.ToArray)
    End Function

    ''' <summary>
    ''' Posts garnishments for the current user's ID and reports success only when the procedure
    ''' result equals 0; a result of 1, for example, gives False.
    ''' </summary>
    Public Function PostGarnishment() As Boolean
        Dim paramList As New List(Of SqlParameter)
        paramList.Add(New SqlParameter("@criGarnishingUserID", CAREDataRepository.UserID))
        Dim dbUtilities As New DatabaseUtilities(Entities.Connection)
        Return dbUtilities.ExecuteProcedure("sinsAPLedger_ProviderGarnishment", paramList.ToArray) = 0
    End Function

    Public Function DirectDepositExport(paramList As List(Of SqlParameter)) As List(Of String)

        Dim dbUtilities As New DatabaseUtilities(Entities.Connection)

        ' Picks the procedure from the DirectDepositExportFormat option. Values 2, 3 and 4 select
        ' their own variants, while 1 and any other value, such as 0 or 7, use the plain
        ' procedure.
        Dim ddExportFormat As Integer = dbUtilities.GetSystemOption("DirectDepositExportFormat")
        Dim exportProcedureName As String = ""
        Select Case ddExportFormat
            Case 1
                exportProcedureName = "spVoucherExport_DirectDeposit"
            Case 2
                exportProcedureName = "spVoucherExport_DirectDeposit_ACH"
            Case 3
                exportProcedureName = "spVoucherExport_DirectDeposit_Bananas"
            Case 4
                exportProcedureName = "spVoucherExport_DirectDeposit_RenviZa"
            Case Else
                exportProcedureName = "spVoucherExport_DirectDeposit"
        End Select

        Dim dsExportData As DataSet = dbUtilities.ExecuteProcedureReturnDataSet(exportProcedureName, paramList.ToArray)

        Dim arrLines As New List(Of String)
        ' Rows are flattened exactly as in Export, but nothing is marked exported afterwards.
        For Each drExport As DataRow In dsExportData.Tables(0).Rows
            Dim strRow As String = ""
            For Each drColumn As DataColumn In dsExportData.Tables(0).Columns
                strRow = strRow & drExport.Item(drColumn.ColumnName).ToString.ToUpper
            Next
            arrLines.Add(strRow)
        Next
        dsExportData.Dispose()

        Return arrLines

    End Function

End Class

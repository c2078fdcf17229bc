' Stores, lists, voids and removes family fee history lines, with most operations gated by a
' security validator that the constructor builds from the rights found for one object name.
' Single-record methods (Create, Edit, Update, Delete, Find, New) work on the shared Entities
' context. List and FamilyList build an eager-loaded query, narrow it with optional filters and
' sort it by family name and dates before running it. Bulk work (Clear, Submit, the division
' lookup for voids) goes to stored procedures through DatabaseUtilities on the same connection,
' passing the current UserID. VoidTransaction chains GetDivision and ValidateDivision so a void
' runs only after a rights check on each division returned.
Imports CAREData.ModelValidation

Public Class FamilyFeeHistoryRepository

  Inherits SecureRecordRepository(Of FamilyFeeHistoryItem)

  ''' <summary>
  ''' Order matters: ObjectName must be set before FindObjectRights reads it, and Rights must be
  ''' filled before the SecurityValidator is built with it. Both validators are then added to the
  ''' base Validators collection, and the helper CAREDataRepository shares the same EntityData and
  ''' Username.
  ''' </summary>
  Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
    MyBase.New(EntityData, Username)

    CAREDataRepository = New CAREDataRepository(EntityData, Username)

    ObjectName = "FamilyFeeHistoryForm"
    CannotAddMessage = "You do not have permission to add a new family fee history record."
    CannotDeleteMessage = "You do not have permission to delete family fee history records."
    CannotEditMessage = "You do not have permission to edit family fee history records."
    CannotViewMessage = "You do not have permission to view family fee history records."

    Rights = SecurityRepository.FindObjectRights(ObjectName)

    SecurityValidations = New CAREData.ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
    CustomPropertiesValidations = New CAREData.ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")

    Validators.Add(SecurityValidations)
    Validators.Add(CustomPropertiesValidations)
  End Sub

  ''' <summary>
  ''' Checks add rights, then fills fields the caller does not control. The payment type is always
  ''' overwritten with the one whose Code is "05", and UserID is stamped from the repository. After
  ''' saving, the record is read back through Find, so the caller gets the stored row with Child,
  ''' RateType, CareTime and Program loaded rather than the object it passed in.
  ''' </summary>
  Public Overrides Function Create(familyFeeHistory As FamilyFeeHistoryItem) As FamilyFeeHistoryItem

    If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
      familyFeeHistory.PaymentTypeID = Entities.PaymentTypes.Where(Function(pt) pt.Code = "05").FirstOrDefault.ID
      ' A line added by hand is an invoice of its own, as the fee post makes its lines: the next InvoiceID, dated today.
      If familyFeeHistory.InvoiceID = 0 Then familyFeeHistory.InvoiceID = NextID("InvoiceID")
      ' An unset Date holds Date.MinValue, so this only replaces a date the caller never filled.
      ' An item arriving with InvoiceID 0 and no date gets both values, while one with InvoiceID
      ' 42 keeps 42.
      If familyFeeHistory.InvoiceDate = Date.MinValue Then familyFeeHistory.InvoiceDate = Today

      familyFeeHistory.UserID = UserID
      Entities.AddObject("FamilyFeeHistoryItems", familyFeeHistory)
      Entities.SaveChanges()
      Return Find(familyFeeHistory.ID)
    Else
      Throw New ModelValidationException(SecurityValidations.ErrorSummary)
    End If
  End Function

  ''' <summary>
  ''' Two checks run in turn: form-level delete rights, then CheckUserDataRestrictionRights for the
  ''' record's family. The record is reloaded by ID, so the FamilyID tested is the one stored in the
  ''' database, not whatever the passed object holds. The Integer from SaveChanges is returned as
  ''' Boolean, so any nonzero row count reads as True.
  ''' </summary>
  Public Overrides Function Delete(familyFeeHistory As FamilyFeeHistoryItem) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then

            Dim _FamilyFeeHistory = Find(familyFeeHistory.ID)
            If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, _FamilyFeeHistory.FamilyID) = True Then
                Entities.DeleteObject(_FamilyFeeHistory)
                Return Entities.SaveChanges()
            Else
                Throw New ModelValidationException("You do not have permission to delete this family.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
  End Function

  ''' <summary>
  ''' The query and its Include paths are built before the rights check, but nothing executes until
  ''' ToList, so a refused user causes no read. A Nothing familyID returns lines for all families,
  ''' sorted by primary last name, first name, StartDate and StopDate.
  ''' </summary>
  Public Overloads Function List(familyID As Nullable(Of Integer)) As List(Of FamilyFeeHistoryItem)

    Dim _FamilyFeeHistories = Entities.FamilyFeeHistoryItems.Include("Family").Include("Family.Division").Include("Child").Include("RateType").Include("CareTime").Include("Program")

    If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then

      If familyID.HasValue = True Then
        _FamilyFeeHistories = _FamilyFeeHistories.Where(Function(f) f.FamilyID = familyID)
      End If

      _FamilyFeeHistories = _FamilyFeeHistories.OrderBy(Function(ln) ln.Family.PrimaryLastName).ThenBy(Function(fn) fn.Family.PrimaryFirstName).ThenBy(Function(s) s.StartDate).ThenBy(Function(sd) sd.StopDate)

      Return _FamilyFeeHistories.ToList

    Else
      Throw New ModelValidationException(SecurityValidations.ErrorSummary)
    End If

  End Function


  ''' <summary>
  ''' Each filter applies only when its argument has a value, and all filters are combined with AND.
  ''' The date pair tests for overlap: a line is kept when it stops on or after startDate and starts
  ''' on or before stopDate. For a range of day 10 to day 20, a line running from day 5 to day 12 is
  ''' kept, but one running from day 21 to day 30 is dropped.
  ''' </summary>
  Public Overloads Function List(familyID As Nullable(Of Integer), childID As Nullable(Of Integer), divisionID As Nullable(Of Integer), programID As Nullable(Of Integer), specialistID As Nullable(Of Integer), startDate As Nullable(Of Date), stopDate As Nullable(Of Date)) As List(Of FamilyFeeHistoryItem)

    Dim _FamilyFeeHistories = Entities.FamilyFeeHistoryItems.Include("Family").Include("Family.Division").Include("Child").Include("RateType").Include("CareTime").Include("Program")

    If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then

      ' This system option picks the leading sort key applied further down, and it is read before
      ' any filtering.
      Dim _systemOption As Integer = CInt(Utilities.DefaultIfEmpty(New DatabaseUtilities(CType(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection)).GetSystemOption("FeeHistoryInvoiceLisitngOrder"), Nothing))

      If familyID.HasValue = True Then
        _FamilyFeeHistories = _FamilyFeeHistories.Where(Function(f) f.FamilyID = familyID)
      End If

      If childID.HasValue = True Then
        _FamilyFeeHistories = _FamilyFeeHistories.Where(Function(c) c.ChildID = childID)
      End If

      If divisionID.HasValue = True Then
        _FamilyFeeHistories = _FamilyFeeHistories.Where(Function(d) d.Family.DivisionID = divisionID)
      End If

      If programID.HasValue = True Then
        _FamilyFeeHistories = _FamilyFeeHistories.Where(Function(p) p.ProgramID = programID)
      End If

      If specialistID.HasValue = True Then

      End If

      If startDate.HasValue = True Then
        _FamilyFeeHistories = _FamilyFeeHistories.Where(Function(ffe) ffe.StopDate >= startDate)
      End If

      If stopDate.HasValue = True Then
          _FamilyFeeHistories = _FamilyFeeHistories.Where(Function(ff) ff.StartDate <= stopDate)
      End If

      ' Option 2 sorts by InvoiceDate first, option 1 by InvoiceID first, and any other value
      ' falls back to the name-and-date order of the single-argument List. Each branch keeps the
      ' name and date keys after the leading key, so lines that share an invoice still come out in
      ' family order.
      If _systemOption = 2 Then
        _FamilyFeeHistories = _FamilyFeeHistories.OrderBy(Function(ln) ln.InvoiceDate).ThenBy(Function(ln) ln.Family.PrimaryLastName).ThenBy(Function(fn) fn.Family.PrimaryFirstName).ThenBy(Function(s) s.StartDate).ThenBy(Function(sd) sd.StopDate)
      ElseIf _systemOption = 1 Then
        _FamilyFeeHistories = _FamilyFeeHistories.OrderBy(Function(ln) ln.InvoiceID).ThenBy(Function(ln) ln.Family.PrimaryLastName).ThenBy(Function(fn) fn.Family.PrimaryFirstName).ThenBy(Function(s) s.StartDate).ThenBy(Function(sd) sd.StopDate)
      Else
        _FamilyFeeHistories = _FamilyFeeHistories.OrderBy(Function(ln) ln.Family.PrimaryLastName).ThenBy(Function(fn) fn.Family.PrimaryFirstName).ThenBy(Function(s) s.StartDate).ThenBy(Function(sd) sd.StopDate)
      End If

      Return _FamilyFeeHistories.ToList

    Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function


  ''' <summary>
  ''' Only edit rights are checked here, but Find also requires view rights, so a user with edit
  ''' rights and no view rights is refused inside Find.
  ''' </summary>
  Public Overrides Function Edit(id As Integer) As FamilyFeeHistoryItem

    If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then

      Return Find(id)

    Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

  ''' <summary>
  ''' Returns an unsaved item after checking add rights; nothing enters the context until Create
  ''' adds it.
  ''' </summary>
  Public Overrides Function [New]() As FamilyFeeHistoryItem

    If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then

      Return New FamilyFeeHistoryItem
    Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

  ''' <summary>
  ''' Same as the parameterless New, with FamilyID preset so the new line belongs to that family.
  ''' </summary>
  Public Overloads Function [New](familyID As Integer) As FamilyFeeHistoryItem

    If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then

      Dim _FamilyFeeHistory As New FamilyFeeHistoryItem
      _FamilyFeeHistory.FamilyID = familyID

      Return _FamilyFeeHistory

    Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

  ''' <summary>
  ''' Saves whatever changes the context is already tracking and does not attach the passed item. It
  ''' therefore has an effect only for an item obtained from this repository's Entities, for example
  ''' through Edit or Find, and modified in place.
  ''' </summary>
  Public Overrides Function Update(familyFeeHistory As FamilyFeeHistoryItem) As FamilyFeeHistoryItem
    If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
      Entities.SaveChanges()
      Return familyFeeHistory
    Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

  ''' <summary>
  ''' An id of 0 yields a blank item without a query, and a nonzero id with no match yields Nothing
  ''' from FirstOrDefault. Family is not in this Include list, unlike the List queries.
  ''' </summary>
  Public Overrides Function Find(id As Integer) As FamilyFeeHistoryItem
    If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
      If id = 0 Then
        Return New FamilyFeeHistoryItem
      Else
        Return Entities.FamilyFeeHistoryItems.Include("Child").Include("RateType").Include("CareTime").Include("Program").FirstOrDefault(Function(s) s.ID = id)
      End If
    Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

  ''' <summary>
  ''' After the view check, the filters are passed in this exact order to the
  ''' FamilyFeeHistorySummary entity function, whose results are materialized into a list.
  ''' </summary>
  Public Function ReturnSummary(divisionID As Integer, familyID As Nullable(Of Integer), invoiceID As Nullable(Of Integer), startDate As Nullable(Of Date), stopDate As Nullable(Of Date), dataSource As Byte, balanceType As Byte, agencyID As Nullable(Of Integer), TransactionTypeID As Nullable(Of Integer), familyTerminatedStatus As Byte, blank As Boolean, programID As Nullable(Of Integer), specialistID As Nullable(Of Integer), void As Byte, providerID As Nullable(Of Integer), limitToProgram As Boolean, ReferenceNum As String, Optional skipPageCount As Nullable(Of Integer) = 0, Optional PageSize As Nullable(Of Integer) = 0) As List(Of FamilyFeeHistorySummaryItem)

    If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
      Return Entities.FamilyFeeHistorySummary(divisionID, familyID, invoiceID, startDate, stopDate, dataSource, balanceType, agencyID, TransactionTypeID, familyTerminatedStatus, blank, programID, specialistID, void, providerID, limitToProgram, ReferenceNum).ToList
    Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

  End Function

  ''' <summary>
  ''' Takes the same five keys as VoidTransaction and GetDivision: invoice ID, invoice date,
  ''' transaction type, void flag and data source. This lets a caller show the detail for the same
  ''' key set it may later void.
  ''' </summary>
  Public Function ReturnDetail(invoiceID As Nullable(Of Integer), invoiceDate As Nullable(Of Date), transactionTypeID As Nullable(Of Integer), void As Nullable(Of Boolean), dataSource As Nullable(Of Byte)) As List(Of FamilyFeeHistoryDetailItem)
    Return Entities.FamilyFeeHistoryDetail(invoiceID, invoiceDate, transactionTypeID, void, dataSource).ToList
  End Function

  ''' <summary>
  ''' Applies the same filters and name-and-date sort as the seven-argument List, then groups the
  ''' lines per family. Each group row carries the family ID, names and division name, the lines as
  ''' FeesByFamily, and the sum of Total as FeeTotal. No return type is declared, so callers receive
  ''' an Object holding a list of anonymous rows.
  ''' </summary>
  Public Function FamilyList(famID As Nullable(Of Integer), childID As Nullable(Of Integer), divisionID As Nullable(Of Integer), programID As Nullable(Of Integer), specialistID As Nullable(Of Integer), startDate As Nullable(Of Date), stopDate As Nullable(Of Date))

    Dim _FamilyFeeHistories = Entities.FamilyFeeHistoryItems.Include("Family").Include("Family.Division").Include("Child").Include("RateType").Include("CareTime").Include("Program")

    If famID.HasValue = True Then
      _FamilyFeeHistories = _FamilyFeeHistories.Where(Function(f) f.FamilyID = famID)
    End If

    If childID.HasValue = True Then
      _FamilyFeeHistories = _FamilyFeeHistories.Where(Function(c) c.ChildID = childID)
    End If

    If divisionID.HasValue = True Then
      _FamilyFeeHistories = _FamilyFeeHistories.Where(Function(d) d.Family.DivisionID = divisionID)
    End If

    If programID.HasValue = True Then
      _FamilyFeeHistories = _FamilyFeeHistories.Where(Function(p) p.ProgramID = programID)
    End If

    If specialistID.HasValue = True Then

    End If

    If startDate.HasValue = True Then
      _FamilyFeeHistories = _FamilyFeeHistories.Where(Function(ffe) ffe.StopDate >= startDate)
    End If

    If stopDate.HasValue = True Then
      _FamilyFeeHistories = _FamilyFeeHistories.Where(Function(ff) ff.StartDate <= stopDate)
    End If

    'build query results
    _FamilyFeeHistories = _FamilyFeeHistories.OrderBy(Function(ln) ln.Family.PrimaryLastName).ThenBy(Function(fn) fn.Family.PrimaryFirstName).ThenBy(Function(s) s.StartDate).ThenBy(Function(sd) sd.StopDate)

    'return formatted query results
    Return (From fee In _FamilyFeeHistories
            Group By FamilyID = fee.FamilyID, FamilyFirstName = fee.Family.PrimaryFirstName, FamilyLastName = fee.Family.PrimaryLastName, DivisionName = fee.Family.Division.Name
            Into FeesByFamily = Group, FeeTotal = Sum(fee.Total)).
            ToList
  End Function

  Public Function Clear(familyID As Nullable(Of Integer), childID As Nullable(Of Integer), divisionID As Nullable(Of Integer), programID As Nullable(Of Integer), specialistID As Nullable(Of Integer), startDate As Nullable(Of Date), stopDate As Nullable(Of Date)) As Boolean

    ' A VB array declared with 7 has an upper bound of 7, giving eight slots, 0 through 7, one for
    ' each parameter set below.
    Dim _sqlParameters(7) As System.Data.SqlClient.SqlParameter

    _sqlParameters(0) = New SqlClient.SqlParameter("@criFamilyID", familyID)
    _sqlParameters(1) = New SqlClient.SqlParameter("@criChildID", childID)
    _sqlParameters(2) = New SqlClient.SqlParameter("@criDivisionID", divisionID)
    _sqlParameters(3) = New SqlClient.SqlParameter("@criProgramID", programID)
    _sqlParameters(4) = New SqlClient.SqlParameter("@criSpecialistID", specialistID)
    _sqlParameters(5) = New SqlClient.SqlParameter("@criStartDate", startDate)
    _sqlParameters(6) = New SqlClient.SqlParameter("@criStopDate", stopDate)
    _sqlParameters(7) = New SqlClient.SqlParameter("@criUserID", UserID)

    Return (New DatabaseUtilities(CType(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))).ExecuteProcedure("sfrmFamilyFeeHistory_Clear", _sqlParameters)

  End Function

  ''' <summary>
  ''' Sends the same eight parameters as Clear, including the current UserID, to a different
  ''' procedure, and returns the Boolean that ExecuteProcedure reports.
  ''' </summary>
  Public Function Submit(familyID As Nullable(Of Integer), childID As Nullable(Of Integer), divisionID As Nullable(Of Integer), programID As Nullable(Of Integer), specialistID As Nullable(Of Integer), startDate As Nullable(Of Date), stopDate As Nullable(Of Date)) As Boolean

    Dim _sqlParameters(7) As System.Data.SqlClient.SqlParameter

    _sqlParameters(0) = New SqlClient.SqlParameter("@criFamilyID", familyID)
    _sqlParameters(1) = New SqlClient.SqlParameter("@criChildID", childID)
    _sqlParameters(2) = New SqlClient.SqlParameter("@criDivisionID", divisionID)
    _sqlParameters(3) = New SqlClient.SqlParameter("@criProgramID", programID)
    _sqlParameters(4) = New SqlClient.SqlParameter("@criSpecialistID", specialistID)
    _sqlParameters(5) = New SqlClient.SqlParameter("@criStartDate", startDate)
    _sqlParameters(6) = New SqlClient.SqlParameter("@criStopDate", stopDate)
    _sqlParameters(7) = New SqlClient.SqlParameter("@criUserID", UserID)

    Return (New DatabaseUtilities(CType(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))).ExecuteProcedure("spAR_InsertFee", _sqlParameters)

  End Function

  ''' <summary>
  ''' A Nothing, zero or negative ID returns "" without a query. An unknown positive ID also gives
  ''' "", because FirstOrDefault yields Nothing and the If operator substitutes the fallback. A
  ''' found family returns its first and last name joined by a space.
  ''' </summary>
  Public Function FamilyName(familyID As Nullable(Of Integer)) As String

    If (If(familyID IsNot Nothing, (familyID > 0), False)) Then
      Return If(Entities.Families.Where(Function(f) f.ID = familyID).
                          Select(Function(f) f.PrimaryFirstName & " " & f.PrimaryLastName).
                          FirstOrDefault, "")
    Else
      Return ""
    End If

  End Function

  ''' <summary>
  ''' Steps run in this order: delete rights, the list of divisions the void would touch, a rights
  ''' check for each of those divisions, and only then the entity function that performs the void
  ''' with UserID. The Integer that function returns is passed back unchanged.
  ''' </summary>
  Public Function VoidTransaction(invoiceID As Nullable(Of Integer), invoiceDate As Nullable(Of Date), transactionTypeID As Nullable(Of Integer), void As Nullable(Of Boolean), dataSource As Nullable(Of Byte)) As Integer

    If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
      Dim divisionIDs As List(Of Integer) = GetDivision(invoiceID, invoiceDate, transactionTypeID, void, dataSource)
      If ValidateDivision(divisionIDs, "Delete") Then
        Return Entities.FamilyFeeHistory_Void(invoiceID, invoiceDate, transactionTypeID, void, dataSource, UserID)
      Else
        Throw New ModelValidationException("You do not have permission to void data for families outside of your division.")
      End If
    Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

  End Function

  ''' <summary>
  ''' SQL parameters are bound by name, so listing DataSource before Void does not matter. Only the
  ''' first table of the dataset is read, and each row's DivisionID is converted with CInt. An empty
  ''' result gives an empty list.
  ''' </summary>
  Public Function GetDivision(invoiceID As Nullable(Of Integer), invoiceDate As Nullable(Of Date), transactionTypeID As Nullable(Of Integer), void As Nullable(Of Boolean), dataSource As Nullable(Of Byte)) As List(Of Integer)
    Dim sqlParameters As New List(Of SqlClient.SqlParameter)
    sqlParameters.Add(New SqlClient.SqlParameter("@criInvoiceID", invoiceID))
    sqlParameters.Add(New SqlClient.SqlParameter("@criInvoiceDate", invoiceDate))
    sqlParameters.Add(New SqlClient.SqlParameter("@criTransactionTypeID", transactionTypeID))
    sqlParameters.Add(New SqlClient.SqlParameter("@criDataSource", dataSource))
    sqlParameters.Add(New SqlClient.SqlParameter("@criVoid", void))

    Dim data = (New DatabaseUtilities(CType(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))).ExecuteProcedureReturnDataSet("sfrmFamilyFeeHistory_VoidDivisionList", sqlParameters.ToArray)
    Dim divisionIDs As New List(Of Integer)
    For Each dataRow As DataRow In data.Tables(0).Rows
      divisionIDs.Add(CInt(dataRow.Item("DivisionID")))
    Next
    Return divisionIDs
  End Function
  ''' <summary>
  ''' Starts at True and ANDs in each division's result. VB's And does not short-circuit, so
  ''' CheckDivisionRights runs for every ID even after one fails. For example, results of True,
  ''' False and True give False, while an empty list returns True.
  ''' </summary>
  Public Function ValidateDivision(divisionIDs As List(Of Integer), action As String) As Boolean
    Dim ok = True
    For Each id As Integer In divisionIDs
      ok = ok And SecurityValidations.CheckDivisionRights(UserID, id, action)
    Next
    Return ok
  End Function

  Function getRemittance_SELVITOR() As List(Of FamilyFeeStatement_SELVITOR_Item)

    ' Materializes every row returned by the statement entity function for this format.
    Return Entities.GetFamilyFeeStatement_SELVITOR.ToList

  End Function

  Function getRemittance_QUAVIMEX(format As Integer) As String

    ' Returns the first value the entity function yields for the given format, or Nothing if it
    ' yields none.
    Return Entities.GetFamilyFeeStatement_QUAVIMEX(format).FirstOrDefault

  End Function

  Function DefaultStatementAsOfDate() As Date

    ' Always returns the current date and does not read any system option. The last-transaction
    ' choice is read separately by DefaultStatementAsOfToLastTransaction.
    Return Today

  End Function

  Function SaveReport_SELVITOR(remarksSection As String, tearOffComment As String, remittanceName As String, remittanceAddress As String, remittanceCity As String, remittanceState As String, remittanceZip As String, remittanceInstructions As String) As Integer
    ' Passes the eight statement fields to the entity function in this order and returns the
    ' Integer it yields.
    Return Entities.FamilyFeeStatement_SELVITOR(remarksSection, tearOffComment, remittanceName, remittanceAddress, remittanceCity, remittanceState, remittanceZip, remittanceInstructions)

  End Function

  Function SaveReport_QUAVIMEX(format As Integer, comments As String) As Integer
    Return Entities.FamilyFeeStatement_QUAVIMEX(format, comments)

  End Function

  Function AccountingClosingDateOption() As Date

    ' The option value goes through DefaultIfEmpty first and is then converted with CDate, so the
    ' result is whatever date that conversion produces.
    Return CDate(Utilities.DefaultIfEmpty((New DatabaseUtilities(CType(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))).GetSystemOption("AccountClosingDate"), Nothing))

  End Function
  Function DefaultStatementAsOfToLastTransaction() As Integer

    ' Converts the option with CInt after DefaultIfEmpty, in the same way the listing-order option
    ' is read in List.
    Return CInt(Utilities.DefaultIfEmpty((New DatabaseUtilities(CType(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))).GetSystemOption("FamilyFeeStatementAsOfDefaultToLastTransaction"), Nothing))

  End Function
  Function FeeStatementFormat() As Integer

    ' Reads the statement format option as an Integer. Its value is what callers pass as format to
    ' the format-specific statement methods.
    Return CInt(Utilities.DefaultIfEmpty((New DatabaseUtilities(CType(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))).GetSystemOption("FamilyFeeStatement"), Nothing))

  End Function

End Class

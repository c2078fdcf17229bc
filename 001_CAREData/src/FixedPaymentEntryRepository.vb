' Manages fixed provider payment results, wrapping each operation in layered permission checks
' before it touches the Entity Framework context or calls a stored procedure. The constructor
' loads the rights for the form's object name and registers a security validator and a
' custom-properties validator, which the permission-checking methods rely on. Create, Update,
' Delete, Calculate and Submit first resolve the child's family. They then test the family data
' restriction, the provider data restriction and the general add, edit or delete right, and throw
' ModelValidationException at the first failure; ClearAttendance stops after the two restriction
' checks. Calculate and Submit also require ValidateDivision to pass. Results for the current user
' are read back through a shared compiled query in ReturnDetail.
Imports System.Data.Entity.Core.Objects
Imports System.Data.SqlClient
Imports System.Linq.Expressions
Imports CAREData.ModelValidation

Public Class FixedPaymentEntryRepository
	Inherits SecureRecordRepository(Of [FixedPaymentResult])

	Public SecurityRightRepository As SecurityRightRepository

	''' <summary>
	''' ObjectName must be assigned before FindObjectRights runs, because rights are looked up by
	''' that name. Both validators are built from those rights and only then added to Validators.
	''' The CAREDataRepository shares this instance's context and user name.
	''' </summary>
	Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
		MyBase.New(EntityData, Username)
		CAREDataRepository = New CAREDataRepository(EntityData, Username)

		ObjectName = "FixedPaymentEntryForm"
		CannotAddMessage = "You do not have permission to add a new fixed provider payment entry record."
		CannotDeleteMessage = "You do not have permission to delete fixed provider payment entry records."
		CannotEditMessage = "You do not have permission to edit fixed provider payment entry records."
		CannotViewMessage = "You do not have permission to view fixed provider payment entry records."

		Rights = SecurityRepository.FindObjectRights(ObjectName)
		SecurityValidations = New CAREData.ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
		CustomPropertiesValidations = New CustomPropertiesValidator(CAREDataRepository, ObjectName, "")

		Validators.Add(SecurityValidations)
		Validators.Add(CustomPropertiesValidations)
	End Sub

	''' <summary>
	''' The family ID comes from the child as currently stored in the database, not from the
	''' incoming record, so a family change saved on the Child tab is honoured; if no child matches,
	''' FirstOrDefault yields the type's default. The family restriction (type 0) is tested before
	''' the provider restriction (type 1) and the add right, and the first failing check decides the
	''' exception message.
	''' </summary>
	Public Overrides Function Create(ByVal fixedPaymentResult As FixedPaymentResult) As FixedPaymentResult
        ' Account for edits made on the Child tab (e.g. FamilyID)
        UserFamilyID = (From e As Child In Entities.Children Where e.ID = fixedPaymentResult.ChildID Select e.FamilyID).FirstOrDefault

		' DefaultIfEmpty is given 0 as the fallback for the provider, and that value is what
		' restriction type 1 checks.
		UserProviderID = DefaultIfEmpty(fixedPaymentResult.ProviderID, 0)

        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID) Then
            If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 1, UserProviderID) Then
                If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
                    ' The record is attached and saved only after all three checks pass, and the
                    ' same instance is handed back to the caller.
                    Entities.AddToFixedPaymentResults(fixedPaymentResult)
                    SaveChanges()
                    Return fixedPaymentResult
                Else
                    Throw New ModelValidationException(SecurityValidations.ErrorSummary)
                End If
            Else
                Throw New ModelValidationException("You do not have permission to add this provider.")
            End If
        Else
            Throw New ModelValidationException("You do not have permission to add this family.")
        End If
    End Function

	''' <summary>
	''' Runs the same family, provider and right checks as Create, with the Delete action.
	''' </summary>
	Public Overrides Function Delete(ByVal fixedPaymentResult As FixedPaymentResult) As Boolean
        ' Account for edits made on the Child tab (e.g. FamilyID)
        UserFamilyID = (From e As Child In Entities.Children Where e.ID = fixedPaymentResult.ChildID Select e.FamilyID).FirstOrDefault

		UserProviderID = DefaultIfEmpty(fixedPaymentResult.ProviderID, 0)

        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID) Then
            If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 1, UserProviderID) Then
                If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
                    ' The record is re-read through Find, so deleting also needs the view right
                    ' and works on the context's tracked copy rather than the caller's object; a
                    ' nonzero ID with no stored row returns False.
                    Dim deletefixedPaymentResult = Find(fixedPaymentResult.ID)
                    If deletefixedPaymentResult Is Nothing Then Return False
                    Entities.DeleteObject(deletefixedPaymentResult)
                    ' True when SaveChanges reports at least one affected entry.
                    Return Entities.SaveChanges <> 0
                Else
                    Throw New ModelValidationException(SecurityValidations.ErrorSummary)
                End If
            Else
                Throw New ModelValidationException("You do not have permission to delete this provider.")
            End If
        Else
            Throw New ModelValidationException("You do not have permission to delete this family.")
        End If
    End Function

	''' <summary>
	''' Loading for editing needs the edit right here and then the view right, because Find checks
	''' its own.
	''' </summary>
	Public Overrides Function Edit(ByVal id As Integer) As FixedPaymentResult
		If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
			Return Find(id)
		Else
			Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
		End If
	End Function

	''' <summary>
	''' Returns a blank entity that is not added to the context; Create does that later.
	''' </summary>
	Public Overrides Function [New]() As FixedPaymentResult
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New FixedPaymentResult
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

	''' <summary>
	''' The argument is never attached here, so SaveChanges writes only changes on an object already
	''' tracked by Entities, such as one obtained through Edit or Find on this repository.
	''' </summary>
	Public Overrides Function Update(ByVal fixedPaymentResult As FixedPaymentResult) As FixedPaymentResult
        ' Account for edits made on the Child tab (e.g. FamilyID)
        UserFamilyID = (From e As Child In Entities.Children Where e.ID = fixedPaymentResult.ChildID Select e.FamilyID).FirstOrDefault

		UserProviderID = DefaultIfEmpty(fixedPaymentResult.ProviderID, 0)

        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID) Then
            If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 1, UserProviderID) Then
                If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
                    Entities.SaveChanges()
                    Return fixedPaymentResult
                Else
                    Throw New ModelValidationException(SecurityValidations.ErrorSummary)
                End If
            Else
                Throw New ModelValidationException("You do not have permission to edit this provider.")
            End If
        Else
            Throw New ModelValidationException("You do not have permission to edit this family.")
        End If
    End Function

	''' <summary>
	''' ID 0 stands for a new record and yields a fresh unsaved entity without a query, while any
	''' other ID with no match yields Nothing. Failing the view right raises CannotViewException
	''' rather than ModelValidationException.
	''' </summary>
	Public Overrides Function Find(ByVal id As Integer) As FixedPaymentResult
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            If id = 0 Then
                Return New FixedPaymentResult
            Else
                Return (From s In Entities.FixedPaymentResults Where s.ID = id Select s).FirstOrDefault
            End If
        Else
            Throw New CannotViewException(CannotViewMessage)
        End If
    End Function

	Public Function Calculate(ByVal userID As Integer?, ByVal providerID As Integer?, ByVal childID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?) As Boolean
		UserFamilyID = (From e As Child In Entities.Children Where e.ID = childID Select e.FamilyID).FirstOrDefault

		If SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, "Edit", 0, UserFamilyID) Then
			If SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, "Edit", 1, providerID.GetValueOrDefault()) Then
				If SecurityValidations.HasEditRights("You do not have permission to calculate provider payments.", 0) Then
					If ValidateDivision(childID, providerID, startDate, stopDate, "Schedule") Then
                        ' Execute stored procedure spCalc_FixedPayments
                        Dim ProcedureParams(5) As SqlParameter
                        ' VB array declarations give the upper index, so ProcedureParams(5) holds
                        ' six parameters, indexes 0 to 5.
                        ProcedureParams(0) = New SqlParameter("@criUserID", Me.UserID)
                        ' IIf sends 0 in place of a null provider or child ID; the dates go
                        ' through unchanged, nulls included.
                        ProcedureParams(1) = New SqlParameter("@criProviderID", IIf(providerID.HasValue = False, 0, providerID))
                        ProcedureParams(2) = New SqlParameter("@criChildID", IIf(childID.HasValue = False, 0, childID))
                        ProcedureParams(3) = New SqlParameter("@criStartDate", startDate)
                        ProcedureParams(4) = New SqlParameter("@criStopDate", stopDate)
                        ProcedureParams(5) = New SqlParameter("@criDebug", 0)
                        Dim DatabaseUtils As New DatabaseUtilities(CType(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
                        ' The calculation counts as successful only when ExecuteProcedure returns
                        ' 0.
                        Return DatabaseUtils.ExecuteProcedure("spCalc_FixedPayments", ProcedureParams) = 0
                    Else
						Throw New CAREData.ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
					End If
				Else
					Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
				End If
			Else
				Throw New CAREData.ModelValidation.ModelValidationException("You do not have permission to calculate this provider.")
			End If
		Else
			Throw New CAREData.ModelValidation.ModelValidationException("You do not have permission to calculate this family.")
		End If
	End Function

	''' <summary>
	''' Checks without a division or program by passing 0 for both.
	''' </summary>
	Public Overloads Function CheckDuplicatePayment(providerID As Integer, childID As Integer, startDate As Date, stopDate As Date) As Byte
		' Default divisionID and programID
		Return CheckDuplicatePayment(0, providerID, childID, 0, startDate, stopDate)
	End Function

	''' <summary>
	''' Runs on the connection of the CAREDataRepository built in the constructor. The procedure's
	''' result is narrowed with CByte, so a value outside 0 to 255 raises OverflowException.
	''' </summary>
	Public Overloads Function CheckDuplicatePayment(divisionID As Integer, providerID As Integer, childID As Integer, programID As Integer, startDate As Date, stopDate As Date) As Byte
		Dim ProcedureParams As New List(Of SqlParameter)()
		ProcedureParams.Add(New SqlParameter("@criProviderID", providerID))
		ProcedureParams.Add(New SqlParameter("@criChildID", childID))
		ProcedureParams.Add(New SqlParameter("@criStartDate", startDate))
		ProcedureParams.Add(New SqlParameter("@criStopDate", stopDate))
		ProcedureParams.Add(New SqlParameter("@criDivisionID", divisionID))
		ProcedureParams.Add(New SqlParameter("@criProgramID", programID))

		Dim DatabaseUtilities As New DatabaseUtilities(CType(CAREDataRepository.Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
		Return CByte(DatabaseUtilities.ExecuteProcedure("sfrmFixedPaymentEntry_DuplicatePayment", True, ProcedureParams.ToArray))
	End Function

	''' <summary>
	''' Clears for the repository's current user.
	''' </summary>
	Public Function Clear() As Boolean
		Return Clear(UserID)
	End Function

	''' <summary>
	''' Success means the procedure returned 0, the same convention as Calculate.
	''' </summary>
	Public Function Clear(ByVal userID As Integer) As Boolean
		' Execute stored procedure sfrmFixedPaymentEntry_ClearResults
		Dim ProcedureParams(0) As SqlParameter
		ProcedureParams(0) = New SqlParameter("@criUserID", userID)
		Dim DatabaseUtilities As New DatabaseUtilities(CType(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
		Return DatabaseUtilities.ExecuteProcedure("sfrmFixedPaymentEntry_ClearResults", ProcedureParams) = 0
	End Function

    ''' <summary>
    ''' The family and provider data restrictions are checked for Delete before
    ''' sfrmFixedPaymentEntry_ClearPayments runs. Null IDs are sent as 0 and the dates are passed as
    ''' given.
    ''' </summary>
    Public Function ClearAttendance(ProviderID As Integer?, ChildID As Integer?, StartDate As Date?, StopDate As Date?) As Boolean
        UserFamilyID = (From e As Child In Entities.Children Where e.ID = ChildID Select e.FamilyID).FirstOrDefault

        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID) Then
            If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 1, ProviderID.GetValueOrDefault()) Then
                ' Execute stored procedure sfrmFixedPaymentEntry_ClearPayments
                Dim ProcedureParams(3) As SqlParameter
                ProcedureParams(0) = New SqlParameter("@criProviderID", IIf(ProviderID.HasValue = False, 0, ProviderID))
                ProcedureParams(1) = New SqlParameter("@criChildID", IIf(ChildID.HasValue = False, 0, ChildID))
                ProcedureParams(2) = New SqlParameter("@criStartDate", StartDate)
                ProcedureParams(3) = New SqlParameter("@criStopDate", StopDate)
                Dim DatabaseUtils As New DatabaseUtilities(CType(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
                ' Unlike Clear and Calculate, the result is read with CBool, so any nonzero return
                ' gives True and 0 gives False.
                Return CBool(DatabaseUtils.ExecuteProcedure("sfrmFixedPaymentEntry_ClearPayments", ProcedureParams))
            Else
                Throw New CAREData.ModelValidation.ModelValidationException("You do not have permission to delete this provider.")
            End If
        Else
            Throw New CAREData.ModelValidation.ModelValidationException("You do not have permission to delete this family.")
        End If
    End Function

    ''' <summary>
    ''' Shared by all instances and compiled on first use by Compile_ListDetail, so the LINQ
    ''' translation happens once per application domain rather than on every call.
    ''' </summary>
    Private Shared _DetailList_Compiled As Func(Of CAREEntities, Integer, Integer, Integer, Date?, Date?, IQueryable(Of FixedPaymentResult)) = Nothing
	''' <summary>
	''' Must run before _DetailList_Compiled is invoked, and does nothing once the delegate exists.
	''' </summary>
	Private Sub Compile_ListDetail()
		If _DetailList_Compiled Is Nothing Then
			' Provider 0 or child 0 matches every provider or child, and rows are always
			' restricted to the given user. A row is kept when its date range overlaps the
			' requested one: a row from 1 to 10 March with criteria 5 to 20 March passes, because
			' 1 <= 20 and 10 >= 5. The Include calls load the related navigation entities with
			' each row.
			_DetailList_Compiled = CompiledQuery.Compile(
				Function(ctx As CAREEntities, userID As Integer, providerID As Integer, childID As Integer, StartDate As Date?, StopDate As Date?) _
				(From ppe In ctx.FixedPaymentResults.Include("User").Include("Family").Include("Child").Include("Provider").Include("Program").Include("RateType").Include("PaymentType")
				 Where (ppe.Provider.ID = providerID Or providerID = 0) And
				 (ppe.Child.ID = childID Or childID = 0) And
				 ppe.User.ID = userID And
				 ppe.StartDate <= StopDate And
				 ppe.StopDate >= StartDate
				 Order By ppe.ProviderID, ppe.ChildID, ppe.StartDate))
		End If
	End Sub

	''' <summary>
	''' All four criteria must be present and both IDs non-negative; otherwise an empty list is
	''' returned without touching the database. Passing 0 for the provider or child widens the
	''' search to all of them, and only results belonging to the current UserID come back.
	''' </summary>
	Public Function ReturnDetail(ByVal providerID As Integer?, ByVal childID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?) As List(Of FixedPaymentResult)
        ' Return nothing if nothing is passed as criteria
        If (providerID IsNot Nothing) AndAlso providerID >= 0 AndAlso (childID IsNot Nothing) AndAlso childID >= 0 AndAlso (startDate IsNot Nothing) AndAlso (stopDate IsNot Nothing) Then
            Compile_ListDetail()
            ' ToList runs the query at once, so the returned list is fully loaded.
            Return _DetailList_Compiled.Invoke(Entities, UserID, providerID, childID, startDate, stopDate).ToList
        Else
            Return New List(Of FixedPaymentResult)
        End If
    End Function

	''' <summary>
	''' Uses the Edit data restrictions but the add right. It then runs a Payment-mode division
	''' check and a Required check on the control number, in that order, and the first failure
	''' throws. As in Create, the family comes from the stored child record.
	''' </summary>
	Public Function Submit(ByVal providerID As Integer, ByVal childID As Integer, ByVal startDate As Date, ByVal stopDate As Date, ByVal controlNumber As String) As Boolean
        ' Account for edits made on the Child tab (e.g. FamilyID)
        UserFamilyID = (From e As Child In Entities.Children Where e.ID = childID Select e.FamilyID).FirstOrDefault
		UserProviderID = DefaultIfEmpty(providerID, 0)

        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID) Then
            If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 1, UserProviderID) Then
                If SecurityValidations.HasAddRights("You do not have permission to submit provider payments.", 0) Then
                    If ValidateDivision(childID, providerID, startDate, stopDate, "Payment") Then
                        If CustomPropertiesValidations.ValidateField("ControlNumber", controlNumber, "Required") Then
                            ' Execute stored procedure spSubmit_FixedPayments
                            Dim ProcedureParams(6) As SqlParameter
                            ' DefaultIfEmpty is given DBNull.Value as the fallback for the control
                            ' number.
                            ProcedureParams(0) = New SqlParameter("@criControlNumber", DefaultIfEmpty(controlNumber, DBNull.Value))
                            ProcedureParams(1) = New SqlParameter("@criProviderID", IIf(providerID = 0, 0, providerID))
                            ProcedureParams(2) = New SqlParameter("@criChildID", IIf(childID = 0, 0, childID))
                            ProcedureParams(3) = New SqlParameter("@criStartDate", startDate)
                            ProcedureParams(4) = New SqlParameter("@criStopDate", stopDate)
                            ProcedureParams(5) = New SqlParameter("@criUserID", UserID)
                            ProcedureParams(6) = New SqlParameter("@criDebug", 0)
                            Dim DatabaseUtilities As New DatabaseUtilities(CType(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
                            ' CBool turns any nonzero procedure result into True and 0 into False.
                            Return CBool(DatabaseUtilities.ExecuteProcedure("spSubmit_FixedPayments", ProcedureParams))
                        Else
                            Throw New CAREData.ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                        End If


                    Else
                        Throw New CAREData.ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
                    End If
                Else
                    Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
                End If
            Else
                Throw New CAREData.ModelValidation.ModelValidationException("You do not have permission to submit this provider.")
            End If
        Else
            Throw New CAREData.ModelValidation.ModelValidationException("You do not have permission to submit this family.")
        End If
    End Function

    ''' <summary>
    ''' Short form for a child alone: provider 0, no dates and Schedule mode.
    ''' </summary>
    Public Overloads Function ValidateDivision(ByVal childID As Integer?) As Boolean
        Return ValidateDivision(childID, 0, Nothing, Nothing, "Schedule")
    End Function

    ''' <summary>
    ''' Missing IDs fall back to 0, missing dates to DBNull.Value and a missing mode to Schedule,
    ''' and the current UserID is always sent. Calculate passes Schedule and Submit passes Payment.
    ''' </summary>
    Public Overloads Function ValidateDivision(ByVal childID As Integer?, ByVal providerID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?, ByVal validationType As String) As Boolean
        ' Execute stored procedure sfrmFixedPaymentEntry_ValidateDivision
        Dim ProcedureParams As New List(Of SqlParameter)
        ProcedureParams.Add(New SqlParameter("@criChildID", DefaultIfEmpty(childID, 0)))
        ProcedureParams.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(providerID, 0)))
        ProcedureParams.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(startDate, DBNull.Value)))
        ProcedureParams.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(stopDate, DBNull.Value)))
        ProcedureParams.Add(New SqlParameter("@criScheduleOrPayment", DefaultIfEmpty(validationType, "Schedule")))
        ProcedureParams.Add(New SqlParameter("@criUserID", UserID))
        Dim DatabaseUtilities As New DatabaseUtilities(CType(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
        ' Only a result of exactly 1 counts as valid; 0 or any other value returns False.
        If DatabaseUtilities.ExecuteProcedure("sfrmFixedPaymentEntry_ValidateDivision", True, ProcedureParams.ToArray) = 1 Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Calls the PPEntry_ValidateCalculationDates function import with 0 as its first and last
    ''' arguments. It returns TSEPreventDate from the first row, or 0 when no row comes back.
    ''' </summary>
    Public Function ValidateFuturePayment(ByVal childID As Integer, ByVal providerID As Integer, ByVal startDate As Date, ByVal stopDate As Date) As Integer
        Dim TSEPreventDate As sfrmTimeSheetEntry_ValidateCalculationDates_Result = Entities.PPEntry_ValidateCalculationDates(0, startDate, stopDate, childID, providerID, 0).FirstOrDefault
        If TSEPreventDate Is Nothing Then
            Return 0
        Else
            Return TSEPreventDate.TSEPreventDate
        End If
    End Function

    ''' <summary>
    ''' Reads the TimeSheetEntryDuplicateValidation system option, with 0 given to DefaultIfEmpty as
    ''' the fallback.
    ''' </summary>
    Public Function DuplicatePaymentOpt() As Integer
        Dim DatabaseUtilities As New DatabaseUtilities(CType(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
        Return DefaultIfEmpty(DatabaseUtilities.GetSystemOption("TimeSheetEntryDuplicateValidation"), 0)
    End Function

    ''' <summary>
    ''' The AutofillTimeSheetControlNumber option is returned as a Boolean, so the fallback 0
    ''' converts to False.
    ''' </summary>
    Public Function GetAutoPopulateCntrlNumSysOpt() As Boolean
        Dim DatabaseUtilities As New DatabaseUtilities(CType(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
        Return DefaultIfEmpty(DatabaseUtilities.GetSystemOption("AutofillTimeSheetControlNumber"), 0)
    End Function

End Class

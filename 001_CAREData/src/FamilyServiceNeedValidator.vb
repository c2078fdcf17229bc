' Validates FamilyServiceNeed records before saving and also defines two checks that reject
' service dates falling inside a family's lock period. FamilyServiceNeedValidator registers date,
' date-order and need-status rules in its constructor, and Validate runs all of them against one
' record to build a single result. ValidateFamilyLockBy8501 works out the lock date itself from
' the family's _8501QueueRepository entries. ValidateFamilyNeedLockBy8501 hands the same question
' to the sfrmFamilyServiceNeed_ValidateFamilyLock database routine. Each lock check is bound to
' one field name, ServiceStartDate or ServiceStopDate, and returns False with a lock message when
' that date is locked.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class FamilyServiceNeedValidator
	Inherits ValidatorBase
	Implements ICustomEntityValidator(Of FamilyServiceNeed)

	Private repository As FamilyServiceNeedRepository
	Private FamilyServiceNeed As FamilyServiceNeed

	Public Sub New(ByRef repository As FamilyServiceNeedRepository)

		MyBase.New
		IsValid = True
		' A fresh list per instance means the four rules added below are the whole set Validate
		' runs.
		Validations = New List(Of ValidationBase)
		Me.repository = repository

		'establish validations
		Validations.Add(new ValidateDate("ServiceStartDate", "The start date you entered is invalid."))
		Validations.Add(new ValidateDate("ServiceStopDate", "The stop date you entered is invalid."))
		Validations.Add(new ValidateDateRange("ServiceStartDate", "ServiceStopDate", $"Stop date must be on or after start date."))
		Validations.Add(New ValidateNotEmptyListItem("NeedStatusID", "You must select a need status."))
	End Sub
	Public Overloads Function Validate(ByRef needstatusToValidate As FamilyServiceNeed) As Boolean Implements ICustomEntityValidator(Of FamilyServiceNeed).Validate
		' IsValid is reset on every call so a failure from a previous record does not carry over;
		' the record is kept in the FamilyServiceNeed field while the rules run.
		IsValid = True
		FamilyServiceNeed = needstatusToValidate
		For Each v In Validations
			' And does not short-circuit, so every validation runs and sets its own message even
			' after one fails.
			IsValid = v.Validate(FamilyServiceNeed) And IsValid
		Next
		Return IsValid
	End Function

	''' <summary>
	''' Server-scope rule tied to one date field through CallerField; it returns True when no lock
	''' applies, so FoundConflict below being True means the record passed.
	''' </summary>
	Public Class ValidateFamilyLockBy8501
		Inherits ValidationBase
		Private repository As FamilyServiceNeedRepository
		Public CallerField As String

		Public Sub New(_field As String, ByRef repository As FamilyServiceNeedRepository)
			MyBase.New(_field, "", ValidationScope.Server)
			Me.repository = repository
			Message = ""
			CallerField = _field
		End Sub

		Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
			' The argument is narrowed to FamilyServiceNeed at this call, so only that type can be
			' checked.
			IsValid = CheckDateLockedByFamily8501Lock(dataObject)
			Return IsValid
		End Function

		Public Function CheckDateLockedByFamily8501Lock(ByRef record As FamilyServiceNeed) As Boolean
			Dim FamilyServiceNeed As FamilyServiceNeed = record
			Dim Effective8501Date As DateTime
			Dim FoundConflict As Boolean = True
			If FamilyServiceNeed IsNot Nothing Then
				' A family with no entries here is never locked and the result stays True.
				Dim q8501 = repository.CAREDataRepository._8501QueueRepository.List(FamilyServiceNeed.FamilyID)
				If q8501.Count > 0 Then
					' The lock date is the latest EffectiveDate among the entries; if none has a
					' value, GetValueOrDefault gives the default DateTime.
					Effective8501Date = q8501.Max(Function(e) e.EffectiveDate).GetValueOrDefault()
					Effective8501Date = Utilities.ReplaceValue(Effective8501Date, Date.MinValue, Nothing)
					' For an existing record the stored dates are checked as well, so a date
					' already inside the lock period cannot be moved out of it either.
					If FamilyServiceNeed.ID > 0 Then
						Dim existingRecord = repository.Find(FamilyServiceNeed.ID)
						Dim ServiceDate = If(CallerField = "ServiceStartDate", existingRecord.ServiceStartDate, existingRecord.ServiceStopDate)
						' Stop dates lock only when strictly before the lock date, start dates
						' when on or before it: with a lock date of day 10, a start on day 10 is
						' rejected but a stop on day 10 passes.
						Dim OriginalFall As Boolean = If(CallerField = "ServiceStopDate" And ServiceDate IsNot Nothing, If(ServiceDate < Effective8501Date, True, False), False)
						Dim OriginalOnorBefore As Boolean = If(CallerField = "ServiceStartDate" And ServiceDate IsNot Nothing, If(ServiceDate <= Effective8501Date, True, False), False)
						If (OriginalFall = True Or OriginalOnorBefore = True) Then
							FoundConflict = False
							' Replace removes midnight time text so the message shows only the
							' date where the culture formats it that way.
							Message = "This family's information has been locked as of " & Effective8501Date.ToString.Replace("12:00:00 AM", "") & ". If you need to edit this information, please contact a system administrator to unlock the family's record."
						End If
					End If
					' The revised value comes from StartDate or StopDate on the incoming record,
					' not the ServiceStartDate or ServiceStopDate read from the stored one; if
					' both checks hit, this message overwrites the first with the same text.
					Dim ReviseDate = If(CallerField = "ServiceStartDate", FamilyServiceNeed.StartDate, FamilyServiceNeed.StopDate)
					Dim Fall As Boolean = If(CallerField = "ServiceStopDate" And ReviseDate IsNot Nothing, If(ReviseDate < Effective8501Date, True, False), False)
					Dim OnorBefore8501 As Boolean = If(CallerField = "ServiceStartDate" And ReviseDate IsNot Nothing, If(ReviseDate <= Effective8501Date, True, False), False)
					If (Fall = True Or OnorBefore8501 = True) Then
						FoundConflict = False
						Message = "This family's information has been locked as of " & Effective8501Date.ToString.Replace("12:00:00 AM", "") & ". If you need to edit this information, please contact a system administrator to unlock the family's record."
					End If
				End If
			End If
			Return FoundConflict

		End Function

	End Class

End Class

''' <summary>
''' Same contract as the nested check, but the lock decision is made by a database routine given the
''' record's ID, family, both service dates and the field name.
''' </summary>
Public Class ValidateFamilyNeedLockBy8501
	Inherits ValidationBase
	Private repository As FamilyServiceNeedRepository
	Public CallerField As String

	Public Sub New(_field As String, ByRef repository As FamilyServiceNeedRepository)
		MyBase.New(_field, "", ValidationScope.Server)
		Me.repository = repository
		Message = ""
		CallerField = _field
	End Sub

	Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
		IsValid = CheckDateLockedByFamily8501Lock(dataObject)
		Return IsValid
	End Function

	''' <summary>
	''' check to see if we are locked due to family 8501 personnel.
	''' </summary>
	''' <param name="record"></param>
	''' <returns></returns>
	Public Function CheckDateLockedByFamily8501Lock(ByRef record As FamilyServiceNeed) As Boolean
		Dim FamilyServiceNeed As FamilyServiceNeed = record
		Dim FoundConflict As Boolean = True
		If FamilyServiceNeed IsNot Nothing Then
			' Only the first result row is used: its IsValid decides, and its ErrorMessage is
			' inserted as the lock date text of the message.
			Dim checkResult = repository.Entities.sfrmFamilyServiceNeed_ValidateFamilyLock(FamilyServiceNeed.ID, FamilyServiceNeed.FamilyID, FamilyServiceNeed.ServiceStartDate, FamilyServiceNeed.ServiceStopDate, CallerField, False).FirstOrDefault
			If checkResult.IsValid = False Then
				FoundConflict = False
				Message = "This family's information has been locked as of " & checkResult.ErrorMessage.ToString.Replace("12:00:00 AM", "") & ". If you need to edit this information, please contact a system administrator to unlock the family's record."
			End If
		End If
		Return FoundConflict
	End Function

End Class

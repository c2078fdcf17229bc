' Builds an ordered list of field rules for a Family record and runs them all against one family,
' combining their results into IsValid. The constructor reads repository flags once, so whether
' some optional rules are included depends on repository state when the validator is created, not
' when it validates. Nested ValidationBase subclasses hold the server-side checks that query the
' family or child repository, the entity change tracker or a stored procedure. Several of them
' replace their Message with specific text when they fail. Each rule receives the family by
' reference, and the validator reads it back after each rule, so later rules see whatever object
' an earlier rule hands back.
Imports CAREData.ModelValidation

Public Class CaseInformationValidator
	Inherits ValidatorBase
	Implements ICustomEntityValidator(Of Family)

	Private repository As FamilyRepository
	''' <summary>
	''' Holds the family being validated during Validate; after each rule runs, the object that rule
	''' returns is stored back here before the next rule runs.
	''' </summary>
	Private Family As Family
	Private childRepository As ChildRepository

	''' <summary>
	''' Keeps both repositories for the rules that query them. The family repository is also read
	''' here for three flags, and each flag is compared against zero to decide whether an optional
	''' rule joins the list.
	''' </summary>
	Public Sub New(ByRef repository As FamilyRepository, ByRef childRepository As ChildRepository)
		Me.childRepository = childRepository
		IsValid = True
		' Both counts are read once: a value of 0 adds the matching termination-date range rule
		' below, and any other value leaves that rule out for the life of this validator.
		Dim familyTermGreaterThanCertStop As Integer = repository.TermGreaterThanCertStop()
		Dim certStartGreaterThanTerm As Integer = repository.CertStartGreaterThanTerm()

		Validations = New List(Of ValidationBase)
		Me.repository = repository
		Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("CertStartDate", "The certification start date entered is invalid."))
		Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("CertStopDate", "The certification stop date entered is invalid."))
		' Cross-field range rule; its message allows the stop date to equal the start date.
		Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("CertStartDate", "CertStopDate", "Certification stop date must be on or after certification start date."))
		Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("PaymentPlanDate", "The Payment Plan Date entered is invalid."))
		Validations.Add(New CAREData.ModelValidation.Validations.ValidateZipCode("ZipCode", "You must enter a 5 or 9 digit zipcode."))
		Validations.Add(New CAREData.ModelValidation.Validations.ValidateZipCode("MailZipCode", "You must enter a 5 or 9 digit zipcode."))
		' FirstServedDate has to be a valid date only when FamilyLocked returns 0; otherwise its
		' format is not checked here.
		If repository.FamilyLocked = 0 Then
			Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("FirstServedDate", "A valid first served date is required."))
		End If
		If familyTermGreaterThanCertStop = 0 Then
			Validations.Add(
				New CAREData.ModelValidation.Validations.ValidateDateRange(
					"TermDate",
					"CertStopDate",
					"The Family Certification Stop Date cannot occur before the Family Termination Date."))
		End If
		If certStartGreaterThanTerm = 0 Then
			Validations.Add(
				New CAREData.ModelValidation.Validations.ValidateDateRange(
					"CertStartDate",
					"TermDate",
					"The Family Certification Start Date cannot occur after the Family Termination Date."))
		End If
		' Two instances of the same rule, one watching the start date and one the stop date; the
		' last argument picks which original value is compared with the current one.
		Validations.Add(New ValidateCreateComplianceTaskOnCertDateChange("CertStartDate",
																		 "A family compliance task with a code of CR must be entered in the Compliance Task Setup or Generate compliance task on certification date add or change System Option must be deactivated in order for the record to be saved.",
																		 repository, "StartDate"))
		Validations.Add(New ValidateCreateComplianceTaskOnCertDateChange("CertStopDate",
																		 "A family compliance task with a code of CR must be entered in the Compliance Task Setup or Generate compliance task on certification date add or change System Option must be deactivated in order for the record to be saved.",
																		 repository, "StopDate"))

		' The empty message is filled in by the rule itself when it fails, because the text is set
		' inside its check.
		Validations.Add(New ValidateCertStopLessThanChildTermDate("CertStopDate", "", Me.repository))
		Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("TermDate", "A valid termination date is required."))
		Validations.Add(New ValidateTermDateCascade("TermDate", "The family Termination Date cannot occur after payments made for this family.", repository))
		' Also starts with an empty message; on failure the rule builds text naming the lock date.
		Validations.Add(New ValidateTermDateLock("TermDate", "", repository))
		' Added unconditionally, unlike the FirstServedDate format rule above, so TermDate must be
		' on or after FirstServedDate even when the family is locked.
		Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("FirstServedDate", "TermDate", "The Family Termination Date cannot occur before the Family First Served Date."))
		Validations.Add(New ValidateFirstServedWithChildFirstEnrolled("FirstServedDate", "The Family First Served Date cannot occur after the Child Enrolled Date.", Me.repository))
		Validations.Add(New ValidateDuplicateFamilyCaseNumber("CaseNumber", "", Me.repository))
		' Case numbers are checked against children as well as families, again passing the family
		' ID.
		Validations.Add(New ValidateDuplicateChildrenCaseNumber("CaseNumber", "", Me.childRepository))
	End Sub

	''' <summary>
	''' Every rule runs even after one fails, so all failing fields are reported together.
	''' IsValid is set True at the start of each call and cleared here when a rule fails.
	''' </summary>
	Public Function Validate(ByRef familyToValidate As Family) As Boolean Implements ICustomEntityValidator(Of Family).Validate
		Family = familyToValidate
		IsValid = True
		For Each validation As ValidationBase In Validations
			' The family is passed through an Object variable so that the ByRef parameter can hand
			' back a different object, which is cast back to Family after the call.
			Dim obj As Object = Family
			If Not validation.Validate(obj) Then
				IsValid = False
			End If
			Family = CType(obj, Family)
		Next

		Return IsValid
	End Function

	''' <summary>
	''' Fails only when three things hold together: the repository's option for requiring a task on
	''' certification date changes returns 1, the watched date differs from its value as originally
	''' loaded, and the count of compliance tasks with code CR is 0.
	''' </summary>
	Public Class ValidateCreateComplianceTaskOnCertDateChange
		Inherits ValidationBase
		Private familyRepository As FamilyRepository
		Private ValidationField As String
		''' <summary>
		''' ValidationField selects the date: "StartDate" or "StopDate". Any other value leaves the
		''' change flag False, so the rule passes.
		''' </summary>
		Public Sub New(_field As String, _errorMessage As String, ByRef familyRepository As FamilyRepository, ValidationField As String)
			MyBase.New(_field, _errorMessage, ValidationScope.Server)
			Me.familyRepository = familyRepository
			Me.ValidationField = ValidationField
		End Sub

		Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
			Dim family As Family = CType(dataObject, Family)
			IsValid = CheckComplianceTaskRequirement(family)
			Return IsValid
		End Function

		Public Function CheckComplianceTaskRequirement(ByVal family As Family) As Boolean
			Dim valid As Boolean = True
			Dim ComplianceTaskRequired As Integer
			ComplianceTaskRequired = familyRepository.GetRequireComplianceTaskCreationOnCertDateChange
			Dim familyCertStartOrCertStopRedateChanged As Boolean = False
			Dim ComplianceTaskWithCodeCR As Integer = familyRepository.GetComplianceTaskWithCodeCR
			' Original values come from the Entity Framework ObjectStateManager, so the family
			' must be tracked by familyRepository.Entities; GetObjectStateEntry throws for an
			' untracked entity.
			Dim originalValues As Common.DbDataRecord = familyRepository.Entities.ObjectStateManager.GetObjectStateEntry(family).OriginalValues

			Dim originalCertStopDate As Object = originalValues.GetValue(originalValues.GetOrdinal("CertStopDate"))
			Dim originalCertStartDate As Object = originalValues.GetValue(originalValues.GetOrdinal("CertStartDate"))

			' An original value of DBNull counts as no change, so a certification date entered for
			' the first time never triggers the requirement.
			If ValidationField = "StartDate" And originalCertStartDate IsNot DBNull.Value Then
				familyCertStartOrCertStopRedateChanged = If(originalCertStartDate <> family.CertStartDate, True, False)
			ElseIf ValidationField = "StopDate" And originalCertStopDate IsNot DBNull.Value Then
				familyCertStartOrCertStopRedateChanged = If(originalCertStopDate <> family.CertStopDate, True, False)
			End If

			' Example: option returns 1, start date changed, CR count 0 gives a failure; the same
			' edit with a CR count of 2, or with the option returning 0, passes.
			If ComplianceTaskRequired = 1 And familyCertStartOrCertStopRedateChanged And ComplianceTaskWithCodeCR = 0 Then
				valid = False
			End If

			Return valid
		End Function
	End Class

	''' <summary>
	''' Delegates to the repository; a result of 1 fails with a message about the child termination
	''' date, and any other value passes.
	''' </summary>
	Public Class ValidateCertStopLessThanChildTermDate
		Inherits ValidationBase
		Private familyRepository As FamilyRepository

		Public Sub New(_field As String, _errorMessage As String, ByRef familyRepository As FamilyRepository)
			MyBase.New(_field, _errorMessage, ValidationScope.Server)
			Me.familyRepository = familyRepository
		End Sub

		Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
			Dim localFamily As Family = CType(dataObject, Family)
			Dim validateCertDateLessThanChildTermDate As Boolean = AllowCertDateLessThanChildTerm(localFamily)
			dataObject = localFamily
			IsValid = validateCertDateLessThanChildTermDate
			Return IsValid
		End Function

		Public Function AllowCertDateLessThanChildTerm(ByRef family As Family) As Boolean
			Dim result As Integer = familyRepository.AllowCertDateLessThanChildTerm(family)
			Dim allowed As Boolean = True
			If result = 1 Then
				Message = "The Family Certification Stop Date cannot occur before the Child Termination Date."
				allowed = False
			End If
			Return allowed
		End Function
	End Class

	''' <summary>
	''' Rejects a termination date earlier than the latest effective date among the family's queue
	''' entries, and reports that date in the message.
	''' </summary>
	Public Class ValidateTermDateLock
		Inherits ValidationBase

		Private Repository As FamilyRepository

		Public Sub New(_field As String, _errorMessage As String, ByRef Repository As FamilyRepository)
			MyBase.New(_field, _errorMessage, ValidationScope.Server)
			Me.Repository = Repository
		End Sub

		Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

			Dim localFamily As Family = CType(dataObject, Family)
			Dim termDateLockValid As Boolean = CheckDateLockedByFamily8501Lock(localFamily)
			dataObject = localFamily
			IsValid = termDateLockValid
			Return IsValid
		End Function

		Public Function CheckDateLockedByFamily8501Lock(ByRef record As Family) As Boolean
			Dim localFamily As Family = record
			Dim valid As Boolean = True
			If localFamily IsNot Nothing Then
				' Entries are listed by family ID; with none, or with no family at all, the rule
				' passes.
				Dim locks As List(Of FENVARIO8501Queue) = Repository.CAREDataRepository._8501QueueRepository().List(localFamily.ID)
				If locks.Count > 0 Then
					' Takes the maximum over nullable effective dates; if every entry has no date,
					' Max gives null and GetValueOrDefault yields the default Date.
					Dim dateLocked As Date = locks.Max(Function(e) e.EffectiveDate).GetValueOrDefault()
					dateLocked = Utilities.ReplaceValue(dateLocked, Date.MinValue, Nothing)
					' Example: a latest lock effective on the 10th and a TermDate on the 8th
					' fails; a TermDate on the 10th or later passes.
					If localFamily.TermDate < dateLocked Then
						valid = False
						' Strips the midnight time text from the default date-time string so only
						' the date is shown; this relies on the current culture writing midnight
						' as "12:00:00 AM".
						Message = "This family's information has been locked as of " + dateLocked.ToString.Replace("12:00:00 AM", "") + ". If you need to edit this information, please contact a system administrator to unlock the family's record."
					End If
				End If
			End If
			Return valid
		End Function
	End Class

	''' <summary>
	''' Runs a stored procedure with the family ID and termination date, and judges the result by
	''' the count it returns.
	''' </summary>
	Public Class ValidateTermDateCascade
		Inherits ValidationBase
		Private familyRepository As FamilyRepository
		Public Sub New(_field As String, _errorMessage As String, ByRef familyRepository As FamilyRepository)
			MyBase.New(_field, _errorMessage, ValidationScope.Server)
			Me.familyRepository = familyRepository
		End Sub

		Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

			Dim localFamily As Family = CType(dataObject, Family)
			Dim termDateCascadeValid As Boolean = CheckTermDateCascade(localFamily)
			dataObject = localFamily
			IsValid = termDateCascadeValid
			Return IsValid
		End Function

		Public Function CheckTermDateCascade(ByRef family As Family) As Boolean
			Dim valid As Boolean = True
			Dim dbUtilities As New DatabaseUtilities(CType(familyRepository.Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
			Dim params As New List(Of SqlClient.SqlParameter)
			params.Add(New SqlClient.SqlParameter("@criFamilyID", family.ID))
			params.Add(New SqlClient.SqlParameter("@criTermDate", Utilities.DefaultIfEmpty(family.TermDate, DBNull.Value)))
			' The second argument and the parameter array are passed to ExecuteProcedure; only a
			' returned count above 1 fails, so 0 or 1 passes.
			Dim rowsAffected As Integer = dbUtilities.ExecuteProcedure("sfrmFamily_ValidateTermDateCascade", True, params.ToArray)
			If rowsAffected > 1 Then valid = False
			Return valid
		End Function
	End Class

	''' <summary>
	''' Fails when FindDuplicateCaseNumber returns any record for this case number; the family's own
	''' ID is passed along with the number.
	''' </summary>
	Public Class ValidateDuplicateFamilyCaseNumber
		Inherits ValidationBase

		Private familyRepository As FamilyRepository

		Public Sub New(_field As String, _errorMessage As String, ByRef familyRepository As FamilyRepository)
			MyBase.New(_field, _errorMessage, ValidationScope.Server)
			Me.familyRepository = familyRepository
		End Sub

		Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

			Dim localFamily As Family = CType(dataObject, Family)
			Dim validateCaseNumberDuplication As Boolean = CheckCaseNum(localFamily)
			dataObject = localFamily
			IsValid = validateCaseNumberDuplication
			Return IsValid
		End Function

		Public Function CheckCaseNum(ByRef family As Family) As Boolean
			Dim valid As Boolean = True

			If familyRepository.FindDuplicateCaseNumber(family.CaseNumber, family.ID).Count > 0 Then
				Message = "Another family was found with the same Case Number."
				valid = False
			End If
			Return valid
		End Function

	End Class

	''' <summary>
	''' Same check as the family version but against the child repository, with its own failure
	''' message.
	''' </summary>
	Public Class ValidateDuplicateChildrenCaseNumber
		Inherits ValidationBase

		Private childRepository As ChildRepository

		Public Sub New(_field As String, _errorMessage As String, ByRef childRepository As ChildRepository)
			MyBase.New(_field, _errorMessage, ValidationScope.Server)
			Me.childRepository = childRepository
		End Sub

		Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

			Dim localFamily As Family = CType(dataObject, Family)
			Dim validateCaseNumberDuplication As Boolean = CheckCaseNum(localFamily)
			dataObject = localFamily
			IsValid = validateCaseNumberDuplication
			Return IsValid
		End Function

		Public Function CheckCaseNum(ByRef family As Family) As Boolean
			Dim valid As Boolean = True

			If childRepository.FindDuplicateCaseNumber(family.CaseNumber, family.ID).Count > 0 Then
				Message = "Another child(ren) was found with the same Case Number."
				valid = False
			End If
			Return valid
		End Function

	End Class

	''' <summary>
	''' The result comes straight from the repository's Boolean, and the constructor's message is
	''' used unchanged.
	''' </summary>
	Public Class ValidateFirstServedWithChildFirstEnrolled
		Inherits ValidationBase

		Private familyRepository As FamilyRepository

		Public Sub New(_field As String, _errorMessage As String, ByRef familyRepository As FamilyRepository)
			MyBase.New(_field, _errorMessage, ValidationScope.Server)
			Me.familyRepository = familyRepository
		End Sub

		Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

			Dim localFamily As Family = CType(dataObject, Family)
			Dim validateFirstServedDate As Boolean = FirstServedBeforeChildEnrolledDate(localFamily)
			dataObject = localFamily
			IsValid = validateFirstServedDate
			Return IsValid
		End Function

		Public Function FirstServedBeforeChildEnrolledDate(ByRef family As Family) As Boolean
			Return familyRepository.FirstServedBeforeChildEnrolledDate(family)
		End Function
	End Class

	''' <summary>
	''' Passes when the repository returns zero or one specialist for the family ID, and fails on
	''' two or more.
	''' </summary>
	Public Class ValidateSpecialist
		Inherits ValidationBase

		Private repository As FamilyRepository

		Public Sub New(_field As String, _errorMessage As String, ByRef repository As FamilyRepository)
			MyBase.New(_field, _errorMessage, ValidationScope.Server)
			Me.repository = repository
		End Sub

		Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

			Dim localFamily As Family = CType(dataObject, Family)
			Dim specialistValid As Boolean = CheckSpecialist(localFamily)
			dataObject = localFamily
			IsValid = specialistValid
			Return IsValid
		End Function

		Public Function CheckSpecialist(ByRef family As Family) As Boolean
			Dim numFamilySpecialists As List(Of FamilySpecialist)
			Dim validate As Boolean
			Dim ID As Integer = family.ID

			numFamilySpecialists = repository.FamilySpecialists(ID)
			If numFamilySpecialists.Count > 1 Then
				validate = False
			Else
				validate = True
			End If
			Return validate

		End Function
	End Class

End Class

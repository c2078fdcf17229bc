' Validates a school district vacation by running a fixed list of rule objects and returning true
' only when all of them pass. Three generic rules check the start date, the stop date and their
' order. The nested OverlappingVacations rule asks the repository for other vacations in the same
' district whose dates intersect, so checking a record always queries the database.
Imports CAREData.ModelValidation

Public Class SchoolDistrictVacationValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of SchoolDistrictVacation)

    Private repository As SchoolDistrictVacationRepository
    Private entityRecord As SchoolDistrictVacation

	Public Sub New(ByRef repository As SchoolDistrictVacationRepository)
		MyBase.New()
		IsValid = True
		Validations = New List(Of ValidationBase)
		Me.repository = repository

		Validations.Add(New Validations.ValidateDate("StopDate", "The stop date entered is invalid."))
		Validations.Add(New Validations.ValidateDate("StartDate", "The start date entered is invalid."))
		Validations.Add(New Validations.ValidateDateRange("StartDate", "StopDate", "The stop date must be on or after the start date."))

		' The message is left empty here because the rule sets its own Message only when it finds
		' an overlap.
		Call Validations.Add(New OverlappingVacations("StartDate", "", Me.repository))
	End Sub

	Public Function Validate(ByRef recordToValidate As SchoolDistrictVacation) As Boolean Implements ICustomEntityValidator(Of SchoolDistrictVacation).Validate
		' Reset on each call because the same validator instance is reused for every record.
		IsValid = True
		entityRecord = recordToValidate

		' No early exit, so every rule runs and records its own result even after one has failed.
		For Each Validation As ValidationBase In Validations
			If (Not Validation.Validate(entityRecord)) Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

	Public Class OverlappingVacations
		Inherits ValidationBase

		Private Repository As SchoolDistrictVacationRepository

		Public Sub New(ByVal _field As String, ByVal _errorMessage As String, ByRef Repository As SchoolDistrictVacationRepository)
			' Server scope only, since this check needs a database query.
			MyBase.New(_field, _errorMessage, ValidationScope.Server)

			Me.Repository = Repository
		End Sub

		Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
			IsValid = CheckProgramOverlap(dataObject)

			Return IsValid
		End Function

		Public Function CheckProgramOverlap(ByRef record As SchoolDistrictVacation) As Boolean
			Dim bIsValid = True
			Dim overlappingList = Repository.FindOverlappingVacations(record)

			' Any matching record makes the range invalid.
			If overlappingList.Count > 0 Then
				Message = "The date range you've entered overlaps previously entered vacation."
				bIsValid = False
			End If

			Return bIsValid
		End Function
	End Class
End Class

' Checks a Family's application type and effective date with three fixed rules, run in order
' against the same family, with their results combined into IsValid.
Imports CAREData.ModelValidation

Public Class MELRATIA9600Validator
	Inherits ValidatorBase
	Implements ICustomEntityValidator(Of Family)

	Private repository As FamilyRepository
	Private family As Family

	Public Sub New(ByRef repository As FamilyRepository)
		IsValid = True
		Validations = New List(Of ValidationBase)
		Me.repository = repository
		Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmptyListItem("ApplicationType", "You must enter an application type."))
		' Presence and date format are separate rules on the same field, each with its own
		' message.
		Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("EffectiveDate", "You must enter an effective date."))
		Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("EffectiveDate", "The effective date entered is invalid."))
	End Sub

	''' <summary>
	''' Every rule runs even after one fails.
	''' </summary>
	Public Function Validate(ByRef familyToValidate As Family) As Boolean Implements ICustomEntityValidator(Of Family).Validate
		' Reset first so a failure from an earlier call does not carry over.
		IsValid = True
		family = familyToValidate
		For Each validation As ValidationBase In Validations
			' Passed as Object so each rule can return a replacement family by reference.
			Dim obj As Object = family
			If Not validation.Validate(obj) Then
				IsValid = False
			End If
			family = CType(obj, Family)
		Next

		Return IsValid
	End Function

End Class

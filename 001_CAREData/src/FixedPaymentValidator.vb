' Checks a fixed payment before it is saved. It checks that the start and stop dates are valid
' dates and that the stop date is not before the start date. It also requires a start date,
' provider, program and amount. The checks are built once and run in list order on each Validate
' call, and every check runs even after one fails. The result is the AND of them all.
Imports Microsoft.VisualBasic
Imports System.Collections.Generic
Imports CAREData.ModelValidation

Public Class FixedPaymentValidator
	Inherits ValidatorBase
	Implements ICustomEntityValidator(Of FixedPayment)

	Private repository As FixedPaymentRepository
	Private fp As FixedPayment

	Public Sub New(ByRef repository As FixedPaymentRepository)

		Me.IsValid = True
		Me.Validations = New List(Of ValidationBase)
		Me.repository = repository
		Me.Validations.Add(New Validations.ValidateDate("StartDate", "The start date you entered is invalid."))
		Me.Validations.Add(New Validations.ValidateDate("StopDate", "The stop date you entered is invalid."))
		' The range check gets both property names. Going by its message, a stop date equal to the
		' start date passes.
		Me.Validations.Add(New Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
		Me.Validations.Add(New Validations.ValidateNotEmpty("StartDate", "You must select a start date."))
		Me.Validations.Add(New Validations.ValidateNotEmpty("ProviderID", "You must select a provider."))
		Me.Validations.Add(New Validations.ValidateNotEmpty("ProgramID", "You must select a program."))
		Me.Validations.Add(New Validations.ValidateNotEmpty("Amount", "You must select an amount."))

	End Sub

	Public Function Validate(ByRef eligibilityToValidate As FixedPayment) As Boolean Implements ICustomEntityValidator(Of FixedPayment).Validate
		' Resetting IsValid here keeps an earlier failed record from failing this one.
		IsValid = True

		Me.fp = eligibilityToValidate

		For Each v As ValidationBase In Me.Validations
			If Not v.Validate(Me.fp) Then
				Me.IsValid = False
			End If
		Next

		Return Me.IsValid

	End Function

End Class

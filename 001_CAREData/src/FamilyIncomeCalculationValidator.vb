''' <summary>
''' Validates a FamilyIncomeCalculation with one rule, set up in the constructor, that
''' IncomeCalculationMethod is not empty. FamilyIncomeCalculationRepository builds it and uses it as
''' its PrimaryValidator. Each call to Validate stores the calculation, resets IsValid, runs all
''' rules even after a failure, and returns True only when none failed.
''' </summary>
Public Class FamilyIncomeCalculationValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of FamilyIncomeCalculation)

    Private repository As FamilyIncomeCalculationRepository
    Private FamilyIncomeCalculation As FamilyIncomeCalculation

    Public Sub New(ByRef repository As FamilyIncomeCalculationRepository)

        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)

        Me.repository = repository

        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("IncomeCalculationMethod", "You must enter an income calculation method."))

    End Sub

    Public Function Validate(ByRef incomeToValidate As FamilyIncomeCalculation) As Boolean Implements ModelValidation.ICustomEntityValidator(Of FamilyIncomeCalculation).Validate

        Me.FamilyIncomeCalculation = incomeToValidate
        Me.IsValid = True

        For Each validation In Me.Validations
            If Not validation.Validate(Me.FamilyIncomeCalculation) Then
                Me.IsValid = False
            End If
        Next

        Return Me.IsValid

    End Function


End Class

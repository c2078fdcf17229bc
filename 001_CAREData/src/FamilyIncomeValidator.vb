' Checks a family income row by running each registered validation: an income source must be
' chosen from the list, and an income amount must be entered. Validate resets IsValid, stores the
' row and returns True only if both checks pass.
Imports CAREData.ModelValidation

Public Class FamilyIncomeValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilyIncome)

    Private repository As FamilyIncomeRepository
    Private FamilyIncome As FamilyIncome

    Sub New(ByRef repository As FamilyIncomeRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)

        Me.repository = repository
        ' Rules are checked in the order they are added, so the income source message comes before
        ' the amount message.
        Validations.Add(New Validations.ValidateNotEmptyListItem("IncomeSourceID", "You must select an income source."))
        Validations.Add(New Validations.ValidateNotEmpty("IncomeAmount", "You must enter an income amount with numeric values only."))
    End Sub

    Public Function Validate(ByRef incomeToValidate As FamilyIncome) As Boolean Implements ICustomEntityValidator(Of FamilyIncome).Validate
        ' The reset stops a failure from an earlier call carrying into this one.
        IsValid = True
        Me.FamilyIncome = incomeToValidate

        ' Every validation runs even after one fails.
        For Each Validator In Validations
            If Not Validator.Validate(FamilyIncome) Then IsValid = False
        Next

        Return IsValid
    End Function

End Class

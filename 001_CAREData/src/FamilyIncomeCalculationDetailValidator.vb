''' <summary>
''' Validates a FamilyIncomeCalculationDetail with one rule, added in the constructor, that
''' CalcTotalAmount is not empty. FamilyIncomeCalculationDetailRepository creates it with itself as
''' the argument and sets it as its PrimaryValidator. Validate stores the detail, resets IsValid to
''' True, runs every rule without stopping at a failure, and returns False if any rule fails.
''' </summary>
Public Class FamilyIncomeCalculationDetailValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of FamilyIncomeCalculationDetail)

    Private repository As FamilyIncomeCalculationDetailRepository
    Private FamilyIncomeCalculationDetail As FamilyIncomeCalculationDetail

    Public Sub New(ByRef repository As FamilyIncomeCalculationDetailRepository)

        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)

        Me.repository = repository

        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("CalcTotalAmount", "You must enter an income calculation method."))

    End Sub

    Public Function Validate(ByRef incomeToValidate As FamilyIncomeCalculationDetail) As Boolean Implements ModelValidation.ICustomEntityValidator(Of FamilyIncomeCalculationDetail).Validate

        Me.FamilyIncomeCalculationDetail = incomeToValidate
        Me.IsValid = True

        For Each validation In Me.Validations
            If Not validation.Validate(Me.FamilyIncomeCalculationDetail) Then
                Me.IsValid = False
            End If
        Next

        Return Me.IsValid

    End Function


End Class

' Checks a FoodProgramEligibility record against two field rules: FamilySize must be numeric and
' EffectiveDate must be a valid date.
Imports CAREData.ModelValidation

Public Class FoodProgramEligibilityValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FoodProgramEligibility)
    Private repository As FoodProgramEligibilityRepository
    Private entityRecord As FoodProgramEligibility


    Public Sub New(ByRef repository As FoodProgramEligibilityRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository
        Me.Validations.Add(New Validations.ValidateNumeric("FamilySize", "Family size must be a numeric value."))
        Me.Validations.Add(New Validations.ValidateDate("EffectiveDate", "The effective date entered is invalid."))

    End Sub

    Public Function Validate(ByRef recordToValidate As FoodProgramEligibility) As Boolean Implements ICustomEntityValidator(Of FoodProgramEligibility).Validate
        ' IsValid is reset on every call so that a failure from an earlier record does not carry
        ' over. The loop keeps going after a failure, so each rule runs on every record.
        IsValid = True
        entityRecord = recordToValidate

        'Test all of the automated validations.
        For Each validation As ValidationBase In Validations
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next

        Return Me.IsValid

    End Function

End Class

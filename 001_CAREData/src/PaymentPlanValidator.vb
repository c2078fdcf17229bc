' Validates a family payment plan by running its rule list against the record. There is one rule,
' a date check on EffectiveDate. It follows the same reset-then-check-all pattern as the contact
' validator.
Imports CAREData.ModelValidation
Public Class PaymentPlanValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilyPaymentPlan)
    Private repository As FamilyPaymentPlanRepository
    Private FamilyPaymentPlan As FamilyPaymentPlan
    Public Sub New(ByRef repository As FamilyPaymentPlanRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        Validations.Add(New ModelValidation.Validations.ValidateDate("EffectiveDate", "You effective date entered is invalid."))
    End Sub

    Public Function Validate(ByRef contactToValidate As FamilyPaymentPlan) As Boolean Implements ICustomEntityValidator(Of FamilyPaymentPlan).Validate
        ' The flag is cleared at the start of each call, so the result reflects only this plan.
        IsValid = True
        FamilyPaymentPlan = contactToValidate
        ' The loop keeps going after a failure, so more rules could be added to the list without
        ' changing this method.
        For Each valid As ValidationBase In Validations
            If Not valid.Validate(FamilyPaymentPlan) Then
                Me.IsValid = False
            End If
        Next
        Return IsValid
    End Function
End Class

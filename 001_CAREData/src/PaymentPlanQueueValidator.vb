' Validates a queued family payment plan with the same loop as the contacts validator. The
' constructor registers one date rule for EffectiveDate, and Validate resets IsValid, runs each
' rule and returns False if any rule failed.
Imports CAREData.ModelValidation

Public Class PaymentPlanQueueValidator : Inherits ValidatorBase : Implements ICustomEntityValidator(Of FamilyPaymentPlanQueue)
    Private repository As FamilyPaymentPlanQueueRepository
    Private FamilyPaymentPlan As FamilyPaymentPlanQueue
    Sub New(ByRef repository As FamilyPaymentPlanQueueRepository)
        IsValid = True

        Validations = New List(Of ValidationBase)()

        Me.repository = repository

        Validations.Add(New Validations.ValidateDate("EffectiveDate", "You effective date entered is invalid."))
    End Sub
    Public Function Validate(ByRef contactToValidate As FamilyPaymentPlanQueue) As Boolean Implements ICustomEntityValidator(Of FamilyPaymentPlanQueue).Validate
        IsValid = True
        FamilyPaymentPlan = contactToValidate

        Dim enumerator = Validations.GetEnumerator

        Try
            While enumerator.MoveNext
                Dim Validation As ValidationBase = enumerator.Current

                ' A failed rule only clears IsValid; the loop carries on, so every rule is
                ' evaluated.
                If Validation.Validate(FamilyPaymentPlan) = False Then
                    IsValid = False
                End If
            End While
        Finally
            ' Releases the enumerator even when a rule throws.
            enumerator.Dispose()
        End Try

        Return IsValid
    End Function
End Class

' Validates a FullTimeCutoff record with one rule: EffectiveDate must hold a valid date.
Imports CAREData.ModelValidation

Public Class FullTimeCutoffValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FullTimeCutoff)
    Private repository As FullTimeCutoffRepository
    Private entityRecord As FullTimeCutoff


    Public Sub New(ByRef repository As FullTimeCutoffRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository
        Me.Validations.Add(New Validations.ValidateDate("EffectiveDate", "The Effective date entered is invalid."))
    End Sub

    Public Function Validate(ByRef recordToValidate As FullTimeCutoff) As Boolean Implements ICustomEntityValidator(Of FullTimeCutoff).Validate
        ' The record is stored and IsValid is reset before the loop. Every rule runs and any
        ' failure sets IsValid to False, so the result is True only when all rules pass.
        entityRecord = recordToValidate
        Me.IsValid = True

        'Test all of the automated validations.
        For Each validation As ValidationBase In Validations
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next

        Return Me.IsValid

    End Function

End Class

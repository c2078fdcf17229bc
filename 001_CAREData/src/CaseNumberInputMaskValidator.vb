' Requires a case number input mask's Length to be numeric, through one ValidateNumeric rule that
' Validate runs after resetting IsValid.
Imports System.Collections.Generic
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System
Public Class CaseNumberInputMaskValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of CaseNumberInputMask)

    Private repository As CaseNumberInputMaskRepository
    Private entityRecord As CaseNumberInputMask

    Sub New(ByRef repository As CaseNumberInputMaskRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        ' The message is the text given when the length fails the numeric check.
        Validations.Add(New ValidateNumeric("Length", "Please enter a numeric value for length."))
    End Sub

    Public Function Validate(ByRef recordToValidate As CaseNumberInputMask) As Boolean Implements ICustomEntityValidator(Of CaseNumberInputMask).Validate
        entityRecord = recordToValidate
        ' Reset on each call so that a failure on a previous record does not make this one
        ' invalid.
        IsValid = True

        For Each thisValidation In Me.Validations
            If thisValidation.Validate(entityRecord) = False Then IsValid = False
        Next

        Return IsValid
    End Function

End Class

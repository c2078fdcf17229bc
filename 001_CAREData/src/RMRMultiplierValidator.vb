' Checks an RMRMultiplier record before it is saved. The constructor registers a date check on
' EffectiveDate, and Validate runs each registered check against the record, reporting True only
' if all of them pass.
Imports CAREData.ModelValidation

Public Class RMRMultiplierValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of RMRMultiplier)

    Private repository As RMRMultiplierRepository
    Private entityRecord As RMRMultiplier

    Public Sub New(ByRef repository As RMRMultiplierRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)

        Me.repository = repository

        Me.Validations.Add(New Validations.ValidateDate("EffectiveDate", "The effective date entered is invalid."))
    End Sub

    Public Function Validate(ByRef recordToValidate As RMRMultiplier) As Boolean Implements ICustomEntityValidator(Of RMRMultiplier).Validate
        ' This is reset on every call so that a failure from an earlier record does not carry over
        ' to this one.
        IsValid = True
        Me.entityRecord = recordToValidate

        For Each validation As ValidationBase In Me.Validations
            ' Every check runs even after one fails.
            If Not validation.Validate(Me.entityRecord) Then
                Me.IsValid = False
            End If
        Next

        Return Me.IsValid

    End Function
End Class

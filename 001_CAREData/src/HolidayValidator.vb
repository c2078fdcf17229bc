' Validates a Holiday record with one rule: Name must not be empty.
Imports CAREData.ModelValidation

Public Class HolidayValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Holiday)
    Private repository As HolidayRepository
    Private entityRecord As Holiday


    Public Sub New(ByRef repository As HolidayRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository
        Me.Validations.Add(New Validations.ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Public Function Validate(ByRef recordToValidate As Holiday) As Boolean Implements ICustomEntityValidator(Of Holiday).Validate
        ' IsValid is reset on each call so that one bad holiday does not make the next one fail.
        ' The loop does not stop early, and the result is True only when every rule passes.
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

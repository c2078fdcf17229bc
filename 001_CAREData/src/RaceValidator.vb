' Checks a Race record by running each rule in Validations against it; the only rule requires a
' non-empty Name. RaceRepository makes this its primary validator.
Imports CAREData.ModelValidation

Public Class RaceValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Race)

    Private repository As RaceRepository
    Private entityRecord As Race

    Public Sub New(ByRef repository As RaceRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)

        Validations.Add(New Validations.ValidateNotEmpty("Name", "You must enter a name."))

        Me.repository = repository
    End Sub


    Public Function Validate(ByRef recordToValidate As Race) As Boolean Implements ICustomEntityValidator(Of Race).Validate
        ' IsValid is reset on each call so a result from an earlier record is not reused.
        IsValid = True
        entityRecord = recordToValidate

        For Each validation As ValidationBase In Validations
            If validation.Validate(entityRecord) = False Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function
End Class

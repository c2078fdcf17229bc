' Checks a NeedStatus record by running each rule in Validations against it; the only rule set up
' here requires a non-empty Name.
Imports CAREData.ModelValidation


Public Class NeedStatusValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of NeedStatus)

    Private repository As NeedStatusRepository
    Private entityRecord As NeedStatus

    Public Sub New(ByRef repository As NeedStatusRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)

        Validations.Add(New Validations.ValidateNotEmpty("Name", "You must enter a name."))

        Me.repository = repository
    End Sub


    Public Function Validate(ByRef recordToValidate As NeedStatus) As Boolean Implements ICustomEntityValidator(Of NeedStatus).Validate
        entityRecord = recordToValidate
        ' IsValid is reset on every call, so a failure from an earlier record does not carry over
        ' to this one.
        IsValid = True

        For Each validation As ValidationBase In Validations
            If validation.Validate(entityRecord) = False Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function
End Class

' Checks a rate type before it is saved, using a single rule that Name must not be empty.
' RateTypeRepository holds it as its primary validator. Validate resets IsValid on each call and
' runs every rule in the list.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class RateTypeValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of RateType)
    Private repository As RateTypeRepository
    Private entityRecord As RateType


    Public Sub New(ByRef repository As RateTypeRepository)
        MyBase.New()
        IsValid = True
        Validations = New List(Of ValidationBase)

        Me.repository = repository
        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))


    End Sub
    Public Function Validate(ByRef recordToValidate As RateType) As Boolean Implements ICustomEntityValidator(Of RateType).Validate
        IsValid = True
        entityRecord = recordToValidate

        For Each Validation In Validations
            ' Any failing rule marks the whole record as invalid.
            If Not Validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class

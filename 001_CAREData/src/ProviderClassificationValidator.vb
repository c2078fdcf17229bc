' Checks a ProviderClassification before it is saved by running each rule in Validations against
' it; the only rule set here is a non-empty Name. The repository makes this its primary validator.
Imports CAREData.ModelValidation

Public Class ProviderClassificationValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProviderClassification)

    Private repository As ProviderClassificationRepository
    Private entityRecord As ProviderClassification

    Public Sub New(ByRef repository As ProviderClassificationRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)

        Validations.Add(New Validations.ValidateNotEmpty("Name", "You must enter a name."))

        Me.repository = repository
    End Sub

    Public Function Validate(ByRef recordToValidate As ProviderClassification) As Boolean Implements ICustomEntityValidator(Of ProviderClassification).Validate
        ' IsValid is reset first, so each call reflects only the record passed in.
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

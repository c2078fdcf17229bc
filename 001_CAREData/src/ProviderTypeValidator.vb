' Checks a provider type before it is saved: both Name and Code must be filled in. The repository
' registers it as its primary validator. Validate resets IsValid and runs every rule without
' stopping at the first failure.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class ProviderTypeValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProviderType)
    Private repository As ProviderTypeRepository
    Private entityRecord As ProviderType


    Public Sub New(ByRef repository As ProviderTypeRepository)
        MyBase.New()
        IsValid = True
        Validations = New List(Of ValidationBase)

        Me.repository = repository
        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
        Validations.Add(New ValidateNotEmpty("Code", "You must enter a code."))

    End Sub
    Public Function Validate(ByRef recordToValidate As ProviderType) As Boolean Implements ICustomEntityValidator(Of ProviderType).Validate
        IsValid = True
        entityRecord = recordToValidate

        ' All rules run, so each empty field is evaluated and not only the first one.
        For Each Validation In Validations
            If Not Validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class

' Checks a provider status before save. The constructor registers one not-empty rule for Name, and
' Validate runs every registered rule, returning False if any of them fails.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class ProviderStatusValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProviderStatus)

    Private Repository As ProviderStatusRepository
    Private entityRecord As ProviderStatus

    Public Sub New(ByRef repository As ProviderStatusRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.Repository = repository

        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Public Function Validate(ByRef recordToValidate As ProviderStatus) As Boolean Implements ICustomEntityValidator(Of ProviderStatus).Validate
        ' Reset per call. For example, a status with an empty Name returns False, and a later call
        ' with Name filled returns True again.
        IsValid = True
        entityRecord = recordToValidate

        For Each validation In Validations

            If Not validation.Validate(recordToValidate) Then
                IsValid = False

            End If
        Next
        Return IsValid

    End Function

End Class

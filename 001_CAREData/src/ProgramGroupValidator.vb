' Checks a program group before save. The constructor registers not-empty rules for Name and Code,
' and Validate runs every rule, returning False if any of them fails.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class ProgramGroupValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProgramGroup)

    Private Repository As ProgramGroupRepository
    Private entityRecord As ProgramGroup

    Public Sub New(ByRef repository As ProgramGroupRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.Repository = repository

        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
        Validations.Add(New ValidateNotEmpty("Code", "You must enter a code."))
    End Sub

    Public Function Validate(ByRef recordToValidate As ProgramGroup) As Boolean Implements ICustomEntityValidator(Of ProgramGroup).Validate
        ' Reset per call. For example, an empty Code with a filled Name makes this call False
        ' without affecting later calls.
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

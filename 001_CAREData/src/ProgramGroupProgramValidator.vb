' Validates a program group program link before save by running each registered check. The
' constructor registers none, so while the list stays as built, every call returns True.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class ProgramGroupProgramValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProgramGroupProgram)

    Private Repository As ProgramGroupProgramRepository
    Private entityRecord As ProgramGroupProgram

    Public Sub New(ByRef repository As ProgramGroupProgramRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.Repository = repository
    End Sub

    Public Function Validate(ByRef recordToValidate As ProgramGroupProgram) As Boolean Implements ICustomEntityValidator(Of ProgramGroupProgram).Validate
        IsValid = True
        entityRecord = recordToValidate

        ' Every check runs even after one fails, so all problems are flagged in a single pass.
        For Each validation In Validations

            If Not validation.Validate(recordToValidate) Then
                IsValid = False

            End If
        Next
        Return IsValid

    End Function

End Class

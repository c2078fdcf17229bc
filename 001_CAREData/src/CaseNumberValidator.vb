' Requires a non-empty Name on a case number. Validate resets IsValid, applies every rule in the
' list without stopping early and returns True only when all rules pass.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class CaseNumberValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of CaseNumber)

    Private repository As CaseNumberRepository
    Private entityRecord As CaseNumber

    Public Sub New(ByRef repository As CaseNumberRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        ' This is the only rule, and any rule added to the list here is also run by Validate.
        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
    End Sub


    Public Function Validate(ByRef recordToValidate As CaseNumber) As Boolean Implements ICustomEntityValidator(Of CaseNumber).Validate
        entityRecord = recordToValidate
        IsValid = True

        For Each v In Validations
            If Not v.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function


End Class

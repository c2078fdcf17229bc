' Validates a FamilyMember record for FamilyMemberRepository, which installs this as its primary
' validator. The only rule, added in the constructor, requires a non-empty Name. Validate resets
' IsValid, runs each rule against the record and returns False if any rule fails, leaving no
' message of its own.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class FamilyMemberValidator

    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilyMember)

    Private repository As FamilyMemberRepository
    Private entityRecord As FamilyMember

    Sub New(ByRef repository As FamilyMemberRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))

    End Sub

    Public Function Validate(ByRef recordToValidate As FamilyMember) As Boolean Implements ICustomEntityValidator(Of FamilyMember).Validate

        entityRecord = recordToValidate
        IsValid = True

        For Each validation In Validations
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

End Class

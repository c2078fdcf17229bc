' Checks a Gender before it is saved, using a single rule that Name is not empty; GenderRepository
' installs it as its PrimaryValidator.
Imports System.Data.Entity
Imports CAREData.ModelValidation

Public Class GenderValidator
    Inherits ModelValidation.ValidatorBase
    Implements ICustomEntityValidator(Of Gender)

    Private repository As GenderRepository

    Private entityRecord As Gender

    Public Sub New(ByRef repository As GenderRepository)
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository

        ' Add Validations

        Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Public Function Validate(ByRef recordToValidate As Gender) As Boolean Implements ICustomEntityValidator(Of Gender).Validate
        ' Reset on each call so that an earlier failure does not carry over; with one rule, the
        ' result is just that rule's outcome.
        IsValid = True
        entityRecord = recordToValidate
        For Each validation As ValidationBase In Validations
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class

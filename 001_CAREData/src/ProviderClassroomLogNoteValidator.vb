' Checks a ClassroomLogNote against rules on its LogDate field. The constructor fills the shared
' rule list once. Each call to Validate runs that list against the given note and returns true
' only when every rule passes.
Option Explicit On

Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class ProviderClassroomLogNoteValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ClassroomLogNote)

    Private repository As ProviderClassroomLogNoteRepository
    Private LogNote As ClassroomLogNote

    Sub New(ByRef repository As ProviderClassroomLogNoteRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        ' LogDate is checked for presence and then for a valid date. Both checks always run.
        Validations.Add(New ValidateNotEmpty("LogDate", "You must enter a log date."))
        Validations.Add(New ValidateDate("LogDate", "You must enter a valid date."))

    End Sub

    Public Function Validate(ByRef eligibilityToValidate As ClassroomLogNote) As Boolean Implements ICustomEntityValidator(Of ClassroomLogNote).Validate
        ' IsValid is reset at the start of each call so that a failure from an earlier note does
        ' not carry into this result.
        IsValid = True

        LogNote = eligibilityToValidate

        For Each v In Validations
            ' A failing rule only clears the flag and does not exit the loop, so the later rules
            ' still run against the same note.
            If v.Validate(LogNote) = False Then IsValid = False
        Next

        Return IsValid

    End Function

End Class

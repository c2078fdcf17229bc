' Checks a Classroom's name, opening hours and effective start and stop dates with rules that the
' constructor builds once into the shared Validations list. Validate resets the IsValid flag and
' keeps the given classroom in a field. It then runs the rules in the order they were added,
' including a cross-field date range check, and returns the combined outcome.
Option Explicit On

Imports CAREData.ModelValidation

Public Class ProviderClassroomValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Classroom)

    Private repository As ProviderClassroomRepository
    Private Classroom As Classroom

    Sub New(ByRef repository As ProviderClassroomRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New Validations.ValidateNotEmpty("Name", "You must enter a class name."))
        Validations.Add(New Validations.ValidateTime("HoursFrom", "You must enter a valid time."))
        Validations.Add(New Validations.ValidateTime("HoursTo", "You must enter a valid time."))
        Validations.Add(New Validations.ValidateDate("MHCStartDate", "A valid effective start date is invalid."))
        Validations.Add(New Validations.ValidateDate("MHCStopDate", "A valid effective stop date is invalid."))
        ' Compares the start and stop date fields that were each checked on their own above.
        Validations.Add(New Validations.ValidateDateRange("MHCStartDate", "MHCStopDate", "Stop date must be on or after start date."))

    End Sub

    Public Function Validate(ByRef classroomToValidate As Classroom) As Boolean Implements ICustomEntityValidator(Of Classroom).Validate
        ' The flag is set back to True on every call, so a classroom that fails once does not make
        ' a later valid classroom fail.
        IsValid = True

        Classroom = classroomToValidate

        ' Every validation runs, even after one has failed.
        For Each v In Validations
            ' The results are combined as a logical AND because only a failure ever writes to the
            ' flag. For example, if only the date range rule fails, the loop ends with IsValid
            ' False.
            If v.Validate(Classroom) = False Then IsValid = False
        Next

        Return IsValid

    End Function

End Class

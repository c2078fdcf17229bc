' Checks a child program schedule against a fixed list of rules. Both dates must be valid, the
' stop date must be on or after the start date, and a program must be chosen. The constructor
' builds the rule list once, and Validate runs every rule on each call.
Imports CAREData.ModelValidation

Public Class ChildProgramScheduleValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ChildProgramSchedule)

    Private repository As ChildProgramScheduleRepository
    Private ChildProgramSchedule As ChildProgramSchedule


    Public Sub New(ByRef repository As ChildProgramScheduleRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New Validations.ValidateDate("StartDate", "The start date you entered is invalid."))
        Validations.Add(New Validations.ValidateDate("StopDate", "The stop date you entered is invalid."))
        Validations.Add(New Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
        Validations.Add(New Validations.ValidateNotEmptyListItem("ProgramID", "An program name is required."))
    End Sub

    ''' <summary>
    ''' Every rule runs even after one fails, so all errors are collected in a single pass. IsValid
    ''' is reset to True first and ends as False if any rule failed. The record is kept in a field
    ''' while the rules run.
    ''' </summary>
    Public Function Validate(ByRef childAbsenceToValidate As ChildProgramSchedule) As Boolean Implements ICustomEntityValidator(Of ChildProgramSchedule).Validate
        ChildProgramSchedule = childAbsenceToValidate
        IsValid = True

        'Validate Base Rules
        For Each valrule In Validations
            If Not valrule.Validate(ChildProgramSchedule) Then
                IsValid = False
            End If
        Next


        Return IsValid

    End Function


End Class

' Validates a teacher schedule record against its rule list. Validate resets IsValid, keeps the
' record in a field, runs every rule and returns False if any rule fails.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREData.CustomValidations

Public Class TeacherScheduleValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of TeacherSchedule)

    Private repository As ProviderClassroomTeacherScheduleRepository
    Private record As TeacherSchedule

    Sub New(ByRef repository As ProviderClassroomTeacherScheduleRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        ' The only rule: Hours must be numeric; no rule here looks at StartTime, StopTime or Day.
        Validations.Add(New ValidateNumeric("Hours", "Hours must be a Numeric value."))
    End Sub

    ''' <summary>
    ''' The schedule repository keeps this one instance as its PrimaryValidator.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As TeacherSchedule) As Boolean Implements ICustomEntityValidator(Of TeacherSchedule).Validate
        ' Reset per call, since every schedule is checked by this same instance.
        IsValid = True
        record = recordToValidate

        For Each validation As ValidationBase In Validations
            If Not validation.Validate(record) Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

End Class

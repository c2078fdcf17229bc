' Checks a ScheduleComplianceTask against a list of field checks built once in the constructor,
' which holds a single date check on CompletionDate, and reports whether every check passed.
Imports CAREData.ModelValidation

Public Class ScheduleComplianceTaskValidator : Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ScheduleComplianceTask)

    Private repository As ScheduleComplianceTaskRepository
    Private ScheduleStatusEntry As ScheduleComplianceTask

    Public Sub New(ByRef repository As ScheduleComplianceTaskRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)

        Me.repository = repository
        Me.Validations.Add(New ModelValidation.Validations.ValidateDate("CompletionDate", "A valid effective CompletionDate is invalid."))
    End Sub

    Public Function Validate(ByRef recordToValidate As ScheduleComplianceTask) As Boolean Implements ICustomEntityValidator(Of ScheduleComplianceTask).Validate
        ' IsValid is reset on each call so that a failure from an earlier record does not carry
        ' over.
        IsValid = True
        Me.ScheduleStatusEntry = recordToValidate
        ' All checks run on every call.
        For Each _validation In Validations
            'Cast record to appropriate type before passing to validations

            If Not _validation.Validate(Me.ScheduleStatusEntry) Then IsValid = False
        Next
        Return IsValid
    End Function
End Class

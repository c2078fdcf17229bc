' Checks a ScheduleStatus against a rule list built in the constructor and returns True only when
' every rule passes. The list currently holds one non-empty Name rule.
Imports CAREData.ModelValidation

Public Class ScheduleStatusValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ScheduleStatus)

    Private repository As ScheduleStatusRepository


    Public Sub New(ByRef repository As ScheduleStatusRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Private entityRecord As ScheduleStatus
    ''' <summary>
    ''' IsValid is reset on each call, and all rules run even after a failure, so any failing rule
    ''' makes the result False.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As ScheduleStatus) As Boolean Implements ModelValidation.ICustomEntityValidator(Of ScheduleStatus).Validate
        IsValid = True
        entityRecord = recordToValidate

        For Each v In Validations
            If Not v.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function
End Class

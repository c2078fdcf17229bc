' Validates a ScheduleCompliance by requiring that the repository find at least one compliance
' task linked to it. The outer validator runs each check and copies a failing check's message into
' Message. The nested ValidateLinkedRecords does the lookup through
' ScheduleComplianceRepository.FindComplianceTasks.
Imports CAREData.ModelValidation


Public Class ValidateComplianceTask : Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of ScheduleCompliance)
    ''' <summary>
    ''' Not cleared at the start of Validate, so after a passing call it still holds the last
    ''' failure text. When several checks fail, the last one's message wins.
    ''' </summary>
    Public Message As String = ""
    Private repository As ScheduleComplianceRepository
    Private recordToValidate As ScheduleCompliance

    Public Sub New(ByRef repository As ScheduleComplianceRepository)
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateLinkedRecords("ScheduleComplianceID", Me.repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As ScheduleCompliance) As Boolean Implements ModelValidation.ICustomEntityValidator(Of ScheduleCompliance).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate
        ' All checks run even after one fails.
        For Each validation In Validations
            If Not validation.Validate(Me.recordToValidate) Then
                Message = validation.Message
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

    Public Class ValidateLinkedRecords : Inherits ModelValidation.ValidationBase
        Private repository As ScheduleComplianceRepository

        Public Sub New(_field As String, ByRef repository As ScheduleComplianceRepository)
            ' The message starts empty and is filled in only when the check fails.
            MyBase.New(_field, "", ModelValidation.ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' dataObject arrives as Object and is passed on to a ScheduleCompliance parameter, so
            ' the conversion happens at run time.
            IsValid = CheckComplianceTask(dataObject)
            Return IsValid
        End Function

        Public Function CheckComplianceTask(ByRef scheduleCompliance As ScheduleCompliance) As Boolean
            ' A count of zero means no tasks are linked to this compliance record's ID, so
            ' validation fails with a prompt to select one.
            If repository.FindComplianceTasks(scheduleCompliance.ID).Count <= 0 Then
                Message = String.Format("Please select at least one compliance task.")
                Return False
            Else
                Return True
            End If
        End Function
    End Class

End Class

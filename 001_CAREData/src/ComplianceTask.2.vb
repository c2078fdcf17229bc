' Holds the save-time and delete-time validators for compliance tasks. The save validator requires
' a non-empty Name. The delete validator runs one nested rule that asks the repository whether any
' family, provider or schedule compliance-task row references the task. When that rule refuses,
' the validator keeps its message. Each Validate call resets IsValid and runs every rule in its
' list.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class ComplianceTaskValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ComplianceTask)

    Private repository As ComplianceTaskRepository
    Private entityRecord As ComplianceTask

    Public Sub New(ByRef repository As ComplianceTaskRepository)
        MyBase.New()
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateNotEmpty(NameOf(ComplianceTask.Name), "You must enter a name."))
    End Sub


    Public Function Validate(ByRef recordToValidate As ComplianceTask) As Boolean Implements ICustomEntityValidator(Of ComplianceTask).Validate
        ' Cleared on each call so a previous failure does not leak into this result.
        IsValid = True
        Me.entityRecord = recordToValidate

        For Each validation As ValidationBase In Validations
            If Not validation.Validate(entityRecord) Then IsValid = False
        Next

        Return IsValid

    End Function
End Class


Public Class ComplianceTaskDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ComplianceTask)

    Public Message As String

    Private repository As ComplianceTaskRepository
    Private recordToValidate As ComplianceTask

    Public Sub New(ByRef repository As ComplianceTaskRepository)
        MyBase.New()
        IsValid = True
        ' Stays empty unless a rule fails during Validate.
        Message = ""
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateLinkedRecords("ComplianceTaskID", Me.repository))
    End Sub


    Public Function Validate(ByRef recordToValidate As ComplianceTask) As Boolean Implements ICustomEntityValidator(Of ComplianceTask).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each validation As ValidationBase In Validations
            ' The last failing rule's message wins when more than one fails.
            If Not validation.Validate(Me.recordToValidate) Then
                Message = validation.Message
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

    Public Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As ComplianceTaskRepository
        Public Sub New(_field As String, ByRef repository As ComplianceTaskRepository)
            ' Built with an empty message and server scope; Validate sets Message itself when it
            ' refuses.
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' The argument is treated as a ComplianceTask; only its ID is read by the checks.
            Dim [record] As ComplianceTask = dataObject

            ' Checks run in the order family, provider, schedule; the first link found sets the
            ' message and the later queries are skipped. Example: a task used only by a schedule
            ' passes the first two checks and fails the third.
            If (CheckFamilyComplianceTasks([record])) Then
                Message = "A family in the system is assigned this ComplianceTask. The ComplianceTask cannot be deleted."
                Return False
            ElseIf CheckProviderComplianceTasks([record]) Then
                Message = "A provider in the system is assigned this ComplianceTask. The ComplianceTask cannot be deleted."
                Return False
            ElseIf CheckScheduleComplianceTasks([record]) Then
                Message = "A provider in the system is assigned this ComplianceTask. The ComplianceTask cannot be deleted."
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Each check passes the task's ID to the matching repository query.
        ''' </summary>
        Public Function CheckFamilyComplianceTasks(ByRef [record] As ComplianceTask) As Boolean
            Return repository.HasFamilyWithComplianceTask([record].ID)
        End Function

        Public Function CheckProviderComplianceTasks(ByRef [record] As ComplianceTask) As Boolean
            Return repository.HasProviderWithComplianceTask([record].ID)
        End Function

        Public Function CheckScheduleComplianceTasks(ByRef [record] As ComplianceTask) As Boolean
            Return repository.HasScheduleWithComplianceTask([record].ID)
        End Function
    End Class

End Class

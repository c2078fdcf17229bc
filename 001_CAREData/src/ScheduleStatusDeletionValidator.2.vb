' Refuses deletion of a schedule status while the repository reports it in use. The validator
' holds one nested rule, which calls the ScheduleStatusRepository it was given. On failure,
' Validate copies that rule's text into Message so a caller can report why.
Imports CAREData.ModelValidation

Public Class ScheduleStatusDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ScheduleStatus)

    ''' <summary>
    ''' Keeps its last value between calls, since Validate resets only IsValid.
    ''' </summary>
    Public Message As String = ""
    Private repository As ScheduleStatusRepository

    Private recordToValidate As ScheduleStatus

    Public Sub New(ByRef repository As ScheduleStatusRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateLinkedRecords("ScheduleStatusID", Me.repository))

    End Sub

    Public Function Validate(ByRef recordToValidate As ScheduleStatus) As Boolean Implements ICustomEntityValidator(Of ScheduleStatus).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate
        With Me.recordToValidate

            For Each validation In Validations
                If Not validation.Validate(Me.recordToValidate) Then
                    Me.Message = validation.Message
                    Me.IsValid = False
                End If
            Next

        End With
        Return IsValid
    End Function


    Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As ScheduleStatusRepository

        Public Sub New(ByVal _field As String, ByRef repository As ScheduleStatusRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' For a status whose repository check returns True, this rule sets its message and
            ' returns False, which makes Validate return False.
            If CheckScheduleStatuss(dataObject) Then
                Message = "This Schedule Status is assigned to one or more schedules. This Schedule Status cannot be deleted."
                Return False
            Else
                Return True
            End If
        End Function

        Public Function CheckScheduleStatuss(ByRef record As ScheduleStatus) As Boolean
            ' Only the record's ID is passed on; a null record fails on record.ID before the
            ' repository is reached.
            Return repository.HasProviderPaymentWithScheduleStatus(record.ID)
        End Function

    End Class

End Class

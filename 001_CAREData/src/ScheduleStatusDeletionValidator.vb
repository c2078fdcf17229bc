' Decides whether a ScheduleStatus may be deleted. It looks for provider payment history items
' whose schedule carries that status. The nested ValidateLinkedRecords rule calls the repository's
' HasProviderPaymentWithScheduleStatus with the record's ID and fails with a message when a match
' exists. The outer Validate runs the rules and copies a failing rule's message into Message,
' which ScheduleStatusRepository.Delete throws as the exception text.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class ScheduleStatusDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ScheduleStatus)

    ''' <summary>
    ''' Receives the failing rule's message during Validate.
    ''' </summary>
    Public Message As String = ""
    Public Class ValidateLinkedRecords
        Inherits ModelValidation.ValidationBase

        Private repository As ScheduleStatusRepository

        Public Sub New(_field As String, ByRef repository As ScheduleStatusRepository)
            ' The message starts empty and is set only when a linked payment item is found.
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' The object is treated as a ScheduleStatus. The rule returns False when a linked
            ' provider payment item exists.
            Dim record As ScheduleStatus = dataObject
            If CheckScheduleStatuss(record) Then
                Me.Message = "This Schedule Status is assigned to one or more families. The Schedule Status cannot be deleted."
                Return False
            End If
            Return True
        End Function

        Public Function CheckScheduleStatuss(ByRef record As ScheduleStatus) As Boolean
            ' The lookup runs against provider payment history items, not against families
            ' directly.
            Return repository.HasProviderPaymentWithScheduleStatus(record.ID)
        End Function
    End Class

    Public Sub New(ByRef repository As ScheduleStatusRepository)
        Me.repository = repository
        ' The rule is labelled with the field name ScheduleStatusID.
        Validations.Add(New ValidateLinkedRecords("ScheduleStatusID", Me.repository))

    End Sub

    Private repository As ScheduleStatusRepository
    Private recordToValidate As ScheduleStatus
    Public Function Validate(ByRef recordToValidate As ScheduleStatus) As Boolean Implements ICustomEntityValidator(Of ScheduleStatus).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each v In Validations
            If Not v.Validate(Me.recordToValidate) Then
                ' With more than one failing rule, the last message is the one kept.
                Message = v.Message
                IsValid = False
            End If
        Next
        Return IsValid
    End Function
End Class

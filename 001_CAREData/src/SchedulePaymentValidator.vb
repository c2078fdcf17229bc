' Blocks edits to a Schedule once payments for it have been submitted. The nested ValidatePayment
' asks ScheduleRepository.ValidatePayments about the schedule's ID and fails with a fixed message
' when it returns False. The outer validator runs that single validation and copies the failure
' text into Message.
Imports CAREData.ModelValidation

Public Class SchedulePaymentValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Schedule)
    Public Class ValidatePayment
        Inherits ValidationBase

        Private scheduleRepository As ScheduleRepository

        Public Sub New(ByVal _field As String, ByRef scheduleRepository As ScheduleRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.scheduleRepository = scheduleRepository
        End Sub

        ''' <summary>
        ''' The sense is reversed from the deletion checks: ValidPayment returning True means
        ''' editing is allowed.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            If Not ValidPayment(dataObject) Then
                Message = "Payments for this schedule have been submitted.  You cannot make any further edits except for the reference # and schedule stop date fields."
                Return False
            End If

            Return True
        End Function
        Public Function ValidPayment(ByRef schedule As Schedule) As Boolean
            ' Only the ID is sent, so the answer depends on stored payments, not on the edited
            ' field values.
            Return scheduleRepository.ValidatePayments(schedule.ID)
        End Function

    End Class

    Public Message As String = ""
    Private repository As ScheduleRepository
    Private recordToValidate As Schedule
    Public Sub New(ByRef repository As ScheduleRepository)
        MyBase.IsValid = True
        Me.repository = repository

        MyBase.Validations = New List(Of ValidationBase)
        MyBase.Validations.Add(New ValidatePayment("ScheduleID", Me.repository))
    End Sub

    ''' <summary>
    ''' Runs every validation, and the last failure sets Message.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As Schedule) As Boolean Implements ICustomEntityValidator(Of Schedule).Validate
        ' IsValid is reset for each call, but Message keeps earlier text until a new failure
        ' replaces it.
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each validation In MyBase.Validations
            If Not validation.Validate(Me.recordToValidate) Then
                Message = validation.Message
                IsValid = False
            End If
        Next

        Return IsValid
    End Function
End Class

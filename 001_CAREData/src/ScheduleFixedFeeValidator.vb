''' <summary>
''' Checks a ScheduleFixedFee against rules built once in the constructor: required and format
''' checks on fee date, description, amount and what the fee applies to, plus a server-scoped rule
''' that asks the schedule repository about payments for the fee's schedule. Validate resets
''' IsValid, runs every rule in list order, and returns False if any rule failed. The nested
''' ValidatePaymentsSubmitted rule receives both repositories but only queries the schedule
''' repository.
''' </summary>
Public Class ScheduleFixedFeeValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of ScheduleFixedFee)

    Private repository As ScheduleFixedFeeRepository
    Private repository2 As ScheduleRepository
    ''' <summary>
    ''' Set on each Validate call to the entity being checked, so it holds the most recent entity.
    ''' </summary>
    Private ScheduleFixedFee As ScheduleFixedFee

    Public Sub New(ByRef repository As ScheduleFixedFeeRepository,
                   ByRef repository2 As ScheduleRepository)

        ' IsValid starts True here.
        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        Me.repository2 = repository2

        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("FeeDate", "You must enter a fee date."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateDate("FeeDate", "You must enter a valid date."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Description", "You must enter a description."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Amount", "You must enter an amount."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateCurrency("Amount", "You must enter a valid monetary amount."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("AppliesTo", "You must select what this fee applies to."))
        ' Keyed to ScheduleID because the payment check is made for the whole schedule, not for
        ' this fee's own fields.
        Me.Validations.Add(New ValidatePaymentsSubmitted("ScheduleID", "Payments for this schedule have been submitted.  You cannot make any further edits except for the reference # and schedule stop date fields.", Me.repository, Me.repository2))
    End Sub

    Public Function Validate(ByRef entityToValidate As ScheduleFixedFee) As Boolean Implements ModelValidation.ICustomEntityValidator(Of ScheduleFixedFee).Validate
        ' Reset on each call so a failure from an earlier entity does not carry over to this one.
        IsValid = True
        Me.ScheduleFixedFee = entityToValidate
        ' No early exit: every rule runs even after one fails.
        For Each validation As ModelValidation.ValidationBase In Me.Validations
            If Not validation.Validate(Me.ScheduleFixedFee) Then
                Me.IsValid = False
            End If
        Next
        Return Me.IsValid
    End Function

    Public Class ValidatePaymentsSubmitted
        Inherits ModelValidation.ValidationBase

        Private scheduleRepository As ScheduleRepository
        Private scheduleFixedFeeRepository As ScheduleFixedFeeRepository

        Public Sub New(ByVal _field As String, ByVal _errorMessage As String,
                       ByRef scheduleFixedFeeRepository As ScheduleFixedFeeRepository,
                       ByRef scheduleRepository As ScheduleRepository)
            MyBase.New(_field, _errorMessage, ModelValidation.ValidationScope.Server)
            Me.scheduleFixedFeeRepository = scheduleFixedFeeRepository
            Me.scheduleRepository = scheduleRepository
        End Sub

        ''' <summary>
        ''' Returns exactly what ValidPayment returns; the Object argument is handed on as a
        ''' ScheduleFixedFee.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            If Me.ValidPayment(dataObject) Then
                Return True
            Else
                Return False
            End If

        End Function

        Public Function ValidPayment(ByRef scheduleFixedFee As ScheduleFixedFee) As Boolean
            ' A True result from ValidatePayments for this schedule means the rule passes.
            Return scheduleRepository.ValidatePayments(scheduleFixedFee.ScheduleID)
        End Function


    End Class

End Class

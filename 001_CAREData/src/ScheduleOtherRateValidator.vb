' Validates a schedule other rate by running a list of checks built in the constructor. Rate type,
' care time and payment type must be chosen, and the rate must be present and a valid currency
' amount. A server-side check must also confirm that the schedule's payments allow the edit.
' Validate passes the rate through every check and combines their results, and the last check
' hands its decision to the schedule repository's ValidatePayments for the rate's ScheduleID.
Imports CAREData.ModelValidation

Public Class ScheduleOtherRateValidator

    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ScheduleOtherRate)

    Private repository As ScheduleOtherRateRepository
    Private repository2 As ScheduleRepository

    Sub New(ByRef repository As ScheduleOtherRateRepository, ByRef repository2 As ScheduleRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)()
        Me.repository = repository
        Me.repository2 = repository2

        Me.Validations.Add(New Validations.ValidateNotEmptyListItem("RateTypeID", "You must select a rate type."))
        Me.Validations.Add(New Validations.ValidateNotEmptyListItem("CareTimeID", "You must select a care time."))
        Me.Validations.Add(New Validations.ValidateNotEmptyListItem("PaymentTypeID", "You must select a payment type."))
        Me.Validations.Add(New Validations.ValidateNotEmpty("Rate", "A rate is required."))
        Me.Validations.Add(New Validations.ValidateCurrency("Rate", "You enter a valid rate."))
        ' The message applies to the whole schedule, since the check is keyed on ScheduleID rather
        ' than on the rate itself.
        Me.Validations.Add(New ValidatePaymentsSubmitted("ScheduleID", "Payments for this schedule have been submitted.  You cannot make any further edits except for the reference # and schedule stop date fields.", Me.repository, Me.repository2))
    End Sub

    Private ScheduleOtherRate As ScheduleOtherRate

    Public Function Validate(ByRef eligibilityToValidate As ScheduleOtherRate) As Boolean Implements ICustomEntityValidator(Of ScheduleOtherRate).Validate
        IsValid = True

        Me.ScheduleOtherRate = eligibilityToValidate

        ' All checks run even after a failure, so a rate can collect several messages at once.
        For Each validation As ValidationBase In Validations
            If Not validation.Validate(Me.ScheduleOtherRate) Then IsValid = False
        Next

        Return IsValid
    End Function

    Public Class ValidatePaymentsSubmitted

        Inherits ValidationBase

        Private scheduleRepository As ScheduleRepository
        Private ScheduleOtherRateRepository As ScheduleOtherRateRepository

        Public Sub New(_field As String, _errorMessage As String, ByRef ScheduleOtherRateRepository As ScheduleOtherRateRepository, ByRef scheduleRepository As ScheduleRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.ScheduleOtherRateRepository = ScheduleOtherRateRepository
            Me.scheduleRepository = scheduleRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

            'Compare Data
            Dim scheduleOtherRate As ScheduleOtherRate = dataObject
            Dim valid As Boolean
            valid = ValidPayment(scheduleOtherRate)
            dataObject = scheduleOtherRate

            If Not valid Then
                Return False
            Else
                Return True
            End If

        End Function

        Public Function ValidPayment(ByRef scheduleOtherRate As ScheduleOtherRate) As Boolean
            ' The result is whatever ValidatePayments returns for the schedule, and a True value
            ' lets the edit pass.
            Return scheduleRepository.ValidatePayments(scheduleOtherRate.ScheduleID)
        End Function

    End Class

End Class

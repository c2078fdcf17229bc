' Validates a direct-deposit notification with three date rules built once in the constructor.
' Both payment dates must be valid, and the stop date must fall on or after the start date.
' Validate resets IsValid, stores the entity, runs each rule against it and returns whether all of
' them passed.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Public Class ProviderDirectDepositNotificationValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProviderDirectDepositNotification)

    Private repository As ProviderDirectDepositNotificationRepository
    Private ProviderDirectDepositNotification As ProviderDirectDepositNotification

    Public Sub New(ByRef repository As ProviderDirectDepositNotificationRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository

        Me.Validations.Add(New ValidateDate("PaymentStartDate", "The start date you entered is invalid."))
        Me.Validations.Add(New ValidateDate("PaymentStopDate", "The stop date you entered is invalid."))
        Me.Validations.Add(New ValidateDateRange("PaymentStartDate", "PaymentStopDate", "Stop date must be on or after start date."))
    End Sub

    Public Function Validate(ByRef needstatusToValidate As ProviderDirectDepositNotification) As Boolean Implements ICustomEntityValidator(Of ProviderDirectDepositNotification).Validate
        IsValid = True
        Me.ProviderDirectDepositNotification = needstatusToValidate

        ' No rule is skipped after an earlier one fails, and inside the loop IsValid can only
        ' change from True to False.
        For Each v In Me.Validations

            If v.Validate(Me.ProviderDirectDepositNotification) = False Then
                Me.IsValid = False
            End If
        Next

        Return Me.IsValid
    End Function
End Class

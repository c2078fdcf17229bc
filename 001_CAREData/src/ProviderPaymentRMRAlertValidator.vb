' Validates an RMR payment alert by running each rule in its Validations list and reporting
' whether all passed. The constructor leaves that list empty, and with an empty list Validate
' returns True.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Public Class ProviderPaymentRMRAlertValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProviderPaymentRMRAlert)

    Private repository As ProviderPaymentRMRAlertRepository
    Private ProviderPaymentRMRAlert As ProviderPaymentRMRAlert

    Public Sub New(ByRef repository As ProviderPaymentRMRAlertRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository

    End Sub

    Public Function Validate(ByRef needstatusToValidate As ProviderPaymentRMRAlert) As Boolean Implements ICustomEntityValidator(Of ProviderPaymentRMRAlert).Validate
        ' Resetting IsValid at the start keeps a failure from an earlier call from carrying over.
        IsValid = True
        Me.ProviderPaymentRMRAlert = needstatusToValidate

        For Each v In Me.Validations

            If v.Validate(Me.ProviderPaymentRMRAlert) = False Then
                Me.IsValid = False
            End If
        Next

        Return Me.IsValid
    End Function
End Class

' Decides whether a payment method may be deleted. PaymentMethodRepository.Delete builds one of
' these per call, runs Validate, and throws a ModelValidationException carrying Message when it
' returns False. The nested ValidateLinkedRecords rule asks the repository whether any family fee
' history item refers to the method's ID, and blocks the delete if so.
Imports CAREData.ModelValidation


Public Class PaymentMethodDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of PaymentMethod)

    Public Message As String = ""
    Private repository As PaymentMethodRepository
    Private recordToValidate As PaymentMethod

    Public Sub New(ByRef repository As PaymentMethodRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)

        Me.repository = repository

        Validations.Add(New ValidateLinkedRecords("PaymentMethodID", Me.repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As PaymentMethod) As Boolean Implements ICustomEntityValidator(Of PaymentMethod).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each validation As ValidationBase In Validations
            If validation.Validate(Me.recordToValidate) = False Then
                ' Only the message of the last failing rule is kept; with the single rule added in
                ' the constructor, that is the linked-record message.
                Message = validation.Message
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

    Public Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As PaymentMethodRepository

        Public Sub New(ByVal _field As String, ByRef repository As PaymentMethodRepository)
            ' The base message is left empty because Validate sets Message itself when the check
            ' fails.
            MyBase.New(_field, "", ValidationScope.Server)

            Me.repository = repository
        End Sub

        ''' <summary>
        ''' If dataObject is Nothing, the cast gives Nothing and reading method.ID in
        ''' CheckPaymentMethods throws a NullReferenceException.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            'cast the data object
            Dim method As PaymentMethod = dataObject

            'validate the field
            If CheckPaymentMethods(method) Then
                Message = "A family fee in the system is assigned this payment method. The payment method cannot be deleted."
                Return False
            End If

            Return True
        End Function

        Public Function CheckPaymentMethods(ByRef method As PaymentMethod) As Boolean
            ' True when at least one FamilyFeeHistoryItems row has this PaymentMethodID; for
            ' example, ID 3 used by one fee gives True, so Validate returns False.
            Return repository.HasFamilyFeeWithPaymentMethod(method.ID)
        End Function
    End Class
End Class

' Checks a PaymentMethod before it is saved by running each rule in Validations against it. The
' repository sets this as its primary validator, and the rules require both a non-empty Name and a
' non-empty Code.
Imports CAREData.ModelValidation

Public Class PaymentMethodValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of PaymentMethod)

    Private repository As PaymentMethodRepository
    Private entityRecord As PaymentMethod

    Public Sub New(ByRef repository As PaymentMethodRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)

        Validations.Add(New Validations.ValidateNotEmpty("Name", "You must enter a name."))
        Validations.Add(New Validations.ValidateNotEmpty("Code", "You must enter a code."))

        Me.repository = repository
    End Sub


    Public Function Validate(ByRef recordToValidate As PaymentMethod) As Boolean Implements ICustomEntityValidator(Of PaymentMethod).Validate
        entityRecord = recordToValidate
        IsValid = True

        ' The loop does not stop at the first failure, so both the Name and Code rules run even
        ' when the first one fails.
        For Each validation As ValidationBase In Validations
            If validation.Validate(entityRecord) = False Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function
End Class

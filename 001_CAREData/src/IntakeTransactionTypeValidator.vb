' Checks that an intake transaction type has a non-empty Name and Code, using the two rules
' registered in the constructor and run by Validate.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class IntakeTransactionTypeValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of IntakeTransactionType)

    Private repository As IntakeTransactionTypeRepository
    Private entityRecord As IntakeTransactionType

    Public Sub New(ByRef repository As IntakeTransactionTypeRepository)
        MyBase.New()
        Me.repository = repository
        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
        Validations.Add(New ValidateNotEmpty("Code", "You must enter a code."))
    End Sub

    Function Validate(ByRef recordToValidate As IntakeTransactionType) As Boolean Implements ICustomEntityValidator(Of IntakeTransactionType).Validate
        ' Reset on each call so a failure from an earlier record does not carry over.
        IsValid = True
        entityRecord = recordToValidate

        ' Every rule runs, even after one has failed.
        For Each Validation In Validations
            If Not Validation.Validate(entityRecord) Then IsValid = False
        Next

        Return IsValid
    End Function
End Class

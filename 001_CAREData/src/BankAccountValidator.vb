' Checks a bank account record against a fixed list of field rules built in the constructor: the
' zip code format, a non-empty account number and a non-empty code. Validate resets IsValid, runs
' every rule against the record and returns False if any rule fails.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class BankAccountValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of BankAccount)

    Private repository As BankAccountRepository
    Private entityRecord As BankAccount

    Public Sub New(ByRef repository As BankAccountRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository


        Validations.Add(New ValidateZipCode("ZipCode", "You must enter a 5 or 9 digit zipcode."))
        Validations.Add(New ValidateNotEmpty("BankAccountNumber", "A bank account number is required."))
        Validations.Add(New ValidateNotEmpty("Code", "A bank account code is required."))
    End Sub


    Public Function Validate(ByRef recordToValidate As BankAccount) As Boolean Implements ICustomEntityValidator(Of BankAccount).Validate
        entityRecord = recordToValidate
        IsValid = True

        ' There is no early exit, so every rule is evaluated even after one fails.
        For Each v In Validations
            If Not v.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function


End Class

' Checks a family service need contact against a list of rules, which the constructor fills with
' one phone-number rule. Validate resets IsValid, runs every rule even after one fails, and
' returns whether all of them passed.
Imports CAREData.ModelValidation

Public Class FamilyServiceNeedContactsValidator : Inherits ValidatorBase : Implements ICustomEntityValidator(Of FamilyServiceNeedContact)
    Private repository As FamilyServiceNeedContactsRepository
    Private entityRecord As FamilyServiceNeedContact
    Sub New(ByRef repository As FamilyServiceNeedContactsRepository)
        IsValid = True

        Validations = New List(Of ValidationBase)()

        Me.repository = repository

        Validations.Add(New Validations.ValidatePhone("PhoneNumber", "A valid phone number is required. Please enter a 10-digit phone number starting with area code."))
    End Sub
    Public Function Validate(ByRef entityToValidate As FamilyServiceNeedContact) As Boolean Implements ICustomEntityValidator(Of FamilyServiceNeedContact).Validate
        ' The entity stays in entityRecord after the call until the next Validate replaces it.
        entityRecord = entityToValidate
        IsValid = True

        Dim enumerator = Validations.GetEnumerator

        Try
            While enumerator.MoveNext
                Dim Validation As ValidationBase = enumerator.Current

                If Validation.Validate(entityRecord) = False Then
                    IsValid = False
                End If
            End While
        Finally
            ' Disposing in Finally releases the enumerator even if a rule throws.
            enumerator.Dispose()
        End Try

        Return IsValid
    End Function
End Class

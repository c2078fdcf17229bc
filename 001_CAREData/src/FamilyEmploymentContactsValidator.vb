' Checks a family employment contact by running each entry in Validations; the constructor
' registers one phone-number check on PhoneNumber. Validate stores the entity, resets IsValid and
' returns True only if every check passed.
Imports CAREData.ModelValidation

Public Class FamilyEmploymentContactsValidator : Inherits ValidatorBase
Implements ICustomEntityValidator(Of FamilyEmploymentContact)
    Private repository As FamilyEmploymentContactsRepository
    Private entityRecord As FamilyEmploymentContact

    Sub New(ByRef repository As FamilyEmploymentContactsRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)

        Me.repository = repository
        Validations.Add(New Validations.ValidatePhone("PhoneNumber", "A valid phone number is required. Please enter a 10-digit phone number starting with area code."))
    End Sub

    Public Function Validate(ByRef entityToValidate As FamilyEmploymentContact) As Boolean Implements ICustomEntityValidator(Of FamilyEmploymentContact).Validate
        ' The entity is kept in a field and passed to each validation.
        entityRecord = entityToValidate
        ' The reset stops a failure from an earlier call carrying into this one.
        IsValid = True

        ' Every validation runs even after one fails. Inside the loop IsValid only ever turns False.
        For Each validator In Validations
            If Not validator.Validate(entityRecord) Then IsValid = False
        Next

        Return IsValid
    End Function

End Class

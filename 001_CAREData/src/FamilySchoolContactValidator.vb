' Validates a FamilySchoolContact by running the rule objects that the constructor adds to
' Validations against the record, and returns True only when every rule passes.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations


''' <summary>
''' Checks only the contact's phone number. A failure sets IsValid to False and Validate returns
''' False.
''' </summary>
Public Class FamilySchoolContactValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilySchoolContact)

    Dim repository As FamilySchoolContactRepository


    Dim entityRecord As FamilySchoolContact
    Public Sub New(ByRef repository As FamilySchoolContactRepository)
        IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidatePhone("PhoneNumber", "A valid phone number is required. Please enter a 10-digit phone number starting with area code."))
    End Sub
    Public Function Validate(ByRef eligibilityToValidate As FamilySchoolContact) As Boolean Implements ICustomEntityValidator(Of FamilySchoolContact).Validate
        entityRecord = eligibilityToValidate
        ' Reset on each call so a failure from an earlier record does not carry over when the same
        ' validator instance is reused.
        IsValid = True
        For Each validation As ValidationBase In Validations
            ' The loop does not stop at the first failure; all rules run, and any single False
            ' makes the overall result False.
            If validation.Validate(entityRecord) = False Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class

' Validates a family contact by running a fixed list of field rules, built once in the
' constructor, against the record and combining their results. The repository passes itself in and
' installs this object as its primary validator. Validate resets the overall flag on each call, so
' one validator instance can be reused for many records.
Imports CAREData.ModelValidation
Public Class ContactValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilyContact)
    Private repository As FamilyContactRepository
    Private FamilyContact As FamilyContact
    Public Sub New(ByRef repository As FamilyContactRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        ' Detail is checked twice: once for presence and once with the phone rule.
        Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("ParentTypeID", "You must enter a valid parent."))
        Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("ContactTypeID", "You must enter a valid contact type."))
        Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Detail", "You must enter a valid phone number or email."))
        Validations.Add(New ModelValidation.Validations.ValidatePhone("Detail", "You must enter a valid Phone Number or Email."))
    End Sub

    Public Function Validate(ByRef contactToValidate As FamilyContact) As Boolean Implements ICustomEntityValidator(Of FamilyContact).Validate
        ' The flag is reset here so that a failure on an earlier record does not carry over to
        ' this one.
        IsValid = True
        FamilyContact = contactToValidate
        ' Every rule runs, even after one fails, so each failing rule is evaluated rather than
        ' only the first.
        For Each valid As ValidationBase In Validations
            If Not valid.Validate(FamilyContact) Then
                Me.IsValid = False
            End If
        Next
        Return IsValid
    End Function
End Class

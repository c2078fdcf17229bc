''' <summary>
''' Validates a User by running the list of checks built in the constructor, which require Logon and
''' DivisionID to be non-empty. Validate stores the record, passes it to each check in turn and
''' returns False if any of them failed. IsValid is reset on each call, so one instance can check
''' several users in sequence. The repository given to the constructor is kept in a field for the
''' validator's lifetime.
''' </summary>
Public Class UserValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of User)

    Private repository As UserRepository
    Private recordToValidate As User

    Public Sub New(ByRef repository As UserRepository)
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        ' Every user needs a Logon and a DivisionID.
        Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Logon", "You must enter a user logon."))
        Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("DivisionID", "You must enter a division."))
    End Sub

    Public Function Validate(ByRef recordToValidate As User) As Boolean Implements ModelValidation.ICustomEntityValidator(Of User).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate

        ' All checks run even after one fails.
        For Each validation As ModelValidation.ValidationBase In Validations
            If Not validation.Validate(Me.recordToValidate) Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

End Class

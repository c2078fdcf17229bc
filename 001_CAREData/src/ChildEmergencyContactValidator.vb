' Checks a child emergency contact by running three phone-number checks against the contact passed
' to Validate. The checks are built once in the constructor. Every check runs even after one
' fails, and the result is true only when all of them pass.
Imports Microsoft.VisualBasic
Imports System.Collections.Generic
Imports CAREData.ModelValidation

Public Class ChildEmergencyContactValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ChildEmergencyContact)

    Private repository As ChildEmergencyContactRepository
    Private ChildEmergencyContact As ChildEmergencyContact

    Public Sub New(ByRef repository As ChildEmergencyContactRepository)

        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository
        Me.Validations.Add(New Validations.ValidatePhone("PhoneNumber", "You must enter a valid Phone Number."))
        Me.Validations.Add(New Validations.ValidatePhone("HomePhoneNumber", "You must enter a valid Phone Number."))
        Me.Validations.Add(New Validations.ValidatePhone("CellPhoneNumber", "You must enter a valid Phone Number."))

    End Sub

    Public Function Validate(ByRef contactToValidate As ChildEmergencyContact) As Boolean Implements ICustomEntityValidator(Of ChildEmergencyContact).Validate

        Me.ChildEmergencyContact = contactToValidate
        ' IsValid is reset on each call, so a failure from an earlier contact does not carry over
        ' to this one.
        Me.IsValid = True

        For Each v As ValidationBase In Me.Validations

            If Not v.Validate(Me.ChildEmergencyContact) Then Me.IsValid = False

        Next
        Return Me.IsValid

    End Function

End Class

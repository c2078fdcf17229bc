' Checks a ChildNoCareReason record: both dates must be valid, a no care reason must be chosen
' from its list, and the stop date must not come before the start date. Validate applies each rule
' to the entity and returns True only when all four pass.
Imports System.Collections.Generic
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class ChildNoCareReasonValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ChildNoCareReason)

    Private repository As ChildNoCareReasonRepository

    Private ChildNoCareReason As ChildNoCareReason

    Public Sub New(ByRef repository As ChildNoCareReasonRepository)
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)

        'Set local repository to repository object reference - needed for object access.
        Me.repository = repository


        Validations.Add(New ValidateDate("StartDate", "The start date you entered is invalid."))
        Validations.Add(New ValidateDate("StopDate", "The stop date you entered is invalid."))
        ' Checks that a list item was selected for NoCareReasonID, the same kind of rule the other
        ' validators use for their drop-down fields.
        Validations.Add(New ValidateNotEmptyListItem("NoCareReasonID", "A no care reason is required."))
        Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))

    End Sub

    Public Function Validate(ByRef entityToValidate As ChildNoCareReason) As Boolean Implements ICustomEntityValidator(Of ChildNoCareReason).Validate
        'Set argument object to class-level variable so it can be accessed 
        Me.ChildNoCareReason = entityToValidate
        ' Cleared at the start of each call so that an earlier failure does not mark this entity
        ' invalid.
        IsValid = True

        For Each Validation As ValidationBase In Validations
            ' Every rule is evaluated even after a failure, so one call reports all broken rules
            ' rather than only the first.
            If Validation.Validate(Me.ChildNoCareReason) = False Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

End Class

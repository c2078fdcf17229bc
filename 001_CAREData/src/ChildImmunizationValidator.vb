' Checks a ChildImmunization against a fixed set of field rules built once in the constructor.
' Validate runs every rule against the entity and returns True only when none of them fails. Each
' rule names a property by its string name, so these strings must match the entity's property
' names.
Imports System.Collections.Generic
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Linq.Expressions

Public Class ChildImmunizationValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ChildImmunization)

    Private repository As ChildImmunizationRepository

    Private ChildAbsence As ChildImmunization

    Public Sub New(ByRef repository As ChildImmunizationRepository)
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)

        'Set local repository to repository object reference - needed for object access.
        Me.repository = repository


        ' Rules run in the order they are added here, so the ImmunizationDate format check runs
        ' before its required-value check.
        Validations.Add(New ValidateDate("ImmunizationDate", "The start date you entered is invalid."))
        Validations.Add(New ValidateDate("ExemptStopDate", "The TME start date you entered is invalid."))
        Validations.Add(New ValidateNotEmpty("ImmunizationDate", "A start date is required."))
        Validations.Add(New ValidateNotEmptyListItem("ExemptReason", "An exempt reason is required."))
        Validations.Add(New ValidateNotEmptyListItem("ID", "An immunization must be selected."))

    End Sub

    Public Function Validate(ByRef childAbsenceToValidate As ChildImmunization) As Boolean Implements ICustomEntityValidator(Of ChildImmunization).Validate
        'Set argument object to class-level variable so it can be accessed 
        Me.ChildAbsence = childAbsenceToValidate
        ' Reset on each call so that a failure from an earlier entity does not carry over to this
        ' one.
        IsValid = True

        For Each Validation As ValidationBase In Validations
            ' There is no early exit: every rule runs even after one fails, so a record with a bad
            ' date and no exempt reason fails both checks in one pass.
            If Validation.Validate(Me.ChildAbsence) = False Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

End Class

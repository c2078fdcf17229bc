' Checks a ChildLOA's start and stop dates: each must be a valid date, and the stop date must not
' come before the start date. Validate runs the three rules in turn and returns False if any of
' them fails.
Imports System.Collections.Generic
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class ChildLOAValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ChildLOA)

    Private repository As ChildLOARepository

    Private ChildLOA As ChildLOA

    Public Sub New(ByRef repository As ChildLOARepository)
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)

        'Set local repository to repository object reference - needed for object access.
        Me.repository = repository


        Validations.Add(New ValidateDate("StartDate", "The start date you entered is invalid."))
        Validations.Add(New ValidateDate("StopDate", "The stop date you entered is invalid."))
        ' The range rule is added after both single-date checks, and its message states that equal
        ' start and stop dates are accepted.
        Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))

    End Sub

    Public Function Validate(ByRef entityToValidate As ChildLOA) As Boolean Implements ICustomEntityValidator(Of ChildLOA).Validate
        'Set argument object to class-level variable so it can be accessed 
        Me.ChildLOA = entityToValidate
        ' Reset on each call so that a result from an earlier entity does not leak into this
        ' check.
        IsValid = True

        For Each Validation As ValidationBase In Validations
            If Validation.Validate(Me.ChildLOA) = False Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

End Class

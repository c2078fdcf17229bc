''' <summary>
''' Checks a ChildAbsence against a fixed set of field rules that the constructor builds once.
''' Validate runs every rule on the given entity and returns False if any of them fails. IsValid and
''' the stored entity are instance state, so a new call overwrites the result and entity of the
''' previous one.
''' </summary>
Public Class ChildAbsenceValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of ChildAbsence)

    Private repository As ChildAbsenceRepository
    Private ChildAbsence As ChildAbsence

    Public Sub New(ByRef repository As ChildAbsenceRepository)
        ' Until Validate is first called, the validator reports valid.
        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)()
        Me.repository = repository
        Me.Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate", "The start date you entered is invalid."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate", "The stop date you entered is invalid."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("StartDate", "A start date is required."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("StopDate", "A stop date is required."))
        ' This range rule is registered and run even when the date checks above fail.
        Me.Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "The start date must occur before the stop date."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("AbsenceTypeID", "An absence type is required."))
    End Sub

    Public Function Validate(ByRef childAbsenceToValidate As ChildAbsence) As Boolean Implements ModelValidation.ICustomEntityValidator(Of ChildAbsence).Validate
        ' The entity is kept in a field, so it stays held after the call returns.
        Me.ChildAbsence = childAbsenceToValidate
        Me.IsValid = True
        ' There is no early exit, so every rule runs even after one has failed.
        For Each validation As ModelValidation.ValidationBase In Me.Validations
            If Not validation.Validate(Me.ChildAbsence) Then
                ' IsValid is set to True at the start of each call, so only a failed check
                ' in this call makes it return False.
                Me.IsValid = False
            End If
        Next
        Return Me.IsValid
    End Function

End Class

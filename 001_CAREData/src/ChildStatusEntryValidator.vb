' Checks a ChildStatusEntry against a fixed set of rules: a status must be selected, both dates
' must be valid, and the stop date may not be before the start date.
Imports CAREData.ModelValidation.Validations

Public Class ChildStatusEntryValidator : Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of ChildStatusEntry)

    'BEGIN CAREDATA SPECIFIC
    Private repository As ChildStatusEntryRepository
    Public Sub New(ByRef repository As ChildStatusEntryRepository)
        Me.IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateNotEmptyListItem("StatusID", "You must select a child status."))
        Validations.Add(New ValidateDate("StatusStartDate", "You must enter a vaild start date."))
        Validations.Add(New ValidateDate("StatusStopDate", "You must select a valid stop date."))
        Validations.Add(New ValidateDateRange("StatusStartDate", "StatusStopDate", "Stop date must be on or after start date."))
    End Sub
    'END CAREDATA SPECIFIC

    Private ChildStatusEntry As ChildStatusEntry
    Public Function Validate(ByRef entityToValidate As ChildStatusEntry) As Boolean Implements ModelValidation.ICustomEntityValidator(Of ChildStatusEntry).Validate
        Me.ChildStatusEntry = entityToValidate
        Me.IsValid = True
        ' Every rule runs with no early exit, so all failures are recorded; IsValid is reset first
        ' so that an earlier failure does not carry over.
        For Each v In Validations
            If Not v.Validate(Me.ChildStatusEntry) Then Me.IsValid = False
        Next
        Return Me.IsValid

    End Function

End Class

' Checks a family status entry before it is saved: both dates must be valid, the stop date must
' not fall before the start date, and a status type must be chosen. The rules are built once in
' the constructor and all run on each Validate call.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations


Public Class FamilyStatusEntryValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilyStatusEntry)

    Dim repository As FamilyStatusEntryRepository

    Dim FamilyEligibliity As FamilyStatusEntry
    Public Sub New(ByRef repository As FamilyStatusEntryRepository)
        IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateDate("StatusStartDate", "The start date you entered is invalid."))
        Validations.Add(New ValidateDate("StatusStopDate", "The stop date you entered is invalid."))
        ' The two fields are compared by name, and a stop date equal to the start date is
        ' accepted, as the message states.
        Validations.Add(New ValidateDateRange("StatusStartDate", "StatusStopDate", "Stop date must be on or after start date."))
        Validations.Add(New ValidateNotEmptyListItem("StatusID", "An status type is required."))
    End Sub
    Public Function Validate(ByRef eligibilityToValidate As FamilyStatusEntry) As Boolean Implements ICustomEntityValidator(Of FamilyStatusEntry).Validate
        IsValid = True
        FamilyEligibliity = eligibilityToValidate
        ' A failing rule does not stop the later ones, so IsValid ends False if any rule fails.
        For Each validation As ValidationBase In Validations
            If validation.Validate(FamilyEligibliity) = False Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class

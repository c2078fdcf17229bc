' Checks the required fields and dates of a family school against six rules, which the constructor
' registers in order. Validate runs every rule without stopping at the first failure. It reports
' only a combined IsValid, and any message a rule sets is not gathered here.
Imports CAREData.ModelValidation


Public Class FamilySchoolValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilySchool)

    Private repository As FamilySchoolRepository
    Private FamilySchool As FamilySchool
    
    Sub New(ByRef repository As FamilySchoolRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New validations.ValidateNotEmptyListItem("ParentType", "A parent type is required."))
        Validations.Add(New validations.ValidateNotEmpty("Name", "A school name is required."))
        Validations.Add(New validations.ValidateDate("StartDate", "Please enter a valid date."))
        Validations.Add(New validations.ValidateDate("StopDate", "Please enter a valid date."))
        ' This rule compares two fields, so a stop date equal to the start date passes.
        Validations.Add(New validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
        Validations.Add(New validations.ValidateDate("GradesReceived", "A valid effective GradesReceived is invalid."))
    End Sub

    Public Function Validate(ByRef schoolToValidate As FamilySchool) As Boolean Implements ICustomEntityValidator(Of FamilySchool).Validate
        FamilySchool = schoolToValidate
        IsValid = True
        ' IsValid is reset first, so each call judges only the record passed in.
        For Each v In Validations
            If v.Validate(FamilySchool) = False Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class

''' <summary>
''' Checks a FamilyEligibility record before it is saved. The constructor builds an ordered list of
''' rules: valid start and stop dates, a stop date on or after the start date, an eligibility
''' selected, and no duplicate eligibility for the family. Validate runs every rule against the
''' record and returns False if any rule fails. The duplicate rule is a nested class that queries
''' the same repository the validator was given.
''' </summary>
Public Class FamilyEligibilityValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of FamilyEligibility)

    Private repository As FamilyEligibilityRepository
    Private FamilyEligibliity As FamilyEligibility

    Public Sub New(ByRef repository As FamilyEligibilityRepository)
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)()
        Me.repository = repository

        Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate", "The start date you entered is invalid."))
        Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate", "The stop date you entered is invalid."))
        Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
        Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("EligibilityID", "You must select an eligibility."))

        ' This rule is added last, but because Validate runs every rule, it still queries the
        ' repository when the dates are invalid or no eligibility is selected.
        Validations.Add(New ValidateUniqueEligibility("EligibilityID", "The family has already been assigned this eligibility.  Please select another one.", Me.repository))
    End Sub

    Public Function Validate(ByRef eligibilityToValidate As FamilyEligibility) As Boolean Implements ModelValidation.ICustomEntityValidator(Of FamilyEligibility).Validate
        Me.FamilyEligibliity = eligibilityToValidate
        ' Every validator runs even after one fails, so each records its own result. IsValid is
        ' reset to True at the start of each call, so the result reflects only this record.
        IsValid = True
        For Each validator As ModelValidation.ValidationBase In Validations
            If Not validator.Validate(FamilyEligibliity) Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

    Public Class ValidateUniqueEligibility
        Inherits ModelValidation.ValidationBase
        Private repository As FamilyEligibilityRepository
        Public Sub New(_field As String, _errorMessage As String, ByRef repository As FamilyEligibilityRepository)
            MyBase.New(_field, _errorMessage, ModelValidation.ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' The stored IsValid holds only the result of the most recent call.
            IsValid = CheckEligibility(dataObject)
            Return IsValid
        End Function

        Public Function CheckEligibility(ByRef familyEligibility As FamilyEligibility) As Boolean
            ' Returns True only when the repository reports no match for the record's ID,
            ' eligibility, dates and family. Nothing here catches errors, so a failing repository
            ' call propagates out of Validate.
            Return Not repository.DoesFamilyEligibilityExist(familyEligibility.ID, familyEligibility.EligibilityID, familyEligibility.StartDate, familyEligibility.StopDate, familyEligibility.FamilyID)
        End Function

    End Class

End Class

' Validates a FoodProgramEligibilityStatus record for its repository, which installs this as its
' primary validator. The constructor registers one rule requiring a non-empty Name. Validate
' resets IsValid first so an earlier failure does not carry over, then runs each rule against the
' record and returns False if any rule fails.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class FoodProgramEligibilityStatusValidator

    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FoodProgramEligibilityStatus)

    Private repository As FoodProgramEligibilityStatusRepository
    Private entityRecord As FoodProgramEligibilityStatus

    Sub New(ByRef repository As FoodProgramEligibilityStatusRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))

    End Sub

    Public Function Validate(ByRef recordToValidate As FoodProgramEligibilityStatus) As Boolean Implements ICustomEntityValidator(Of FoodProgramEligibilityStatus).Validate
        IsValid = True

        entityRecord = recordToValidate

        For Each validation In Validations
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

End Class

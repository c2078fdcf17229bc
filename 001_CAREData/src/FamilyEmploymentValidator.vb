' Checks a FamilyEmployment record's start and stop dates, their order and its zip code with four
' rules built in the constructor. Validate runs all of them without stopping at the first failure
' and returns true only if none failed.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class FamilyEmploymentValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilyEmployment)

    Private repository As FamilyEmploymentRepository
    Private entityRecord As FamilyEmployment

    Public Sub New(ByRef repository As FamilyEmploymentRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        'place all validations here
        Validations.Add(New ValidateDate("StartDate", "You must enter a valid effective start date."))
        Validations.Add(New ValidateDate("StopDate", "You must enter a valid effective stop date."))
        Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
        Validations.Add(New ValidateZipCode("ZipCode", "You must enter a 5 or 9 digit zipcode."))
    End Sub

    Public Function Validate(ByRef entityToValidate As FamilyEmployment) As Boolean Implements ICustomEntityValidator(Of FamilyEmployment).Validate
        ' Reset on each call so a failure from an earlier record does not carry over.
        IsValid = True
        entityRecord = entityToValidate

        For Each validator In Validations
            ' Failure text is left on each rule object; this method keeps only the overall pass or
            ' fail.
            If Not validator.Validate(entityRecord) Then
                IsValid = False
            Else
            End If
        Next

        Return IsValid
    End Function


End Class

' Checks the date fields of a family income and fee history record with a fixed list of rule
' objects built in the constructor. Validate resets IsValid, runs every rule against the record
' and returns False if any fails. It keeps no message of its own.
Imports CAREData.ModelValidation.Validations

Public Class FamilyIncomeFeeHistoryValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of FamilyIncomeFeeHistory)

    Private repository As FamilyIncomeFeeHistoryRepository

    Private entityRecord As FamilyIncomeFeeHistory

    Public Sub New(ByRef repository As FamilyIncomeFeeHistoryRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository

        Me.Validations.Add(New ValidateDate("EffectiveDate", "You must enter a valid Income Effective Date."))
        Me.Validations.Add(New ValidateDate("FamilyFeeEffectiveDate", "You must enter a valid Family Fee Effective Date."))
        Me.Validations.Add(New ValidateDate("FoodProgramCertDate", "You must enter a valid Food Program Certification Date."))

        ' Compares the two dates after the single-date checks above; its message covers the case
        ' where the fee date comes first.
        Me.Validations.Add(New ValidateDateRange("EffectiveDate", "FamilyFeeEffectiveDate", "The Family Fee Effective Date cannot occur before the Income Effective Date."))

    End Sub

    Public Overloads Function Validate(ByRef entityToValidate As FamilyIncomeFeeHistory) As Boolean Implements ModelValidation.ICustomEntityValidator(Of FamilyIncomeFeeHistory).Validate
        IsValid = True
        Me.entityRecord = entityToValidate

        'Loop through the validations
        For Each validation As ModelValidation.ValidationBase In Me.Validations
            ' There is no early exit, so every rule is evaluated even after one has failed.
            If Not validation.Validate(Me.entityRecord) Then
                Me.IsValid = False
            End If
        Next

        ' Return Validation Result
        Return Me.IsValid
    End Function

End Class

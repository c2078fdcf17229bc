' Checks a SchoolDistrict against a list of rules built in the constructor, where the only rule
' requires a non-empty Name. Validate runs every rule on the record and reports through IsValid
' whether all passed.
Imports CAREData.ModelValidation

Public Class SchoolDistrictValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of SchoolDistrict)

    Private repository As SchoolDistrictRepository
    Private entityRecord As SchoolDistrict

    Public Sub New(ByRef repository As SchoolDistrictRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)

        Me.repository = repository

        Me.Validations.Add(New Validations.ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Public Function Validate(ByRef recordToValidate As SchoolDistrict) As Boolean Implements ICustomEntityValidator(Of SchoolDistrict).Validate
        ' Reset on each call so a failure from an earlier record does not carry over.
        IsValid = True
        Me.entityRecord = recordToValidate

        ' Every check runs even after an earlier one fails.
        For Each validation As ValidationBase In Me.Validations
            If Not validation.Validate(Me.entityRecord) Then
                Me.IsValid = False
            End If
        Next

        Return Me.IsValid

    End Function
End Class

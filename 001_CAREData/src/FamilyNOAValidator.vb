' Checks a FamilyNOA record against nine date rules built once in the constructor, each pairing a
' property name with its error message. Validate runs every rule on the record and returns True
' only when none fails, keeping that result in IsValid.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Public Class FamilyNOAValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilyNOA)

    Private repository As FamilyNOARepository
    Private record As FamilyNOA
    Public Sub New(ByRef repository As FamilyNOARepository)
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository
        Me.Validations.Add(New ValidateDate("NOADate", "You must enter a valid NOA date."))
        Me.Validations.Add(New ValidateDate("EligibilityEffectiveDate", "You must enter a valid eligibility effective date."))
        Me.Validations.Add(New ValidateDate("NeedEffectiveDate", "You must enter a valid need effective date."))
        Me.Validations.Add(New ValidateDate("FamFeesEffectiveDate", "You must enter a valid family fees effective date."))
        Me.Validations.Add(New ValidateDate("HoursEffectiveDate", "You must enter a valid hours effective date."))
        Me.Validations.Add(New ValidateDate("OtherEffectiveDate", "You must enter a valid other effective date."))
        Me.Validations.Add(New ValidateDate("EffectiveDate", "You must enter a valid effective date."))
        Me.Validations.Add(New ValidateDate("AppealDate", "You must enter a valid appeal date."))
        Me.Validations.Add(New ValidateDate("GiveDate", "You must enter a valid given date."))

    End Sub

    Public Function Validate(ByRef recordToValidate As FamilyNOA) As Boolean Implements ICustomEntityValidator(Of FamilyNOA).Validate
        record = recordToValidate
        ' Reset on each call, so a failure from an earlier record does not make a later, correct
        ' record fail.
        IsValid = True
        For Each validation In Validations
            ' There is no early exit, so all nine rules run even after one fails, and a record
            ' with two bad dates still has both checked.
            If Not validation.Validate(record) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class

' Checks a family eligibility record against fixed field rules, a date rule on VacancyDate and a
' phone rule on Phonenumber, which the constructor sets up once.
Imports CAREData.ModelValidation.Validations
Imports CAREData.ModelValidation

Public Class FamilyNOA_DALLAFEN_TALREVAN_ST109Validator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilyNOA_DALLAFEN_TALREVAN_ST109)
    Private repository As FamilyNOA_DALLAFEN_TALREVAN_ST109Repository
    Private record As FamilyNOA_DALLAFEN_TALREVAN_ST109

    Public Sub New(ByRef repository As FamilyNOA_DALLAFEN_TALREVAN_ST109Repository)
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository
        Me.Validations.Add(New ValidateDate("VacancyDate", "The vancancy date entered is invalid."))
        Me.Validations.Add(New ValidatePhone("Phonenumber", "A valid phone number is required."))
    End Sub


    Public Function Validate(ByRef recordToValidate As FamilyNOA_DALLAFEN_TALREVAN_ST109) As Boolean Implements ICustomEntityValidator(Of FamilyNOA_DALLAFEN_TALREVAN_ST109).Validate
        Me.record = recordToValidate
        ' IsValid is reset on each call because one instance is reused for every record, so an
        ' earlier failure would otherwise carry over.
        Me.IsValid = True

        ' The loop never stops early, so every rule runs even after one fails.
        For Each validation In Me.Validations
            If Not validation.Validate(Me.record) Then
                Me.IsValid = False
            End If
        Next

        Return Me.IsValid
    End Function

End Class

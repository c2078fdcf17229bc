' Validates a FullTimeCutoffByProgram record with a single rule requiring EffectiveDate to be a
' valid date.
Imports CAREData.ModelValidation

Public Class FullTimeCutoffByProgramValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FullTimeCutoffByProgram)
    Private repository As FullTimeCutoffByProgramRepository
    Private entityRecord As FullTimeCutoffByProgram


    Public Sub New(ByRef repository As FullTimeCutoffByProgramRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository
        Me.Validations.Add(New Validations.ValidateDate("EffectiveDate", "The Effective date entered is invalid."))
    End Sub

    Public Function Validate(ByRef recordToValidate As FullTimeCutoffByProgram) As Boolean Implements ICustomEntityValidator(Of FullTimeCutoffByProgram).Validate
        ' IsValid starts True on each call and turns False only when a rule fails. Every rule runs
        ' without stopping early, and the record is kept in entityRecord.
        IsValid = True
        entityRecord = recordToValidate

        'Test all of the automated validations.
        For Each validation As ValidationBase In Validations
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next

        Return Me.IsValid

    End Function

End Class

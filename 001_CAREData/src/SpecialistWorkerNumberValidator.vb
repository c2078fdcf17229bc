' Checks that a specialist worker number's start and stop dates are valid dates. Validate runs
' both rules and returns False if either fails.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class SpecialistWorkerNumberValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of SpecialistWorkerNumber)

    Private repository As SpecialistWorkerNumberRepository
    Private entityRecord As SpecialistWorkerNumber

    Public Sub New(ByRef repository As SpecialistWorkerNumberRepository)
        MyBase.New()
        Me.repository = repository
        Validations.Add(New ValidateDate("StartDate", "You must enter a valid start date."))
        Validations.Add(New ValidateDate("StopDate", "You must enter a valid stop date."))
    End Sub

    Function Validate(ByRef recordToValidate As SpecialistWorkerNumber) As Boolean Implements ICustomEntityValidator(Of SpecialistWorkerNumber).Validate
        ' Reset per call so an earlier record's failure is not reported again.
        IsValid = True
        entityRecord = recordToValidate

        ' Both dates are checked even when the first one fails.
        For Each Validation In Validations
            If Not Validation.Validate(entityRecord) Then IsValid = False
        Next

        Return IsValid
    End Function
End Class

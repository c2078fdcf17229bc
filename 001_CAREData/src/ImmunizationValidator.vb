' Checks that an Immunization has a non-empty Name and Code; the repository installs it as its
' primary validator.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Public Class ImmunizationValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Immunization)
    Private repository As ImmunizationRepository
    Private entityRecord As Immunization

    Public Sub New(ByRef repository As ImmunizationRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
        Validations.Add(New ValidateNotEmpty("Code", "You must enter a code."))
    End Sub

    Public Function Validate(ByRef recordToValidate As Immunization) As Boolean Implements ICustomEntityValidator(Of Immunization).Validate
        entityRecord = recordToValidate
        IsValid = True

        ' Every rule runs even after one fails, so a record missing both Name and Code fails both
        ' checks rather than stopping at the first.
        For Each validation In Validations
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function
End Class

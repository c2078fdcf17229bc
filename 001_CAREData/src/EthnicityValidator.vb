' Validates an Ethnicity record for EthnicityRepository, which installs this as its primary
' validator. The constructor registers a single not-empty rule on Name. Validate runs every
' registered rule against the record and returns False if any rule fails, without recording a
' message here.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class EthnicityValidator

    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Ethnicity)

    Private repository As EthnicityRepository
    Private entityRecord As Ethnicity

    Sub New(ByRef repository As EthnicityRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))

    End Sub

    Public Function Validate(ByRef recordToValidate As Ethnicity) As Boolean Implements ICustomEntityValidator(Of Ethnicity).Validate

        entityRecord = recordToValidate
        IsValid = True

        For Each validation In Validations
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

End Class

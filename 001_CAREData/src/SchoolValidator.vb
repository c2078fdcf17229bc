' Checks a school's phone number, ZIP code and school district. Validate runs all three rules and
' reports False if any one of them fails.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class SchoolValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of School)

    Private repository As SchoolRepository
    Private entityRecord As School

    Public Sub New(ByRef repository As SchoolRepository)
        MyBase.New()
        Me.repository = repository

        Validations.Add(New ValidatePhone("Phone", "You must enter a valid Phone Number."))
        Validations.Add(New ValidateZipCode("ZipCode", "You must enter a 5 or 9 digit zipcode."))
        ' The district is stored as an ID, so this rule checks that an ID value is present.
        Validations.Add(New ValidateNotEmpty("SchoolDistrictID", "School district is require."))
    End Sub

    Function Validate(ByRef recordToValidate As School) As Boolean Implements ICustomEntityValidator(Of School).Validate
        IsValid = True
        entityRecord = recordToValidate

        For Each Validation In Validations
            ' There is no early exit, so every rule runs.
            If Not Validation.Validate(entityRecord) Then IsValid = False
        Next

        Return IsValid
    End Function
End Class

' Requires a vendor type to have a Name, a Code and a GL number. Validate applies all three rules
' and returns False if any fails.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class VendorTypeValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of VendorType)

    Private repository As VendorTypeRepository
    Private entityRecord As VendorType

    Public Sub New(ByRef repository As VendorTypeRepository)
        MyBase.New()
        Me.repository = repository
        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
        Validations.Add(New ValidateNotEmpty("Code", "You must enter a code."))
        Validations.Add(New ValidateNotEmpty("GLNumber", "You must enter a GL Number."))
    End Sub

    Function Validate(ByRef recordToValidate As VendorType) As Boolean Implements ICustomEntityValidator(Of VendorType).Validate
        ' Reset on every call so a previous result does not leak into this one.
        IsValid = True
        entityRecord = recordToValidate

        ' The loop keeps going after a failure, so every rule gets to run.
        For Each Validation In Validations
            If Not Validation.Validate(entityRecord) Then IsValid = False
        Next

        Return IsValid
    End Function
End Class

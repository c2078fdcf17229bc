' Checks that an IndustryType has a non-empty Name; IndustryTypeRepository installs it as its
' primary validator.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Public Class IndustryTypeValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of IndustryType)
    Private repository As IndustryTypeRepository
    Private entityRecord As IndustryType

    Public Sub New(ByRef repository As IndustryTypeRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Public Function Validate(ByRef recordToValidate As IndustryType) As Boolean Implements ICustomEntityValidator(Of IndustryType).Validate
        ' IsValid is reset so one call's outcome never leaks into the next; all registered rules
        ' run, and any single failure makes the result False.
        IsValid = True
        entityRecord = recordToValidate

        For Each validation In Validations
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function
End Class

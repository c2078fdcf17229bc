' Checks that a NativeLanguage has a non-empty Name; NativeLanguageRepository installs it as its
' primary validator.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Public Class NativeLanguageValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of NativeLanguage)
    Private repository As NativeLanguageRepository
    Private entityRecord As NativeLanguage

    Public Sub New(ByRef repository As NativeLanguageRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Public Function Validate(ByRef recordToValidate As NativeLanguage) As Boolean Implements ICustomEntityValidator(Of NativeLanguage).Validate
        entityRecord = recordToValidate
        ' IsValid starts True on each call and turns False if any registered rule fails, for
        ' example a blank Name; every rule runs regardless.
        IsValid = True

        For Each validation In Validations
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function
End Class

''' <summary>
''' Validates an AbsenceType for its repository, which sets it as PrimaryValidator; the only
''' registered check requires a non-empty Name.
''' </summary>
Public Class AbsenceTypeValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of AbsenceType)

    Sub New(ByRef repository As AbsenceTypeRepository)
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Private repository As AbsenceTypeRepository
    Private entityRecord As AbsenceType

    Public Function Validate(ByRef recordToValidate As AbsenceType) As Boolean Implements ModelValidation.ICustomEntityValidator(Of AbsenceType).Validate
        entityRecord = recordToValidate
        IsValid = True
        ' IsValid is reset above, then every check runs without stopping at the first failure;
        ' this method copies no check's message.
        For Each Validation As ModelValidation.ValidationBase In Validations
            If Not Validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function
End Class

''' <summary>
''' Validates a GradeLevel for its repository, which sets it as PrimaryValidator; the only
''' registered check requires a non-empty Name.
''' </summary>
Public Class GradeLevelValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of GradeLevel)

    Sub New(ByRef repository As GradeLevelRepository)
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Private repository As GradeLevelRepository
    Private entityRecord As GradeLevel

    Public Function Validate(ByRef recordToValidate As GradeLevel) As Boolean Implements ModelValidation.ICustomEntityValidator(Of GradeLevel).Validate
        entityRecord = recordToValidate
        IsValid = True
        ' Every check runs even after a failure; this method returns only the combined result and
        ' copies no check's message.
        For Each Validation As ModelValidation.ValidationBase In Validations
            If Not Validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function
End Class

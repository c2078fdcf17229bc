''' <summary>
''' Validator set as the AccountCode repository's PrimaryValidator; the constructor keeps the
''' repository but registers no checks in Validations.
''' </summary>
Public Class AccountCodeValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of AccountCode)

    Sub New(ByRef repository As AccountCodeRepository)
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
    End Sub

    Private repository As AccountCodeRepository
    Private entityRecord As AccountCode

    Public Function Validate(ByRef recordToValidate As AccountCode) As Boolean Implements ModelValidation.ICustomEntityValidator(Of AccountCode).Validate
        ' IsValid is reset on each call so a result from an earlier record never carries over.
        IsValid = True
        entityRecord = recordToValidate
        ' With an empty list the loop does nothing, and Validate returns True.
        For Each Validation As ModelValidation.ValidationBase In Validations
            If Not Validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function
End Class

Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class EducationLevelValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of EducationLevel)

    Private repository As EducationLevelRepository
    Private entityRecord As EducationLevel

    Public Sub New(ByRef repository As EducationLevelRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

    End Sub


    ''' <summary>
    ''' Every rule runs, with no early exit. The constructor adds no rules, so the loop does nothing
    ''' and True is returned.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As EducationLevel) As Boolean Implements ICustomEntityValidator(Of EducationLevel).Validate
        IsValid = True
        entityRecord = recordToValidate

        For Each v In Validations
            If Not v.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function


End Class

Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class MaritalStatusValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of MaritalStatus)

    Private repository As MaritalStatusRepository
    Private entityRecord As MaritalStatus

    Public Sub New(ByRef repository As MaritalStatusRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

    End Sub


    ''' <summary>
    ''' Every rule runs, with no early exit. The constructor adds no rules, so the loop is empty and
    ''' True is returned.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As MaritalStatus) As Boolean Implements ICustomEntityValidator(Of MaritalStatus).Validate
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

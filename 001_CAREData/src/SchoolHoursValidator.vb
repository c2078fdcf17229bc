Imports CAREData.ModelValidation

Public Class SchoolHoursValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of SchoolHour)

    Private repository As SchoolHoursRepository
    Private entityRecord As SchoolHour

    Sub New(ByRef repository As SchoolHoursRepository)
        MyBase.New()

        'Set validation properties
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)

        'Set repository object
        Me.repository = repository

    End Sub

    ''' <summary>
    ''' Runs every validation without stopping at the first failure. With no validations it returns
    ''' True.
    ''' </summary>
    Function Validate(ByRef recordToValidate As SchoolHour) As Boolean Implements ICustomEntityValidator(Of SchoolHour).Validate
        IsValid = True

        entityRecord = recordToValidate

        For Each item As ValidationBase In Me.Validations

            If Not item.Validate(entityRecord) Then
                Me.IsValid = False

            End If
        Next

        Return IsValid
    End Function
End Class

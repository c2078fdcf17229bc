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
    ''' the current IsValid.
    ''' </summary>
    Function Validate(ByRef recordToValidate As SchoolHour) As Boolean Implements ICustomEntityValidator(Of SchoolHour).Validate

        entityRecord = recordToValidate

        For Each item As ValidationBase In Me.Validations

            If Not item.Validate(entityRecord) Then
                ' IsValid is never set back to True here, so one failure makes later calls on this
                ' instance return False as well.
                Me.IsValid = False

            End If
        Next

        Return IsValid
    End Function
End Class

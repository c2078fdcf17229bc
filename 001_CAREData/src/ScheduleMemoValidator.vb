''' <summary>
''' Runs a ScheduleMemo through the validator's rule list and reports the result in IsValid. The
''' constructor adds no rules, so the loop does nothing and Validate returns IsValid as it stands,
''' which is True right after construction.
''' </summary>
Public Class ScheduleMemoValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of ScheduleMemo)

    ' The current repository class.
    Private repository As ScheduleMemoRepository

    ' The current record used for validation.
    Private entityRecord As ScheduleMemo

    Public Sub New(ByRef repository As ScheduleMemoRepository)
        MyBase.New()
        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
    End Sub

    Public Function Validate(ByRef recordToValidate As ScheduleMemo) As Boolean _
           Implements ModelValidation.ICustomEntityValidator(Of ScheduleMemo).Validate

        Me.entityRecord = recordToValidate
        For Each validation In Validations
            If Not validation.Validate(Me.entityRecord) Then
                Me.IsValid = False
            End If
        Next
        Return Me.IsValid
    End Function

End Class

' Checks that a RateBook has a non-empty Name, the only rule the constructor registers, and
' reports the outcome both as the return value and in the inherited IsValid.
Imports CAREData.ModelValidation

Public Class RateBookValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of RateBook)


    Private repository As RateBookRepository
    Private entityRecord As RateBook


    Sub New(ByRef repository As RateBookRepository)
        MyBase.New()
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)()
        Me.repository = repository
        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Name", "You must enter a name."))

    End Sub

    ''' <summary>
    ''' Every rule runs even after one fails.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As RateBook) As Boolean Implements ICustomEntityValidator(Of RateBook).Validate
        ' Resetting first stops a failure from a record validated earlier by this same instance
        ' from leaking into this result.
        IsValid = True

        Me.entityRecord = recordToValidate

        For Each validation In Me.Validations
            If Not validation.Validate(Me.entityRecord) Then
                Me.IsValid = False
            End If
        Next

        Return Me.IsValid
    End Function
End Class

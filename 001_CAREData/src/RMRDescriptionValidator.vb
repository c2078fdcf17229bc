' Validates an RMRDescription by running each check in the inherited Validations list; the
' constructor registers a non-empty Name check, and Validate applies all checks to the record.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

''' <summary>
''' A description entry needs only a Name.
''' </summary>
Public Class RMRDescriptionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of RMRDescription)

    Private repository As RMRDescriptionRepository
    Private entityRecord As RMRDescription

    Public Sub New(ByRef repository As RMRDescriptionRepository)
        MyBase.New()
        Me.repository = repository
        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Function Validate(ByRef recordToValidate As RMRDescription) As Boolean Implements ICustomEntityValidator(Of RMRDescription).Validate
        ' Reset first so a failure from an earlier call does not carry over.
        IsValid = True
        entityRecord = recordToValidate

        For Each Validation In Validations
            ' No early exit: every check runs even after one fails, and any failure makes the
            ' result False.
            If Not Validation.Validate(entityRecord) Then IsValid = False
        Next

        Return IsValid
    End Function
End Class

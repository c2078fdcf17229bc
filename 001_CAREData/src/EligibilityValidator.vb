' Requires a non-empty Name on an eligibility; EligibilityRepository creates it with itself as the
' argument and makes it the PrimaryValidator.
Imports CAREData.ModelValidation

Public Class EligibilityValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Eligibility)

    Private repository As EligibilityRepository
    Private entityRecord As Eligibility

    Public Sub New(ByRef repository As EligibilityRepository)
        MyBase.New()
        ' IsValid starts True here and Validate resets it for each record.
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New Validations.ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    ''' <summary>
    ''' The record is stored in entityRecord and each rule runs against it; one failure makes the
    ''' whole result False, and no message is copied out.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As Eligibility) As Boolean Implements ICustomEntityValidator(Of Eligibility).Validate
        entityRecord = recordToValidate
        Me.IsValid = True
        With entityRecord
            For Each validation In Validations
                If Not validation.Validate(entityRecord) Then Me.IsValid = False
            Next
        End With
        Return IsValid
    End Function

End Class

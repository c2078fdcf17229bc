' Checks that a contact type has a non-empty Name; the repository creates it with itself as the
' argument and makes it the PrimaryValidator.
Imports CAREData.ModelValidation

Public Class ContactTypeValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ContactType)

    Private repository As ContactTypeRepository
    Private entityRecord As ContactType

    Public Sub New(ByRef repository As ContactTypeRepository)
        MyBase.new()
        ' Only Validate ever clears IsValid; it starts True here and at each Validate.
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New Validations.ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    ''' <summary>
    ''' Every rule is run even after one fails, and unlike the deletion validator, no message is
    ''' copied out here.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As ContactType) As Boolean Implements ICustomEntityValidator(Of ContactType).Validate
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

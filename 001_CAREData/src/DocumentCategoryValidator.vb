Imports CAREData.ModelValidation

''' <summary>
''' Validates a document category before it is saved. Both Name and Code must be filled in.
''' </summary>
Public Class DocumentCategoryValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of DocumentCategory)

    Private repository As DocumentCategoryRepository
    Private entityRecord As DocumentCategory

    Public Sub New(ByRef repository As DocumentCategoryRepository)
        MyBase.new()
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New Validations.ValidateNotEmpty("Name", "You must enter a name."))
        ' Both rules always run, so a record missing Name and Code fails on both, Name first.
        Validations.Add(New Validations.ValidateNotEmpty("Code", "You must enter a code."))
    End Sub

    Public Function Validate(ByRef recordToValidate As DocumentCategory) As Boolean Implements ICustomEntityValidator(Of DocumentCategory).Validate
        entityRecord = recordToValidate
        With entityRecord
            For Each validation In Validations
                ' IsValid is only ever cleared here, never set back to True.
                If Not validation.Validate(entityRecord) Then Me.IsValid = False
            Next
        End With
        Return IsValid
    End Function

End Class

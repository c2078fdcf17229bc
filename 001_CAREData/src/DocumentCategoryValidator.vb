' Requires both a Name and a Code on a document category, running each rule on every call and
' reporting one combined result.
Imports CAREData.ModelValidation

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
        ' Rules run in the order added, Name then Code; a record with neither fails both rules,
        ' but Validate still returns a single False.
        Validations.Add(New Validations.ValidateNotEmpty("Name", "You must enter a name."))
        Validations.Add(New Validations.ValidateNotEmpty("Code", "You must enter a code."))
    End Sub

    Public Function Validate(ByRef recordToValidate As DocumentCategory) As Boolean Implements ICustomEntityValidator(Of DocumentCategory).Validate
        entityRecord = recordToValidate
        Me.IsValid = True
        With entityRecord
            For Each validation In Validations
                ' IsValid is set to True at the start of each call and cleared here on a failed rule.
                If Not validation.Validate(entityRecord) Then Me.IsValid = False
            Next
        End With
        Return IsValid
    End Function

End Class

' Checks that a family NOA template has a type and a category selected and has non-empty template
' type and NOA text, by running a fixed list of field-name checks built once in the constructor.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Public Class FamilyNOATemplateValidator
    Inherits ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of FamilyNOATemplate)

    Private repository As FamilyNOATemplateRepository

    Private entityRecord As FamilyNOATemplate

    Public Sub New(ByRef repository As FamilyNOATemplateRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateNotEmptyListItem("FamilyNOATypeID", "You must select a NOA Type."))
        Validations.Add(New ValidateNotEmptyListItem("FamilyNOACategoryID", "You must select a Category."))
        Validations.Add(New ValidateNotEmpty("TemplateType", "You must enter a Template Type."))
        Validations.Add(New ValidateNotEmpty("NOAText", "You must enter  NOA Text."))

    End Sub

    Public Function Validate(ByRef recordToValidate As FamilyNOATemplate) As Boolean Implements ModelValidation.ICustomEntityValidator(Of FamilyNOATemplate).Validate
        entityRecord = recordToValidate
        IsValid = True

        ' Every check runs even after one fails, so a single call evaluates all four rules, and
        ' IsValid is reset above so a prior failure does not carry into this call.
        For Each validation In Validations
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

End Class

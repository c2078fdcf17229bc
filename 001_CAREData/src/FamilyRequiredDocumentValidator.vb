' Checks that a family required document has a non-empty Name, which is the only rule added in the
' constructor. The repository holds this as its primary validator, while the deletion checks live
' in a separate validator.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Public Class FamilyRequiredDocumentValidator
    Inherits ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of FamilyRequiredDocument)

    Private repository As FamilyRequiredDocumentRepository

    Private entityRecord As FamilyRequiredDocument

    Public Sub New(ByRef repository As FamilyRequiredDocumentRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Public Function Validate(ByRef recordToValidate As FamilyRequiredDocument) As Boolean Implements ModelValidation.ICustomEntityValidator(Of FamilyRequiredDocument).Validate
        entityRecord = recordToValidate
        IsValid = True

        ' IsValid is reset before the loop so that a failure from an earlier record does not
        ' stick.
        For Each validation In Validations
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

End Class

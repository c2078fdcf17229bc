' Validates a ProviderDocument by running three rules in turn and failing overall if any rule
' fails. The rules are a valid Date, an uploaded file and a selected category. The unqualified
' ValidateNotEmpty resolves to the nested class here, which ignores its field name and checks the
' document's FilePath instead.
Imports CAREData.ModelValidation

Public Class ProviderLaserficheDocumentValidator : Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProviderDocument)

    Private repository As ProviderLaserficheDocumentRepository
    Private ProviderDocument As ProviderDocument

    Sub New(ByRef repository As ProviderLaserficheDocumentRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ModelValidation.Validations.ValidateDate("Date", "You enter a valid date."))

        ' This unqualified name binds to the nested ValidateNotEmpty below, so "FileUpload1"
        ' serves only as the field label for the message.
        Validations.Add(New ValidateNotEmpty("FileUpload1", "You must upload a file."))
        ' The full qualification selects the library's ValidateNotEmpty rather than the nested
        ' one.
        Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("DocumentCategoryID", "You must select a category for document."))

    End Sub

    Public Function Validate(ByRef entityToValidate As ProviderDocument) As Boolean Implements ICustomEntityValidator(Of ProviderDocument).Validate
        ' Resets the flag so an earlier failure does not carry over. Every rule still runs after a
        ' failure.
        IsValid = True
        Me.ProviderDocument = entityToValidate
        For Each validation In Validations
            If Not validation.Validate(Me.ProviderDocument) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

    Public Class ValidateNotEmpty : Inherits CAREData.ModelValidation.ValidationBase

        Sub New(_field As String, _errorMessage As String)
            MyBase.New(_field, _errorMessage, ModelValidation.ValidationScope.Server)
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' Reads FilePath by late binding on whatever object is passed. The field name given to
            ' the constructor is never used.
            Dim v = dataObject.FilePath

            ' The rule passes only when FilePath is set and not an empty string.
            If v IsNot Nothing And v <> "" Then
                IsValid = True
            Else
                IsValid = False
            End If

            Return IsValid
        End Function


    End Class

End Class

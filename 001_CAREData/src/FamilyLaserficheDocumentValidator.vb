' Validates a family document before the repository saves it by running a fixed list of field
' validations and combining their results. The constructor fills the list with date, file and
' category checks. Validate runs all of them without stopping at the first failure, so each can
' record its own error. The nested ValidateNotEmpty decides the file check from the object's
' FilePath.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class FamilyLaserficheDocumentValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of FamilyDocument)

    Dim repository As FamilyLaserficheDocumentRepository
    Dim FamilyDocument As FamilyDocument

    Public Message As String

    Public Sub New(ByRef repository As FamilyLaserficheDocumentRepository)

        MyBase.New

        IsValid = True

        'set field validations here
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New Validations.ValidateDate("Date", "You enter a valid date."))
        ' Uses the nested ValidateNotEmpty, which reads FilePath, while the category check uses
        ' the library's ValidateNotEmpty.
        Validations.Add(New ValidateNotEmpty("FileUpload1", "You must upload a file."))
        Validations.Add(New Validations.ValidateNotEmpty("DocumentCategoryID", "You must select a category for document."))

    End Sub

    Public Overloads Function Validate(ByRef documentToValidate As FamilyDocument) As Boolean Implements ICustomEntityValidator(Of FamilyDocument).Validate

        Me.FamilyDocument = documentToValidate
        Me.IsValid = True

        For Each validation As ValidationBase In Me.Validations
            ' Every validation runs even after one fails; IsValid ends False if any of them
            ' failed.
            If validation.Validate(Me.FamilyDocument) = False Then
                Me.IsValid = False
            End If
        Next

        Return Me.IsValid

    End Function

    Public Class ValidateNotEmpty
        Inherits ValidationBase

        Sub New(_field As String, _errorMessage As String)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

            ' Reads FilePath late-bound whatever field name was given, so the "FileUpload1" check
            ' passes only when FilePath holds a non-empty string.
            Dim fileName As Object = dataObject.FilePath

            If fileName IsNot Nothing And fileName <> "" Then
                Me.IsValid = True
            Else
                Me.IsValid = False
            End If

            Return Me.IsValid
        End Function
    End Class


End Class

' Checks a FamilyDocument before it is saved by running a fixed list of field validations and
' combining their results. The repository calls Validate, which stores the document, resets
' IsValid and runs each validation in turn. IsValid ends False if any one of them fails.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class FamilyDocumentValidator
    Inherits ValidatorBase
    Implements CAREData.ModelValidation.ICustomEntityValidator(Of FamilyDocument)

#Region "Private fields"
    Private repository As FamilyDocumentRepository
    Private FamilyDocument As FamilyDocument
#End Region


#Region "Public fields"
    Public Message As String
#End Region

#Region "Constructors"
    Public Sub New(ByRef repository As FamilyDocumentRepository)
        ' IsValid starts True here and Validate resets it to True before each run, so each
        ' record is judged on its own.
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository

        Me.Validations.Add(New ValidateDateAndTime("Date", "You must enter a valid date."))
        ' The unqualified name resolves to the nested ValidateNotEmpty below, which checks
        ' FilePath. The next line names the library validator explicitly instead.
        Me.Validations.Add(New ValidateNotEmpty("FileUpload1", "You must upload a file."))
        Me.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("DocumentCategoryID", "You must select a category for document."))


    End Sub


#Region "Custom Validations"
    Public Class ValidateNotEmpty
        Inherits ValidationBase

        Public Sub New(_field As String,
                       _errorMessage As String)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
        End Sub

        'Make sure the file path is no empty
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' A late-bound read of FilePath, whatever field name was given to the constructor.
            Dim value As Object = dataObject.FilePath
            If value IsNot Nothing And value <> "" Then
                IsValid = True
            Else
                IsValid = False
            End If
            Return IsValid
        End Function

    End Class


#End Region

#End Region

#Region "Public methods"
    Public Function Validate(ByRef documentToValidate As FamilyDocument) As Boolean Implements ICustomEntityValidator(Of FamilyDocument).Validate
        Me.FamilyDocument = documentToValidate
        Me.IsValid = True

        ' Runs every validation without stopping at the first failure, so each one records its own
        ' result.
        For Each valid In Me.Validations
            If valid.Validate(Me.FamilyDocument) = False Then
                Me.IsValid = False
            End If
        Next

        Return Me.IsValid
    End Function
#End Region


End Class

' Checks a FamilyNOACategory against a list of rule objects; the one rule here requires a
' non-empty Name. FamilyNOACategoryRepository creates it and installs it as its primary validator.
Imports CAREData.ModelValidation
Public Class FamilyNOACategoryValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilyNOACategory)

    Private repository As FamilyNOACategoryRepository
    Private entityRecord As FamilyNOACategory

    Public Sub New(ByRef repository As FamilyNOACategoryRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New Validations.ValidateNotEmpty("Name", "You must enter a name."))
    End Sub
#Region "Public Methods"
    ''' <summary>
    ''' IsValid is reset on each call so earlier failures don't carry over. Every rule runs even
    ''' after one fails, so each failing rule can record its own message.
    ''' </summary>
    Public Overloads Function Validate(ByRef recordToValidate As FamilyNOACategory) As Boolean Implements ICustomEntityValidator(Of FamilyNOACategory).Validate
        entityRecord = recordToValidate
        IsValid = True
        Dim Result As Boolean

        For Each Validation As ValidationBase In Validations
            Result = Validation.Validate(entityRecord)
            If Not (Result) Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function
#End Region

End Class

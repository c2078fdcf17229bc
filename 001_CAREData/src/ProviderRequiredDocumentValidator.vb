''' <summary>
''' Validates a ProviderRequiredDocument with one rule, set up in the constructor, requiring a
''' non-empty name. Validate runs the rule list on the record and returns IsValid.
''' </summary>
Public Class ProviderRequiredDocumentValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of ProviderRequiredDocument)

    ' The current repository class.
    Private repository As ProviderRequiredDocumentRepository

    ' The current record used for validation.
    Private entityRecord As ProviderRequiredDocument

    Public Sub New(ByRef repository As ProviderRequiredDocumentRepository)
        MyBase.New()
        ' IsValid starts True, so a record passes unless a rule sets it to False.
        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository

        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Name",
                                                                            "You must enter a name."))
    End Sub

    Public Function Validate(ByRef recordToValidate As ProviderRequiredDocument) As Boolean _
           Implements ModelValidation.ICustomEntityValidator(Of ProviderRequiredDocument).Validate

        Me.entityRecord = recordToValidate
        For Each validation In Validations
            If Not validation.Validate(Me.entityRecord) Then
                Me.IsValid = False
            End If
        Next
        Return Me.IsValid
    End Function

End Class

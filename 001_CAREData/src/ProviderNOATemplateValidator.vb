' Validates ProviderNOATemplate records for the repository that creates it. The constructor
' registers no rules, so Validations starts empty and Validate accepts every record.
Imports CAREData.ModelValidation

Public Class ProviderNOATemplateValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProviderNOATemplate)


    Private repository As ProviderNOATemplateRepository
    Private entityRecord As ProviderNOATemplate

    Sub New(ByRef repository As ProviderNOATemplateRepository)
        MyBase.New()
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)()
        Me.repository = repository
    End Sub


    ''' <summary>
    ''' With an empty rule list the loop does nothing, and True is returned.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As ProviderNOATemplate) As Boolean Implements ICustomEntityValidator(Of ProviderNOATemplate).Validate
        ' IsValid is reset before anything else so that a False from a previous call cannot carry
        ' into this one.
        IsValid = True

        Me.entityRecord = recordToValidate

        For Each validation In Me.Validations
            If Not validation.Validate(Me.entityRecord) Then
                Me.IsValid = False
            End If
        Next

        Return Me.IsValid
    End Function
End Class

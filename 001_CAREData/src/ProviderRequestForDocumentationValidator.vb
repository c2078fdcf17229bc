' Checks a provider request for documentation against a fixed list of field rules built once in
' the constructor: CreationDate and EffectiveDate must each be a valid date and not empty.
' Validate runs every rule against the request and reports failure if any rule fails.
Imports System.Data.Entity.Core.Objects
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class ProviderRequestForDocumentationValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProviderRequestForDocumentation)

#Region "Initialization"

    Private repository As ProviderRequestForDocumentationRepository
    Private ProviderRequestForDocumentation As ProviderRequestForDocumentation

    Public Sub New(ByRef repository As ProviderRequestForDocumentationRepository)
        IsValid = True

        Validations = New List(Of ValidationBase)()
        Me.repository = repository

        'CreationDate
        Validations.Add(New ValidateDate("CreationDate", "You must enter a valid date for the date created."))
        ' Each date field gets both a date-format rule and a not-empty rule, so an empty value and
        ' a malformed value are caught by different rules.
        Validations.Add(New ValidateNotEmpty("CreationDate", "You must enter a date created."))

        'EffectiveDate
        Validations.Add(New ValidateDate("EffectiveDate", "You must enter a valid date for the effective date."))
        Validations.Add(New ValidateNotEmpty("EffectiveDate", "You must enter an effective date."))
    End Sub

#End Region

#Region "Validate"

    Public Overloads Function Validate(ByRef requestToValidate As ProviderRequestForDocumentation) As Boolean Implements ICustomEntityValidator(Of ProviderRequestForDocumentation).Validate
        ' IsValid is reset on each call, so an earlier failure does not carry into this result.
        IsValid = True

        Me.ProviderRequestForDocumentation = requestToValidate

        ' Every rule runs even after one fails, so all failing rules are evaluated rather than
        ' stopping at the first.
        For Each v As ValidationBase In Validations
            If Not v.Validate(Me.ProviderRequestForDocumentation) Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

#End Region

End Class

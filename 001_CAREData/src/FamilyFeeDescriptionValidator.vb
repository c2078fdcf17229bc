' Requires a family fee description to have a non-empty Name, through one ValidateNotEmpty rule
' that Validate runs.
Imports System.Collections.Generic
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System
Public Class FamilyFeeDescriptionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilyFeeDescription)

    Private repository As FamilyFeeDescriptionRepository
    Private entityRecord As FamilyFeeDescription

    Sub New(ByRef repository As FamilyFeeDescriptionRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Public Function Validate(ByRef recordToValidate As FamilyFeeDescription) As Boolean Implements ICustomEntityValidator(Of FamilyFeeDescription).Validate
        entityRecord = recordToValidate
        ' Reset at the start of every call so that an earlier failing record does not leave this
        ' one marked invalid.
        IsValid = True

        For Each thisValidation In Me.Validations
            If thisValidation.Validate(entityRecord) = False Then IsValid = False
        Next

        Return IsValid
    End Function

End Class

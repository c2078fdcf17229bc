' Checks an AgencyImage by running each rule in the inherited Validations list against it,
' returning True only if no rule fails.
Imports System.Data.Entity
Imports CAREData.ModelValidation
Public Class AgencyImageValidator
    Inherits ModelValidation.ValidatorBase
    Implements ICustomEntityValidator(Of AgencyImage)

    Private repository As AgencyImageRepository

    Private entityRecord As AgencyImage

    Public Sub New(ByRef repository As AgencyImageRepository)
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
    End Sub

    ''' <summary>
    ''' Validations is empty, so the loop never runs and the result is True.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As AgencyImage) As Boolean Implements ICustomEntityValidator(Of AgencyImage).Validate
        ' IsValid is reset on each call so that a failure from an earlier record does not carry
        ' over.
        IsValid = True
        entityRecord = recordToValidate
        For Each validation As ValidationBase In Validations
            If Not validation.Validate(entityRecord) Then
                ' The loop does not stop at a failure, so later rules still run.
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class

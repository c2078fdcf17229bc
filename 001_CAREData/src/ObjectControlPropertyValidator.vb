''' <summary>
''' Checks an ObjectControlProperty against rules set up in the constructor, which require
''' PropertyID and Value to be non-empty. Validate resets IsValid, runs every rule against the
''' record and returns False if any rule fails.
''' </summary>
Public Class ObjectControlPropertyValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of CAREData.ObjectControlProperty)
    Private repository As ObjectControlPropertyRepository
    Private ObjectControlProperty As CAREData.ObjectControlProperty
    Public Sub New(ByRef repository As ObjectControlPropertyRepository)
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("PropertyID", "A valid property type is required."))
        Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Value", "A valid property value is required."))
    End Sub
    Public Function Validate(ByRef recordToValidate As CAREData.ObjectControlProperty) As Boolean Implements ModelValidation.ICustomEntityValidator(Of CAREData.ObjectControlProperty).Validate
        ' The reset keeps a failure from an earlier record from carrying over to this one.
        IsValid = True
        Me.ObjectControlProperty = recordToValidate
        ' The loop does not stop at the first failure, so every rule is evaluated for each record.
        For Each vld In Validations
            If Not vld.Validate(Me.ObjectControlProperty) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class

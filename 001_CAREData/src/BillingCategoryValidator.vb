' Checks a BillingCategory against a rule list built in the constructor and returns True only when
' all rules pass. The list currently holds one rule requiring a non-empty Name.
Imports CAREData.ModelValidation

Public Class BillingCategoryValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of BillingCategory)

    Private repository As BillingCategoryRepository


    Public Sub New(ByRef repository As BillingCategoryRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Private entityRecord As BillingCategory
    ''' <summary>
    ''' IsValid starts as True on each call and is cleared by any failing rule; every rule is
    ''' evaluated regardless.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As BillingCategory) As Boolean Implements ModelValidation.ICustomEntityValidator(Of BillingCategory).Validate
        entityRecord = recordToValidate
        IsValid = True

        For Each v In Validations
            If Not v.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function
End Class

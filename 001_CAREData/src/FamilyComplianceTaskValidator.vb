Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREData.ModelValidation.SecurityValidations

''' <summary>
''' Checks only that CompletionDate is a valid date.
''' </summary>
Public Class FamilyComplianceTaskValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilyComplianceTask)
    Private repository As FamilyComplianceTaskRepository

    Private entityRecord As FamilyComplianceTask

    Public Sub New(ByRef repository As FamilyComplianceTaskRepository)
        MyBase.New()
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        ' Validations for all users
        Validations.Add(New ValidateDate("CompletionDate", "A valid effective CompletionDate is invalid."))

    End Sub

    ''' <summary>
    ''' IsValid is set to True at the start of each call, so each result reflects only the
    ''' record passed to that call.
    ''' </summary>
    Public Function Validate(ByRef eligibilityToValidate As FamilyComplianceTask) As Boolean Implements ICustomEntityValidator(Of FamilyComplianceTask).Validate
        IsValid = True
        entityRecord = eligibilityToValidate
        For Each validator In Validations
            If Not validator.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class

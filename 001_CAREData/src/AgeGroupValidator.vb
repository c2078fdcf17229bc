' Checks an AgeGroup against a list of field rules built in the constructor and returns whether
' all of them passed. The list currently holds a single rule requiring a non-empty Name.
Imports CAREData.ModelValidation

Public Class AgeGroupValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of AgeGroup)

    Private repository As AgeGroupRepository


    Public Sub New(ByRef repository As AgeGroupRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Private entityRecord As AgeGroup
    ''' <summary>
    ''' IsValid is reset to True first so an earlier call's failure does not carry over, and every
    ''' rule still runs after one fails.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As AgeGroup) As Boolean Implements ModelValidation.ICustomEntityValidator(Of AgeGroup).Validate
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

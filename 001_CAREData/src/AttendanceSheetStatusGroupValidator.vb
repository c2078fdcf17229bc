' Checks an AttendanceSheetStatusGroup against a rule list built in the constructor and returns
' True only if every rule passes. The list currently holds just a non-empty Name rule.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class AttendanceSheetStatusGroupValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of AttendanceSheetStatusGroup)

    Private repository As AttendanceSheetStatusGroupRepository


    Public Sub New(ByRef repository As AttendanceSheetStatusGroupRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Private entityRecord As AttendanceSheetStatusGroup
    ''' <summary>
    ''' IsValid is reset before the loop, and the loop does not stop early. So a record failing any
    ''' single rule returns False, even if later rules pass.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As AttendanceSheetStatusGroup) As Boolean Implements ModelValidation.ICustomEntityValidator(Of AttendanceSheetStatusGroup).Validate
        IsValid = True
        entityRecord = recordToValidate

        For Each v In Validations
            If Not v.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function
End Class

' Checks that an attendance sheet status has both a name and a code before it is saved, through
' two ValidateNotEmpty rules that Validate runs.
Imports System.Collections.Generic
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System
Public Class AttendanceSheetStatusValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of AttendanceSheetStatus)

    Private repository As AttendanceSheetStatusRepository
    Private entityRecord As AttendanceSheetStatus

    Sub New(ByRef repository As AttendanceSheetStatusRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
        Validations.Add(New ValidateNotEmpty("Code", "You must enter a code."))
    End Sub

    Public Function Validate(ByRef recordToValidate As AttendanceSheetStatus) As Boolean Implements ICustomEntityValidator(Of AttendanceSheetStatus).Validate
        entityRecord = recordToValidate
        IsValid = True

        ' All rules run even after one fails, so a record missing both name and code still ends
        ' with IsValid False after both checks.
        For Each thisValidation In Me.Validations
            If thisValidation.Validate(entityRecord) = False Then IsValid = False
        Next

        Return IsValid
    End Function

End Class

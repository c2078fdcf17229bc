Imports System.Collections.Generic
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System
''' <summary>
''' No rules are added, so Validate returns True. Any check that
''' should apply on save has to be added to Validations here.
''' </summary>
Public Class AttendanceSheetStatusGroupProgramValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of AttendanceSheetStatusGroupProgram)

    Private repository As AttendanceSheetStatusGroupProgramRepository
    Private entityRecord As AttendanceSheetStatusGroupProgram

    Sub New(ByRef repository As AttendanceSheetStatusGroupProgramRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
    End Sub

    Public Function Validate(ByRef recordToValidate As AttendanceSheetStatusGroupProgram) As Boolean Implements ICustomEntityValidator(Of AttendanceSheetStatusGroupProgram).Validate
        IsValid = True
        entityRecord = recordToValidate

        For Each thisValidation In Me.Validations
            If thisValidation.Validate(entityRecord) = False Then IsValid = False
        Next

        Return IsValid
    End Function

End Class

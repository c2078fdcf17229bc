' Validates attendance sheet text records by running every entry in the inherited Validations list
' against the record, and reports True only if none of them fails.
Imports System.Collections.Generic
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System
''' <summary>
''' Validations stays empty, so no field is checked on save. Validate returns True.
''' </summary>
Public Class AttendanceSheetTextValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of AttendanceSheetText)

    Private repository As AttendanceSheetTextRepository
    Private entityRecord As AttendanceSheetText

    Sub New(ByRef repository As AttendanceSheetTextRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
    End Sub

    Public Function Validate(ByRef recordToValidate As AttendanceSheetText) As Boolean Implements ICustomEntityValidator(Of AttendanceSheetText).Validate
        ' IsValid is reset on each call, so a failure from an earlier record does not carry over.
        IsValid = True
        entityRecord = recordToValidate

        For Each thisValidation In Me.Validations
            ' The loop does not stop at the first failure, so every validation still runs.
            If thisValidation.Validate(entityRecord) = False Then IsValid = False
        Next

        Return IsValid
    End Function

End Class

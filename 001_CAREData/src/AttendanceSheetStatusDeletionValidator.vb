' Blocks deletion of an attendance sheet status that attendance sheet entries still reference. The
' outer validator holds one ValidateLinkedRecords rule, which asks the repository whether any
' entry carries the status ID. A True answer makes the rule fail with a fixed message, and the
' outer validator copies that message into Message.
Imports System.Collections.Generic
Imports CAREData.ModelValidation
Imports System
Public Class AttendanceSheetStatusDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of AttendanceSheetStatus)

    ''' <summary>
    ''' Stays empty unless a rule fails; the repository's Delete throws with this text when Validate
    ''' returns False.
    ''' </summary>
    Public Message As String = ""
    Private repository As AttendanceSheetStatusRepository
    Private recordToValidate As AttendanceSheetStatus

    Sub New(ByRef repository As AttendanceSheetStatusRepository)
        IsValid = True

        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateLinkedRecords("AttendanceSheetStatusID", Me.repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As AttendanceSheetStatus) As Boolean Implements ICustomEntityValidator(Of AttendanceSheetStatus).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each thisValidation In Me.Validations
            ' Rules keep running after one fails, and when several fail, Message keeps the text of
            ' the last failing rule.
            If thisValidation.Validate(Me.recordToValidate) = False Then
                Me.Message = thisValidation.Message
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

    Public Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As AttendanceSheetStatusRepository

        Public Sub New(_field As String, ByRef repository As AttendanceSheetStatusRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            If CheckAttendanceSheetStatuss(dataObject) Then
                Message = "This Attendance Sheet Status is assigned to one or more attendance sheet. The Attendance Sheet Status cannot be deleted."
                Return False
            Else
                Return True
            End If
        End Function

        Public Function CheckAttendanceSheetStatuss(ByRef record As AttendanceSheetStatus) As Boolean
            ' For example, a status with ID 3 referenced by two entries gives True here, so
            ' Validate returns False.
            Return repository.HasAttendancewithAttendanceSheetStatus(record.ID)
        End Function
    End Class

End Class

' Gives view-checked access to attendance sheet text records, with a validator built around this
' repository set as the primary validator. Both Find and List throw ModelValidationException
' carrying the security error summary when the view check fails.
Imports System.Collections.Generic
Imports System.Data.Entity.Core.Objects
Imports System.Linq
Imports CAREData.ModelValidation
Public Class AttendanceSheetTextRepository
    Inherits EntityListRepository(Of AttendanceSheetText)

    Public AttendanceSheetTextValidator As AttendanceSheetTextValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "AttendanceSheetTextReport"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        ' These permission texts are what the view check in Find and List receives as its refusal
        ' message.
        CannotViewMessage = "You do not have permission to view entries."

        AttendanceSheetTextValidator = New AttendanceSheetTextValidator(Me)
        Me.PrimaryValidator = AttendanceSheetTextValidator

        EntityGroup = "AttendanceSheetTexts"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As AttendanceSheetText
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            ' Returns Nothing when no record has the given ID.
            Find = Entities.AttendanceSheetTexts.FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional ByVal id As Integer = 0) As System.Collections.Generic.List(Of AttendanceSheetText)
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            ' No ordering is applied, so rows come back in whatever order the data store returns
            ' them.
            Return Entities.AttendanceSheetTexts.ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
End Class

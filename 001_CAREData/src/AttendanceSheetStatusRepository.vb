' Manages attendance sheet statuses: view-checked lookups, a name-sorted list, and a delete that
' must pass two gates in order. Delete first checks delete rights, then runs an
' AttendanceSheetStatusDeletionValidator. That validator calls back into
' HasAttendancewithAttendanceSheetStatus to refuse removal of a status that entries still use.
' Either refusal surfaces as ModelValidationException, carrying the security summary or the
' validator's message.
Imports System.Collections.Generic
Imports System.Data.Entity.Core.Objects
Imports System.Linq
Imports CAREData.ModelValidation
Public Class AttendanceSheetStatusRepository
    Inherits EntityListRepository(Of AttendanceSheetStatus)

    Public AttendanceSheetStatusValidator As AttendanceSheetStatusValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupAttendanceSheetStatusForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        AttendanceSheetStatusValidator = New AttendanceSheetStatusValidator(Me)
        Me.PrimaryValidator = AttendanceSheetStatusValidator

        EntityGroup = "AttendanceSheetStatuses"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As AttendanceSheetStatus
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            ' Returns Nothing when no status has the given ID.
            Find = Entities.AttendanceSheetStatuses.FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional ByVal id As Integer = 0) As System.Collections.Generic.List(Of AttendanceSheetStatus)
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            Return Entities.AttendanceSheetStatuses.OrderBy(Function(n) n.Name).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The record is removed and saved only after both checks pass. SaveChanges returns a count
    ''' that VB converts to Boolean, so one saved change gives True and zero gives False.
    ''' </summary>
    Public Overrides Function Delete([Record] As AttendanceSheetStatus) As Boolean
        Dim validator As New AttendanceSheetStatusDeletionValidator(Me)
        Validators.Add(validator)

        If SecurityValidations.HasDeleteRights(Me.CannotDeleteMessage, 0) Then
            If validator.Validate([Record]) Then
                Entities.DeleteObject([Record])
                Return Entities.SaveChanges()
            Else
                Throw New ModelValidationException(validator.Message)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' True when at least one AttendanceSheetStatusEntries row carries StatusID; the matching rows
    ''' are loaded into a list before they are counted.
    ''' </summary>
    Public Function HasAttendancewithAttendanceSheetStatus(ByVal StatusID As Integer) As Boolean
        Return (From e In Entities.AttendanceSheetStatusEntries
                Where e.AttendanceSheetStatusID = StatusID).ToList.Count > 0
    End Function

End Class

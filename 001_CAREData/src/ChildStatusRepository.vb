' Reads and deletes child statuses, checking the user's rights before each operation. The
' constructor sets the permission messages, makes the name-required validator primary and calls
' Initialize last. Delete checks delete rights first, then runs a fresh deletion validator that
' calls back into HasChildwithChildStatus. The record is removed and saved only when both checks
' pass.
Imports OfficeOpenXml
Imports System.Data.Entity
Imports System.ComponentModel.DataAnnotations
Imports CAREData.ModelValidation

Public Class ChildStatusRepository
    Inherits EntityListRepository(Of ChildStatus)

    Public ChildStatusValidator As ChildStatusValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupChildStatusForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        ChildStatusValidator = New ChildStatusValidator(Me)
        PrimaryValidator = ChildStatusValidator
        EntityGroup = "ChildStatuses"

        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As ChildStatus
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Returns Nothing when no row matches the id.
            Return Entities.ChildStatuses.FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of ChildStatus)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The id argument is ignored; all rows are returned sorted by Name.
            Return Entities.ChildStatuses.OrderBy(Function(n) n.Name).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete([record] As ChildStatus) As Boolean
        Dim cssdv As New ChildStatusDeletionValidator(Me)

        Validators.Add(cssdv)
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            If cssdv.Validate([record]) Then
                Entities.DeleteObject([record])

                ' True only when SaveChanges reports at least one changed object.
                Return (Entities.SaveChanges() <> 0)
            Else
                ' The message is the linked-records text set by the deletion rule.
                Throw New ModelValidationException(cssdv.Message)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Function HasChildwithChildStatus(ChildStatusID As Integer) As Boolean
        ' Any ChildStatusEntries row whose StatusID equals the id counts as a link.
        Dim css = Entities.ChildStatusEntries.Where(Function(e) e.StatusID = ChildStatusID).ToList
        Return css.Count > 0
    End Function

End Class

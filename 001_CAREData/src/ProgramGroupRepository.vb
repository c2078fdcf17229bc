' Provides view, list and delete access to program groups, and each operation is gated by a rights
' check that throws ModelValidationException when refused. Delete builds a deletion validator that
' calls back into HasProgramWithProgramGroup, so a group still linked to a program is refused
' before anything is removed. The constructor wires the save-time validator and calls Initialize
' after every other setting is in place.
Imports System.Runtime.CompilerServices

Public Class ProgramGroupRepository
    Inherits EntityListRepository(Of ProgramGroup)

    Public ProgramGroupValidator As ProgramGroupValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupProgramGroupForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        ProgramGroupValidator = New ProgramGroupValidator(Me)
        PrimaryValidator = ProgramGroupValidator
        EntityGroup = "ProgramGroups"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As ProgramGroup
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' FirstOrDefault yields Nothing when no group has this ID.
            Return (From i In Entities.ProgramGroups Where i.ID = id).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of ProgramGroup)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From n In Entities.ProgramGroups Order By n.Name).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete(record As ProgramGroup) As Boolean
        Dim deleteStatus As Boolean
        ' Built on each call and bound to this repository, so its linked-record check queries the
        ' same Entities.
        Dim deletionValidator = New ProgramGroupDeletionValidator(Me)
        Validators.Add(deletionValidator)

        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then

            ' Runs only after delete rights pass. If it fails, the validator's linked-record text
            ' is thrown instead of deleting.
            If deletionValidator.Validate(record) Then
                Entities.DeleteObject(record)
                deleteStatus = Entities.SaveChanges
            Else
                Throw New ModelValidation.ModelValidationException(deletionValidator.Message)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return deleteStatus
    End Function


    Public Function GetAttendanceSheetReport(TimeSheetReportFormatID As Integer?) As AttendanceSheetReportFormatItem
        ' Returns the first format item whose ID equals the argument, or Nothing when none match.
        Return CAREDataRepository.AttendanceSheetReportFormatItems().Where(Function(e) e.ID = TimeSheetReportFormatID).FirstOrDefault
    End Function

    Public Function HasProgramWithProgramGroup(ProgramGroupID As Integer) As Boolean
        ' Example: a group with two ProgramGroupPrograms rows gives a count of 2, so this returns
        ' True and Delete is refused.
        Dim ProgramGroupProgram = (From e In Entities.ProgramGroupPrograms Where e.ProgramGroupID = ProgramGroupID).ToList
        Return ProgramGroupProgram.Count >= 1
    End Function

End Class

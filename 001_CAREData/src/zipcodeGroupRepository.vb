' Repository for zip code groups that gates reads and deletes behind view and delete rights, and
' throws ModelValidationException with the security summary when a right is missing. The
' constructor wires a zipcodeGroupValidator in as the primary validator. Delete adds a
' ZipCodeGroupDeletionValidator, which asks HasZipCodeWithzipcodeGroup whether any zip rows still
' reference the group.
Imports System.Data.Entity

Public Class zipcodeGroupRepository
    Inherits EntityListRepository(Of ZipcodeGroup)

    Public zipcodeGroupValidator As zipcodeGroupValidator

    Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        Me.ObjectName = "SetupzipcodeGroupForm"
        Me.CannotAddMessage = "You do not have permission to add a new entry."
        Me.CannotDeleteMessage = "You do not have permission to delete entries."
        Me.CannotEditMessage = "You do not have permission to edit entries."
        Me.CannotViewMessage = "You do not have permission to view entries."

        Me.zipcodeGroupValidator = New zipcodeGroupValidator(Me)
        Me.PrimaryValidator = zipcodeGroupValidator
        Me.EntityGroup = "zipcodeGroups"
        ' Initialize is called last, after the object name, messages, primary validator and entity
        ' group are assigned.
        MyBase.Initialize()
    End Sub
    Public Overrides Function Find(id As Integer) As ZipcodeGroup
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            Return Entities.ZipCodeGroups.Where(Function(i) i.ID = id).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function
    Public Overrides Function List(Optional id As Integer = 0) As List(Of ZipcodeGroup)
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            Return Entities.ZipCodeGroups.OrderBy(Function(n) n.Name).ToList()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Rights are checked before linked rows, and only when both pass is the record removed and
    ''' saved. SaveChanges returns a count that converts to Boolean, so one deleted row gives 1 and
    ''' True.
    ''' </summary>
    Public Overrides Function Delete(record As ZipcodeGroup) As Boolean
        Dim deletionValidator = New ZipCodeGroupDeletionValidator(Me)
        Validators.Add(deletionValidator)

        If SecurityValidations.HasDeleteRights(Me.CannotDeleteMessage, 0) Then
            If deletionValidator.Validate(record) Then
                Entities.DeleteObject(record)
                Return Entities.SaveChanges()
            Else
                Throw New ModelValidation.ModelValidationException(deletionValidator.Message)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function GetAttendanceSheetReport(TimeSheetReportFormatID As Integer?) As AttendanceSheetReportFormatItem
        Return CAREDataRepository.AttendanceSheetReportFormatItems.Where(Function(e) e.ID = TimeSheetReportFormatID).FirstOrDefault
    End Function
    ''' <summary>
    ''' Counts ZipcodeGroupZips rows with this group ID; for a group with two zip rows the count is
    ''' 2, so the result is True and deletion is refused.
    ''' </summary>
    Public Function HasZipCodeWithzipcodeGroup(zipcodeGroupID As Integer) As Boolean
        Return Entities.ZipcodeGroupZips.Where(Function(e) e.ZipCodeGroupID = zipcodeGroupID).ToList.Count >= 1
    End Function
End Class

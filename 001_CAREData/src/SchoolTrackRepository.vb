' Manages school tracks: lookup, listing by school, creation under a parent school, guarded
' deletion, vacation pasting and a linked-children check. Like the school repository, its
' constructor builds a separate CAREDataRepository on the same context to reach SchoolRepository
' for the parent lookup in New. Find and List eager-load each track's school, template and
' vacations. Delete combines delete rights, division rights, family and provider data restrictions
' and a SchoolTrackDeletionValidator, and only when all of them pass removes the track's vacations
' and then the track.
Imports System.Data.Entity
Imports System.Linq.Expressions
Imports CAREData.ModelValidation

Public Class SchoolTrackRepository
    Inherits EntityListRepository(Of SchoolTrack)

    Public SchoolTrackValidator As SchoolTrackValidator
    Public SchoolRepository As SchoolRepository

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        SchoolRepository = CAREDataRepository.SchoolRepository
        ObjectName = "SchoolTrackForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        SchoolTrackValidator = New SchoolTrackValidator(Me)
        PrimaryValidator = SchoolTrackValidator
        EntityGroup = "SchoolTracks"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As SchoolTrack
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        Dim result = Entities.SchoolTracks.Include("School").Include("SchoolTrackTemplate").Include("SchoolTrackVacations").FirstOrDefault(Function(i) i.ID = id)
        Return result
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of SchoolTrack)
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        ' As with schools, an id of zero or more filters by SchoolID and only a negative id
        ' returns every track, ordered by name.
        If id > -1 Then
            Dim result = Entities.SchoolTracks.Include("School").Include("SchoolTrackTemplate").Include("SchoolTrackVacations").Where(Function(e) e.SchoolID = id).OrderBy(Function(n) n.Name).ToList
            Return result
        Else
            Dim result = Entities.SchoolTracks.Include("School").Include("SchoolTrackTemplate").Include("SchoolTrackVacations").OrderBy(Function(n) n.Name).ToList
            Return result
        End If
    End Function

    Public Overloads Function [New](id As Integer?) As SchoolTrack
        If Not SecurityValidations.HasAddRights(CannotAddMessage) Then Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        Dim Parent = SchoolRepository.Find(id)
        Return New SchoolTrack With {.SchoolID = id, .School = Parent}
    End Function

    Public Overrides Function Delete(record As SchoolTrack) As Boolean
        Dim SchoolTrackDeletionValidator = New SchoolTrackDeletionValidator(Me)
        Dim ValidUserRights As Boolean = True, ValidDataRestrictions As Boolean = True, ErrorString As String
        Validators.Add(SchoolTrackDeletionValidator)
        ' Division and data-restriction checks run only when the related ID is above zero;
        ' otherwise their flags stay True and do not block the delete.
        If FamilyDivisionID > 0 Then ValidUserRights = SecurityValidations.CheckDivisionRights(UserID, FamilyDivisionID, "Delete")
        If UserFamilyID > 0 Then
            ValidDataRestrictions = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", DataRestrictionType.Family, UserFamilyID)
            ErrorString = "Family"
        End If
        ' When both a family and a provider id are set, the provider check runs only if the family
        ' check passed.
        If UserProviderID > 0 AndAlso ValidDataRestrictions Then
            ValidDataRestrictions = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", DataRestrictionType.Provider, UserProviderID)
            ErrorString = "Provider"
        End If
        ' Failures are reported in a fixed order: delete rights, division, data restriction, then
        ' linked children. Example: a user with delete rights whose division check and family
        ' check both fail sees only the division message.
        If Not SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            SecurityValidations.IsValid = False
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        ElseIf Not ValidUserRights Then
            Throw New ModelValidationException("You do not have permission to delete data for families outside of your division.")
        ElseIf Not ValidDataRestrictions Then
            Throw New ModelValidationException($"You do not have permission to delete data for this {ErrorString}.")
        ElseIf Not SchoolTrackDeletionValidator.Validate(record) Then
            Throw New ModelValidationException(SchoolTrackDeletionValidator.Message)
        Else
            ' Vacations are marked for deletion before the track itself; ToList yields an empty
            ' list when there are none, so the loop then does nothing.
            Dim children = Entities.SchoolTrackVacations.Where(Function(e) e.SchoolTrackID = record.ID).ToList
            If children IsNot Nothing Then
                For Each child In children
                    Entities.DeleteObject(child)
                Next
            End If
            Entities.DeleteObject(record)
            ' The repository's own SaveChanges is used here, and True is returned without checking
            ' how many rows were written.
            SaveChanges()
            Return True
        End If
    End Function

    Public Function Paste(Type As Byte, TrackIDFrom As Integer, TrackIDTo As Integer, StartDate As Date, StopDate As Date) As Boolean
        ' Passes the type, the source and target track IDs and the date range straight to the
        ' context's PasteVacation.
        Return Entities.PasteVacation(Type, TrackIDFrom, TrackIDTo, StartDate, StopDate)
    End Function

    Public Function HasAttachedChildren(SchoolTrackID As Integer) As Boolean
        ' Loads every matching ChildSchools row together with its SchoolTrack before counting,
        ' then reports whether any exist.
        Dim Children = Entities.ChildSchools.Include("SchoolTrack").Where(Function(e) e.SchoolTrackID = SchoolTrackID).ToList
        If Children.Count > 0 Then
            Return True
        End If
        Return False
    End Function
End Class

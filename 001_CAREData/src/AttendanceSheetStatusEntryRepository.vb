' Reads and writes the status history entries of attendance sheets, building on the generic
' entity-list repository. Its lookups eagerly load each entry's sheet and status, and its listing
' adds the entering user's display name. Creating an entry that carries a control number also
' copies that number onto the parent attendance sheet before the entry itself is created. The
' constructor wires in the entry validator as the primary validator, and two helpers read batching
' settings from the system options.
Imports System.Linq.Expressions

Public Class AttendanceSheetStatusEntryRepository
    Inherits EntityListRepository(Of AttendanceSheetStatusEntry)

    ''' <summary>
    ''' Public so callers can reach the same validator instance that is installed as
    ''' PrimaryValidator in the constructor.
    ''' </summary>
    Public AttendanceSheetStatusEntryValidator As AttendancesSheetStatusEntryValidator

    ''' <summary>
    ''' Created on first use by SaveAttendanceSheetControlNumber and reused after that.
    ''' </summary>
    Private AttendanceSheetRepository As AttendanceSheetRepository
    ''' <summary>
    ''' Permission messages, object name, entity group and validator are all set before Initialize,
    ''' so Initialize runs with this configuration already in place.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)

        ObjectName = "AttendanceSheetStatusForm"
        CannotAddMessage = "You do not have permission to add a new attendance sheet status entry record."
        CannotDeleteMessage = "You do not have permission to delete attendance sheet status entry records."
        CannotEditMessage = "You do not have permission to edit attendance sheet status entry records."
        CannotViewMessage = "You do not have permission to view attendance sheet status entry records."

        AttendanceSheetStatusEntryValidator = New AttendancesSheetStatusEntryValidator(Me)
        PrimaryValidator = AttendanceSheetStatusEntryValidator
        EntityGroup = "AttendanceSheetStatusForm"

        Initialize()
    End Sub
    ''' <summary>
    ''' Returns Nothing when no entry has the given id, because of FirstOrDefault.
    ''' </summary>
    Public Overrides Function Find(ByVal id As Integer) As AttendanceSheetStatusEntry
        Return Entities.AttendanceSheetStatusEntries.Include("AttendanceSheet").Include("AttendanceSheetStatus").
                Where(Function(e) e.ID = id).FirstOrDefault
    End Function

    ''' <summary>
    ''' With the default parentID of 0 the filter matches only entries whose AttendanceSheetID is 0.
    ''' </summary>
    Public Overrides Function List(Optional ByVal parentID As Integer = 0) As List(Of AttendanceSheetStatusEntry)
        ' The inner join on Users drops any entry whose EntryUserID has no matching user, and the
        ' name is formatted as last name, comma, first name, for example "Smith, Ann".
        Dim results = (From a In Entities.AttendanceSheetStatusEntries.Include("AttendanceSheet").Include("AttendanceSheetStatus")
                       Join s In Entities.Users On a.EntryUserID Equals s.ID
                       Where a.AttendanceSheetID = parentID
                       Select a.ID,
                            a.AttendanceSheetID,
                            a.AttendanceSheetStatusID,
                            a.ControlNumber,
                            a.EntryDate,
                            a.EntryUserID,
                            a.StatusDate,
                            a.UpdateDate,
                            a.UpdateUserID,
                            a.AttendanceSheetStatus,
                            _UserName = s.LastName & ", " & s.FirstName).Distinct().OrderByDescending(Function(e) e.StatusDate).ToList

        ' The projected rows are copied into new AttendanceSheetStatusEntry objects so that
        ' callers get the entity type with _UserName filled in, newest StatusDate first.
        Dim resultList As New List(Of AttendanceSheetStatusEntry)

        If results IsNot Nothing Then
            For Each child In results
                resultList.Add(New AttendanceSheetStatusEntry With {.ID = child.ID,
                                                              .AttendanceSheetID = child.AttendanceSheetID,
                                                              .AttendanceSheetStatusID = child.AttendanceSheetStatusID,
                                                              .ControlNumber = child.ControlNumber,
                                                              .EntryDate = child.EntryDate,
                                                              .EntryUserID = child.EntryUserID,
                                                              .StatusDate = child.StatusDate,
                                                              .UpdateDate = child.UpdateDate,
                                                              .UpdateUserID = child.UpdateUserID,
                                                              .AttendanceSheetStatus = child.AttendanceSheetStatus,
                                                              ._UserName = child._UserName})
            Next
        End If

        Return resultList
    End Function

    ''' <summary>
    ''' Each Nothing argument is passed straight through to the database search function, which
    ''' decides how an absent filter is treated.
    ''' </summary>
    Public Function Search(ByVal ID As Nullable(Of Integer),
                           ByVal ChildID As Nullable(Of Integer),
                           ByVal ProviderID As Nullable(Of Integer),
                           ByVal startDate As Nullable(Of DateTime),
                           ByVal stopdate As Nullable(Of DateTime)) As List(Of Search_AttendanceSheetStatus_Result)

        Dim Results As New List(Of Search_AttendanceSheetStatus_Result)

        Results = CType(Entities.Search_AttendanceSheetStatus(ID, ChildID, ProviderID, startDate, stopdate).ToList, List(Of Search_AttendanceSheetStatus_Result))

        Return Results

    End Function

    ''' <summary>
    ''' The control number is written to the sheet first, so the sheet is updated even if the base
    ''' Create then fails validation.
    ''' </summary>
    Public Overrides Function Create(record As AttendanceSheetStatusEntry) As AttendanceSheetStatusEntry

        If record.ControlNumber.HasValue Then
            SaveAttendanceSheetControlNumber(record.AttendanceSheetID, record.ControlNumber.Value)
        End If

        Return MyBase.Create(record)
    End Function

    ''' <summary>
    ''' DefaultIfEmpty is given 0 as the fallback for a missing option, and the result is converted
    ''' to Boolean on return.
    ''' </summary>
    Public Function getBatchingEnabledOpt() As Boolean
        Dim dbUtilities As New DatabaseUtilities(Entities.Connection)
        Return DefaultIfEmpty(dbUtilities.GetSystemOption("TimeSheetStatusBatch"), 0)
    End Function

    ''' <summary>
    ''' Same option lookup as above, for the number of entries in each batch.
    ''' </summary>
    Public Function getBatchingCountOpt() As Integer
        Dim dbUtilities As New DatabaseUtilities(Entities.Connection)
        Return DefaultIfEmpty(dbUtilities.GetSystemOption("TimeSheetStatusEntriesPerBatch"), 0)
    End Function

    Public Sub SaveAttendanceSheetControlNumber(ByVal AttendanceSheetID As Integer, ByVal ControlNumber As Integer)
        If AttendanceSheetRepository Is Nothing Then
            AttendanceSheetRepository = CAREDataRepository.AttendanceSheetRepository()
        End If

        Dim AttendanceSheet As AttendanceSheet = AttendanceSheetRepository.Find(AttendanceSheetID)

        ' When the sheet is not found, nothing is changed or saved and no error is raised, so
        ' Create still goes on to add the entry.
        If AttendanceSheet IsNot Nothing Then
            With AttendanceSheet
                .ControlNumber = ControlNumber
            End With

            SaveChanges()
        End If
    End Sub

End Class

''' <summary>
''' Reads provider log notes and copies them into family notes, with the permission messages, object
''' name and entity group that the base repository uses. The constructor attaches a
''' ProviderLogNotesValidator as the primary validator and then calls Initialize. Find, List and
''' ListByQuery check view rights first and throw a ModelValidationException holding the security
''' error summary when that check fails. Listing goes through the Provider_subLogNotes database
''' function, which takes a parent id and a query string, where an empty string means no filter.
''' </summary>
Public Class ProviderLogNotesRepository
   Inherits EntityListRepository(Of CAREData.ProviderLog)

   Public ProviderLogNotesValidator As ProviderLogNotesValidator

   ''' <summary>
   ''' If providerID is left at its default of 0, then UserProviderID is set to 0.
   ''' </summary>
   Sub New(ByRef EntityData As CAREEntities, Username As String, Optional providerID As Integer = 0)
      MyBase.New(EntityData, Username)
      CAREDataRepository = New CAREDataRepository(EntityData, Username)
      ObjectName = "ProviderLogForm"
      CannotAddMessage = "You do not have permission to add a new provider log entry record."
      CannotDeleteMessage = "You do not have permission to delete provider log entry records."
      CannotEditMessage = "You do not have permission to edit provider log entry records."
      CannotViewMessage = "You do not have permission to view provider log entry records."
      ' The validator gets this repository, so it is created after the base settings are assigned
      ' and before Initialize runs.
      ProviderLogNotesValidator = New ProviderLogNotesValidator(Me)
      PrimaryValidator = ProviderLogNotesValidator
      EntityGroup = "ProviderLogs"
      UserProviderID = providerID
      Initialize()
   End Sub

   Public Overrides Function Find(id As Integer) As ProviderLog

      If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then

         ' The note type is loaded eagerly with the log entry. If no log matches the id, the
         ' result is Nothing and no error is raised.
         Dim entity = (From e In Entities.ProviderLogs.Include("tlkpproviderNoteType")
                       Where e.ID = id
                       Select e).FirstOrDefault

         Return entity
      Else
         Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
      End If


   End Function

   Public Overrides Function List(Optional parentID As Integer = 0) As List(Of ProviderLog)

      If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then

         Dim entityList As New List(Of ProviderLog)

         ' The empty query string makes the database function return every note for parentID.
         entityList = Entities.Provider_subLogNotes(parentID, "").ToList

         Return entityList
      Else
         Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
      End If

   End Function

   Public Function ListByQuery(parentId As Integer, query As String) As List(Of ProviderLog)

      If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then

         Dim entityList As New List(Of ProviderLog)

         ' An empty query returns an empty list, not the full list that List gives.
         If query <> "" Then

            Dim SearchTerms As String() = query.Split(",")

            ' The query is split on commas. For example, "smith," has a non-empty first term, so
            ' the whole string is passed on. "," gives two empty terms, so the function is called
            ' with no filter. OrElse skips SearchTerms(1) when the first term is non-empty.
            If SearchTerms(0) <> "" OrElse SearchTerms(1) <> "" Then
               entityList = Entities.Provider_subLogNotes(parentId, query).ToList
            Else
               entityList = Entities.Provider_subLogNotes(parentId, "").ToList
            End If

            Return entityList

         End If
         Return entityList

      Else
         Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
      End If

   End Function

   Public Function CopyToFamilyNotes(ID As Integer, FamilyID As Integer, LogDate As Date, LogNotes As String) As Integer

      ' The current UserID is passed to the database function along with the copy data. If the
      ' function returns no rows, the result is 0.
      Return Entities.ProviderLog_CopyToFamilyNotes(ID, FamilyID, LogDate, LogNotes, UserID).FirstOrDefault
   End Function

End Class

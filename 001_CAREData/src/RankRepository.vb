''' <summary>
''' Manages rank rows, grouped into schedules by EffectiveDate and sorted within a schedule by
''' FamilySize and then FamilyIncome, with List putting the newest schedule first. The list, copy
''' and delete methods check view, add or delete rights first and throw a ModelValidationException
''' with the error summary on failure. CopyRanksSchedule returns True when the context's CopyRank
''' call returns nonzero. DeleteRankSchedule deletes each row of one date, saving after every
''' deletion, and returns False when no row matches. GetEffectiveDate maps each date from
''' SetupRankEffectiveDate, as a CStr string, to itself, so a repeated date makes Dictionary.Add
''' throw.
''' </summary>
Public Class RankRepository
    Inherits EntityListRepository(Of Rank)

    Public RankValidator As RankValidator

    Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        Me.ObjectName = "SetupRankForm"
        Me.CannotAddMessage = "You do not have permission to add a new entry."
        Me.CannotDeleteMessage = "You do not have permission to delete entries."
        Me.CannotEditMessage = "You do not have permission to edit entries."
        Me.CannotViewMessage = "You do not have permission to view entries."

        Me.RankValidator = New RankValidator(Me)
        Me.PrimaryValidator = Me.RankValidator
        Me.EntityGroup = "Ranks"
        MyBase.Initialize()
    End Sub


    Public Overrides Function Find(id As Integer) As Rank
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.Ranks.Where(Function(i) i.ID = id).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = Nothing) As List(Of Rank)


        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.Ranks.OrderByDescending(Function(n) n.EffectiveDate).ThenBy(Function(s) s.FamilySize).ThenBy(Function(i) i.FamilyIncome).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Function ListByEffectiveDate(Optional id As Integer = Nothing, Optional ByVal EffectiveDate As Date = Nothing) As List(Of Rank)

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.Ranks.Where(Function(e) e.EffectiveDate = EffectiveDate).OrderBy(Function(s) s.FamilySize).ThenBy(Function(i) i.FamilyIncome).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function


    Public Function CopyRanksSchedule(SourceDate As Date, DestinationDate As Date) As Boolean

        If Not SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return Entities.CopyRank(SourceDate, DestinationDate) <> 0

    End Function


    Public Function DeleteRankSchedule(EffectiveDate As System.Nullable(Of System.DateTime)) As Boolean

        If Not SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Dim Result = Entities.Ranks.Where(Function(e) e.EffectiveDate = EffectiveDate).ToList
        If Result.Count > 0 Then
            For Each obj In Result
                Entities.DeleteObject(obj)
                SaveChanges()
            Next
            Return True
        End If

    End Function

    Public Function GetEffectiveDate() As Dictionary(Of String, String)

        Dim SearchResult = Entities.SetupRankEffectiveDate().ToList

        Dim dic As New Dictionary(Of String, String)()

        For Each Effective In SearchResult
            dic.Add(CStr(Effective.EffectiveDate), CStr(Effective.EffectiveDate))
        Next

        Return dic

    End Function


End Class

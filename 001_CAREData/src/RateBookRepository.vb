' Provides data access for rate books, their per-description details and their age-banded rates.
' The type builds on the generic entity list repository. Reads and deletes go through the shared
' CAREEntities context, while copying, searching, validation and rate edits go through stored
' procedures exposed on that context. Find and List check view rights before querying. Delete
' refuses any rate book that a provider still references. The constructor must finish its setup,
' including the validator, before Initialize runs.
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity

Public Class RateBookRepository
    Inherits EntityListRepository(Of RateBook)
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        ' This repository gets its own new CAREEntities context rather than the EntityData passed
        ' in, so work done through it is tracked apart from this repository's entities.
        CAREDataRepository = New CAREDataRepository(New CAREEntities, Username)
        ObjectName = "SetupRateBookForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        ' The validator receives this repository and is also installed as the primary validator,
        ' so both fields refer to one instance.
        RateBookValidator = New RateBookValidator(Me)
        PrimaryValidator = RateBookValidator
        EntityGroup = "RateBooks"
        ' Initialize runs last, after the permission messages, object name, validator and entity
        ' group have been assigned.
        Initialize()
    End Sub

    Public Overrides Function [Find](ByVal id As Integer) As RateBook
        Dim RateBook As RateBook
        ' Rights are checked before any query runs. When they are denied, a
        ' ModelValidationException carrying the security error summary is raised instead of
        ' returning Nothing.
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Returns Nothing when no rate book has this ID.
            RateBook = Entities.RateBooks.FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return RateBook
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of RateBook)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The optional id is ignored here; every rate book is returned, sorted by name.
            List = Entities.RateBooks.OrderBy(Function(n) n.Name).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete(ByVal record As RateBook) As Boolean
        ' Any provider whose RateBookID matches blocks the delete. Only a count of zero reaches
        ' the base delete.
        If (From e In Entities.Providers
            Where e.RateBookID = record.ID).ToList.Count = 0 Then
            Return MyBase.Delete(record)
        Else
            Throw New ModelValidation.ModelValidationException("One or more providers are assigned to this Rate Book. The Rate Book cannot be deleted.")
        End If
    End Function

    Function CopyToNew(RateBookIDFrom As Integer, RateBookIDTo As Integer?) As Integer
        ' Takes the first value returned by the copy procedure and unwraps it, so the procedure is
        ' expected to return at least one non-null row.
        Return Entities.sfrmSetupRateBook_CopyRateBook(RateBookIDFrom, RateBookIDTo).FirstOrDefault.Value
    End Function

    Function CopyFromExisting(RateBookIDFrom As Integer, RateBookIDTo As Integer?) As Integer
        Return Entities.sfrmSetupRateBook_CopyFromExistingRateBook(RateBookIDFrom, RateBookIDTo)
    End Function

    ''' <summary>
    ''' Finds the rate for an exact detail, rate type and age band. For example, if two rows match
    ''' with different effective dates, the descending sort puts the later one first and it is
    ''' returned. Returns Nothing when no row matches.
    ''' </summary>
    Public Function DetailRate(RateBookDetailID As Integer, RatetypeID As Integer, StartAge As Decimal, StopAge As Decimal) As RateBookDetailRate
        Return Entities.RateBookDetailRates.Where(Function(e) e.RateBookDetailID = RateBookDetailID And
                                                  e.RateTypeID = RatetypeID And
                                                  e.StartAge = StartAge And
                                                  e.StopAge = StopAge).
            OrderByDescending(Function(e) e.EffectiveDate).FirstOrDefault
    End Function

    Function Search(RateBookID As Integer?, RateBookName As String) As List(Of RateBookSearch)
        Return Entities.SearchRateBook(RateBookID, RateBookName).ToList
    End Function

    Function ValidateAge(RatebookDetailID As Integer, EffectiveDate As Date, StartAge As Decimal, StopAge As Decimal, StartAgeOriginal As Decimal, StopAgeOriginal As Decimal) As Boolean
        ' Returns True only when the validation procedure returns no rows for this detail, date
        ' and age range. Any returned row makes it False. The original ages are passed alongside
        ' the edited ones.
        Return Entities.RateBookDetail_ValidateAge(RatebookDetailID, EffectiveDate, StartAge, StopAge, StartAgeOriginal, StopAgeOriginal).ToList.Count = 0
    End Function

    Function CopyRateBookDetail(RateBookID As Integer, CopyRateBookDetailID As Integer, CopyFromEffectiveDate As Date, EffectiveDateTo As Date, CreateNew As Integer) As Integer
        Return Entities.CopyRateBookDetail(RateBookID, CopyRateBookDetailID, CopyFromEffectiveDate, EffectiveDateTo, CreateNew).FirstOrDefault.Value
    End Function

    Function FindDetailByEffectiveDate(RateBookID As Integer, RateBookDescriptionID As Integer, EffectiveDate As Date) As RateBookDetail
        ' First throws when no rate row matches the description, rate book and effective date. The
        ' detail is reached through the Include of RateBookDetail.
        Return Entities.RateBookDetailRates.Include("RateBookDetail").
            Where(Function(e) e.RateBookDetail.RateBookDetailDescriptionID = RateBookDescriptionID And
                              e.RateBookDetail.RateBookID = RateBookID And
                              e.EffectiveDate = EffectiveDate).First.RateBookDetail
    End Function

    Function FindDescriptionWithEffectiveDate(RateBookID As Integer) As List(Of Integer?)
        ' Yields each description ID once for the rate book, skipping rows whose effective date or
        ' description ID equals Nothing.
        Return Entities.RateBookDetailRates.Include("RateBookDetail").
            Where(Function(e) e.RateBookDetail.RateBookID = RateBookID And
                              e.EffectiveDate <> Nothing And
                              e.RateBookDetail.RateBookDetailDescriptionID <> Nothing).
            Select(Function(e) e.RateBookDetail.RateBookDetailDescriptionID).Distinct.ToList
    End Function

    Function RateBook_EffectiveDate(RateBookDescriptionID As Integer, RateBookID As Integer, RatebookDetailDisplay As Integer) As Dictionary(Of String, String)
        RateBook_EffectiveDate = New Dictionary(Of String, String)
        ' Each procedure row becomes one dictionary entry. The key is the row's position as a
        ' string, and the value joins the effective date, inactive date and detail ID with
        ' underscores. For example, the first row gets key "0" and a three-part value that can be
        ' split on "_".
        Dim RateBookEMails As List(Of RateBookEffectiveDate_Item) = Entities.RateBookEffectiveDate(RateBookDescriptionID, RateBookID, RatebookDetailDisplay).ToList
        For index = 0 To RateBookEMails.Count - 1
            RateBook_EffectiveDate.Add(index, String.Format("{0}_{1}_{2}", RateBookEMails(index).EffectiveDate.ToShortDateString, Utilities.DefaultIfEmpty(RateBookEMails(index).InactiveDate.ToString, Nothing), Utilities.DefaultIfEmpty(RateBookEMails(index).ratebookdetailID.ToString, Nothing)))
        Next
    End Function

    Function RateBookDetail_EffectiveDate(RateBookDetailID As Integer) As Dictionary(Of String, String)
        RateBookDetail_EffectiveDate = New Dictionary(Of String, String)
        ' Distinct effective dates for one detail are keyed by position in the same way, with each
        ' date stored as its string form.
        Dim RateBook As List(Of Date) = Entities.RateBookDetailRates.
            Where(Function(e) e.RateBookDetailID = RateBookDetailID).
            Select(Function(e) e.EffectiveDate).Distinct.ToList
        For index = 0 To RateBook.Count - 1
            RateBookDetail_EffectiveDate.Add(index, RateBook(index))
        Next
    End Function

    Function RateBookDetail_DeleteByEffectiveDate(RateBookDetailID As Integer, EffectiveDate As Date)
        Return Entities.RateBookDetail_DeleteByEffectiveDate(RateBookDetailID, EffectiveDate)
    End Function

    ''' <summary>
    ''' Builds the description choices for a picker. Entry 0 is always a placeholder with ID 0.
    ''' RateDisplay 1 selects descriptions that are not full fee, and any other value selects
    ''' full-fee ones. Every entry is a new object holding only the ID, description ID, name and
    ''' inactive date.
    ''' </summary>
    Function RateBookDetail_Description(RateBookID As Integer, RateDisplay As Integer) As List(Of RateBookDetail)
        RateBookDetail_Description = New List(Of RateBookDetail)
        'add select description item
        RateBookDetail_Description.Add(New RateBookDetail With {.ID = 0, .RateBookDetailDescriptionID = 0, .RateBookDetailDescription = New RateBookDetailDescription With {.Name = "Please select a description."}})
        ' A nonzero RateBookID lists only details already in that rate book. Zero lists every
        ' description of the chosen fee kind.
        If RateBookID <> 0 Then 'on selection, filter to get current rows available depending on the options selected
            Dim _rows = Entities.RateBookDetails.Include("RateBookDetailDescription").Where(Function(e) e.RateBookID = RateBookID And
                                                                                           e.RateBookDetailDescriptionID <> Nothing).OrderBy(Function(e) e.RateBookDetailDescription.Name)
            Dim rows As List(Of RateBookDetail) = _rows.ToList
            'filter duplicates
            Dim row2 As List(Of RateBookDetail)
            If RateDisplay = 1 Then
                ' Only details with at least one rate row are kept.
                row2 = rows.Where(Function(e) e.RateBookDetailDescription.FullFee = False And e.RateBookDetailRates.Count > 0).ToList
            Else
                row2 = rows.Where(Function(e) e.RateBookDetailDescription.FullFee = True And e.RateBookDetailRates.Count > 0).ToList
            End If
            For Each r As RateBookDetail In row2
                ' Duplicates are matched on description ID compared as strings, so the first
                ' detail per description, in name order, wins. Because the placeholder's
                ' description ID is 0, a detail with description ID 0 is also skipped.
                If RateBookDetail_Description.Find(Function(e) e.RateBookDetailDescriptionID.ToString = r.RateBookDetailDescriptionID.ToString) Is Nothing Then
                    RateBookDetail_Description.Add(New RateBookDetail With {.ID = r.ID, .RateBookDetailDescriptionID = r.RateBookDetailDescriptionID,
                                                   .RateBookDetailDescription = If(r.RateBookDetailDescription Is Nothing, Nothing, New RateBookDetailDescription With {
                                                                                   .Name = r.RateBookDetailDescription.Name}), .InactiveDate = r.InactiveDate})
                End If
            Next
            RateBookDetail_Description.OrderBy(Function(e) e.RateBookDetailDescription.Name)
        Else
            'on new menu item, list options
            'get list based on full fee option
            Dim _rows As List(Of RateBookDetailDescription)
            If RateDisplay = 1 Then
                _rows = Entities.RateBookDetailDescriptions.Where(Function(e) e.FullFee = False).ToList
            Else
                _rows = Entities.RateBookDetailDescriptions.Where(Function(e) e.FullFee = True).ToList
            End If

            For Each r As RateBookDetailDescription In _rows
                ' These entries carry ID 0 because no detail exists yet. The description's own ID
                ' fills RateBookDetailDescriptionID.
                RateBookDetail_Description.Add(New RateBookDetail() With {.ID = 0, .RateBookDetailDescriptionID = r.ID, .RateBookDetailDescription = If(r Is Nothing, Nothing, New RateBookDetailDescription() With {
                                    .Name = r.Name}), .InactiveDate = r.InactiveDate})
            Next
            ' Take(1) keeps the placeholder at the top while the remaining entries are sorted by
            ' name.
            RateBookDetail_Description = RateBookDetail_Description.Take(1).Concat(RateBookDetail_Description.Skip(1).OrderBy(Function(e) e.RateBookDetailDescription.Name)).ToList
        End If
        If RateBookID <> 0 Then
            ' For an existing rate book, an entry with ID -1 and description ID -1 is appended
            ' after the sorted items.
            RateBookDetail_Description.Add(New RateBookDetail With {.ID = -1, .RateBookDetailDescriptionID = -1,
                                                   .RateBookDetailDescription = New RateBookDetailDescription With {
                                                                                .Name = "see all options..."}, .InactiveDate = Nothing})
        End If
        Return RateBookDetail_Description.ToList
    End Function

    Public Function RateBookDetailList(ID As Integer, RateBookDetailDisplay As Integer, EffectiveDate As Date, DescriptionID As Integer) As List(Of RateBook_subRateBookDetailItem)
        ' Arguments are passed to the listing procedure with the description ID before the
        ' effective date, unlike this method's own parameter order.
        Return Entities.RateBook_subRateBookDetailListing(ID, RateBookDetailDisplay, DescriptionID, EffectiveDate).ToList
    End Function

    Public Function RateBookDetail_subDetail(RateBookDetailID As Integer, EffectiveDate As Nullable(Of Date)) As List(Of RateBookDetail_subDetailItem)
        ' The optional effective date goes through DefaultIfEmpty before reaching the procedure.
        Return Entities.RateBookDetail_subDetail(RateBookDetailID, Utilities.DefaultIfEmpty(EffectiveDate, Nothing)).ToList
    End Function

    Public Function CreateRateBookDetailRate([record] As RateBookDetail_subDetailItem) As String
        ' All twelve rates are sent: full-time, part-time and full-fee, each hourly, daily, weekly
        ' and monthly. The first string the insert procedure returns is the result, or Nothing
        ' when it returns none.
        Return Entities.RateBookDetail_Insert([record].RateBookDetailID, [record].EffectiveDate, [record].StartAge,
                                              [record].StopAge, [record].FullTimeRateHourly, [record].PartTimeRateHourly, [record].FullFeeRateHourly,
                                              [record].FullTimeRateDaily, [record].PartTimeRateDaily, [record].FullFeeRateDaily,
                                              [record].FullTimeRateWeekly, [record].PartTimeRateWeekly, [record].FullFeeRateWeekly,
                                              [record].FullTimeRateMonthly, [record].PartTimeRateMonthly, [record].FullFeeRateMonthly).FirstOrDefault
    End Function

    Public Function UpdateRateBookDetailRate([record] As RateBookDetail_subDetailItem, StartAgeOriginal As Decimal, StopAgeOriginal As Decimal) As String
        ' The update sends the edited ages and the original start and stop ages, followed by the
        ' same twelve rates in the same order as the insert.
        Return Entities.RateBookDetail_Update([record].RateBookDetailID, [record].EffectiveDate, [record].StartAge,
                                              [record].StopAge, StartAgeOriginal, StopAgeOriginal,
                                              [record].FullTimeRateHourly, [record].PartTimeRateHourly, [record].FullFeeRateHourly,
                                              [record].FullTimeRateDaily, [record].PartTimeRateDaily, [record].FullFeeRateDaily,
                                              [record].FullTimeRateWeekly, [record].PartTimeRateWeekly, [record].FullFeeRateWeekly,
                                              [record].FullTimeRateMonthly, [record].PartTimeRateMonthly, [record].FullFeeRateMonthly).FirstOrDefault
    End Function

    Public Function DeleteRateBookDetailRate(RateBookDetailID As Integer, StartAge As Decimal, StopAge As Decimal, EffectiveDate As Date) As Integer
        ' A single rate row is picked out by its detail, its age band and its effective date
        ' together.
        Return Entities.RateBookDetail_Delete(RateBookDetailID, StartAge, StopAge, EffectiveDate)
    End Function

    ''' <summary>
    ''' Holds the same instance as PrimaryValidator, set in the constructor.
    ''' </summary>
    Public RateBookValidator As RateBookValidator

End Class

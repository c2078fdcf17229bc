''' <summary>
''' Finds, lists and saves a child's status entries through the base repository, first pointing the
''' family division and family ID at the record's child. Find and List check view rights themselves
''' and, when refused, throw a ModelValidationException carrying the security error summary; List
''' returns one child's entries newest first.
''' </summary>
Public Class ChildStatusEntryRepository
    Inherits EntityListRepository(Of ChildStatusEntry)

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String, Optional childID As Integer = 0)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "ChildStatusForm"
        CannotAddMessage = "You do not have permission to add a new child status entry record."
        CannotDeleteMessage = "You do not have permission to delete child status entry records."
        CannotEditMessage = "You do not have permission to edit child status entry records."
        CannotViewMessage = "You do not have permission to view child status entry records."
        Me.ChildStatusEntryValidator = New ChildStatusEntryValidator(Me)
        Me.PrimaryValidator = Me.ChildStatusEntryValidator
        Me.EntityGroup = "ChildStatusEntries"
        ' The family is set before Initialize runs; if no child has the given ID, the family
        ' fields are left unchanged.
        SetFamilyDivisionID(childID)
        Initialize()
    End Sub
    Public ChildStatusEntryValidator As ChildStatusEntryValidator

    Private Sub SetFamilyDivisionID(childID As Integer)
        ' Include loads the family together with the child, so its DivisionID can be read without
        ' a second query.
        Dim child As Child = (From c In Entities.Children.Include("Family") Where c.ID = childID).FirstOrDefault
        If child IsNot Nothing Then
            familyDivisionID = child.Family.DivisionID
            UserFamilyID = child.FamilyID
        End If
    End Sub

    Public Overrides Function Create(ByVal record As ChildStatusEntry) As ChildStatusEntry
        ' Each write resets the family from the record's own ChildID, so a repository built for
        ' one child still applies the correct family to another child's record.
        SetFamilyDivisionID(record.ChildID)
        Return MyBase.Create(record)

    End Function

    Public Overrides Function Delete(ByVal record As ChildStatusEntry) As Boolean
        SetFamilyDivisionID(record.ChildID)
        Return MyBase.Delete(record)
    End Function

    Public Overrides Function Find(ByVal id As Integer) As ChildStatusEntry
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Find = (From e In Entities.ChildStatusEntries.Include("ChildStatus") Where e.ID = id Select e).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function List(Optional childID As Integer = Nothing) As List(Of ChildStatusEntry)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Sorted by start date, then stop date, then ID, all descending, so entries with equal
            ' dates still come back in a fixed order; the default childID is 0.
            Return (From e In Entities.ChildStatusEntries.Include("ChildStatus") Order By e.StatusStartDate Descending, e.StatusStopDate Descending, e.ID Descending
                    Where e.ChildID = childID
                    Select e).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Update(ByVal record As ChildStatusEntry) As ChildStatusEntry
        SetFamilyDivisionID(record.ChildID)
        Return MyBase.Update(record)
    End Function


End Class

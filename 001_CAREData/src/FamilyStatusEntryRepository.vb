' Stores and reads a family's status entries, checking view rights on reads and using a validator
' on writes. In the constructor, and before each Create, Update and Delete, it looks up the
' family's division and keeps it in familyDivisionID before handing off to the base class. List
' returns one family's entries, newest first.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class FamilyStatusEntryRepository
    Inherits EntityListRepository(Of FamilyStatusEntry)
    Public StatusEntryValidator As FamilyStatusEntryValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String, Optional familyID As Integer = 0)
        MyBase.New(EntityData, Username)
        ObjectName = "FamilyStatusForm"
        CannotAddMessage = "You do not have permission to add a new family Status Entry record."
        CannotDeleteMessage = "You do not have permission to delete family Status Entry records."
        CannotEditMessage = "You do not have permission to edit family Status Entry records."
        CannotViewMessage = "You do not have permission to view family Status Entry records."
        Me.StatusEntryValidator = New FamilyStatusEntryValidator(Me)

        PrimaryValidator = StatusEntryValidator
        EntityGroup = "FamilyStatusEntries"
        ' With the default familyID of 0, no family matches, so familyDivisionID keeps its prior
        ' value and UserFamilyID is 0.
        SetFamilyDivisionID(familyID)
        UserFamilyID = familyID
        Initialize()
    End Sub

    Public Overrides Function Create([record] As FamilyStatusEntry) As FamilyStatusEntry
        ' The division comes from the record's own FamilyID, so it follows the record being
        ' written rather than the family given to the constructor.
        SetFamilyDivisionID([record].FamilyID)
        Return MyBase.Create([record])
    End Function

    Public Overrides Function Delete([record] As FamilyStatusEntry) As Boolean
        SetFamilyDivisionID(record.FamilyID)
        Return MyBase.Delete([record])
    End Function


    Public Overrides Function Find(id As Integer) As FamilyStatusEntry
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.FamilyStatusEntries.Include("FamilyStatus").Where(Function(e) e.ID = id).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function
    Public Overrides Function List(Optional familyID As Integer = 0) As List(Of FamilyStatusEntry)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Entries are sorted by start date, then stop date, then ID, all descending. An entry
            ' with a later start date comes first, and entries tied on both dates put the higher
            ' ID first. The filter then keeps only the given family.
            Return Entities.FamilyStatusEntries.Include("FamilyStatus").OrderByDescending(Function(e) e.StatusStartDate).ThenByDescending(Function(e) e.StatusStopDate).ThenByDescending(Function(e) e.ID).Where(Function(e) e.FamilyID = familyID).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function
    Public Overrides Function Update([record] As FamilyStatusEntry) As FamilyStatusEntry
        SetFamilyDivisionID([record].FamilyID)
        Return MyBase.Update([record])
    End Function
    Private Sub SetFamilyDivisionID(familyID As Integer)
        Dim familyRecord = Entities.Families.FirstOrDefault(Function(f) f.ID = familyID)
        ' An unknown family ID leaves familyDivisionID unchanged, still holding whatever the last
        ' successful lookup set.
        If familyRecord IsNot Nothing Then
            Me.familyDivisionID = familyRecord.DivisionID
        End If
    End Sub

End Class

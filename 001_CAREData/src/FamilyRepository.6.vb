' Reads and changes a family's specialist assignments and status entries, checks for an active
' red-flag status, and looks up IDs by code or name, all through the shared Entities context. Each
' add, update and remove works on tracked entities and then calls SaveChanges. The add and update
' methods then reload the saved row by its ID. Specialist updates may first move compliance
' specialists, but only when UpdateComplianceSpecialist returns Yes. The division helpers read a
' family's DivisionID, and one stores it in fields kept on the repository.
Imports System.Data.Entity.Core.Objects.DataClasses

Partial Public Class FamilyRepository
    Inherits SecureRecordRepository(Of Family)

#Region "Specialists"
    ''' <summary>Returns a single FamilySpecialist's Specialist.</summary>
    Public Function FamilyPrimarySpecilaist(ByVal familyID As Integer) As Specialist
        ' FirstOrDefault returns Nothing when the family has no row flagged as primary; if several
        ' rows are flagged, the order is not set, so any one of them may be returned.
        Return Entities.FamilySpecialists.Include("Family").Include("Specialist").Where(Function(fs) fs.Family.ID = familyID AndAlso fs.PrimarySpecialist = True).Select(Function(fs) fs.Specialist).FirstOrDefault
    End Function

    ''' <summary> Assigns a specialist to a family.</summary>
    ''' <returns> The newly assigned FamilySpecialist.</returns>
    Public Function AddSpecialist(ByVal family As Family, ByVal familySpecialist As FamilySpecialist) As FamilySpecialist
        ' Add the specialist.
        family.FamilySpecialists.Add(familySpecialist)

        ' Save changes.
        SaveChanges()

        ' Return the newly added family specialist.
        Return Me.FamilySpecialist(familySpecialist.ID)
    End Function

    ''' <summary>Unassigns a specialist from a family.</summary>
    Public Sub RemoveSpecialist(ByVal family As Family, ByVal familySpecialist As FamilySpecialist)
        ' Only the FamilySpecialist link row is marked deleted, and it leaves the store at
        ' SaveChanges; the Specialist record itself is not deleted by this call.
        Entities.DeleteObject(familySpecialist)

        SaveChanges()
    End Sub

    ''' <summary> Updates a specialist assigned to a family.</summary>
    ''' <returns> The updated FamilySpecialist.</returns>
    Public Function UpdateSpecialist(ByVal familySpecialist As FamilySpecialist, ByVal OldSpecialistID As Integer?) As FamilySpecialist
        ' Update compliance specialists, if requested.
        If UpdateComplianceSpecialist() = tfUpdateComplianceSpecialist.Yes Then
            ' Runs before SaveChanges and receives both the old and the new specialist ID;
            ' OldSpecialistID may be Nothing.
            Entities.TransferComplianceSpecialist(familySpecialist.FamilyID, OldSpecialistID, familySpecialist.SpecialistID)
        End If

        ' Persists whatever the caller already changed on the tracked familySpecialist; this
        ' method sets no properties itself.
        SaveChanges()

        ' Return the updated family specialist.
        Return Me.FamilySpecialist(familySpecialist.ID)
    End Function

    ''' <summary>
    ''' Overload for callers that hold only IDs: it does the same compliance transfer and save, but
    ''' returns nothing and reloads nothing.
    ''' </summary>
    Public Sub UpdateSpecialist(ByVal FamilyID As Integer?, ByVal NewSpecialistID As Integer?, ByVal OldSpecialistID As Integer?)
        ' Update compliance specialists, if requested.
        If UpdateComplianceSpecialist() = tfUpdateComplianceSpecialist.Yes Then
            Entities.TransferComplianceSpecialist(FamilyID, OldSpecialistID, NewSpecialistID)
        End If

        SaveChanges()
    End Sub

    ''' <summary>
    ''' Unlike FamilyPrimarySpecilaist, returns the link row itself and adds no Include calls.
    ''' </summary>
    Public Function PrimarySpecialist(ByVal FamilyID As Integer) As FamilySpecialist
        Return Entities.FamilySpecialists.Where(Function(fs) fs.FamilyID = FamilyID AndAlso fs.PrimarySpecialist = True).Select(Function(fs) fs).FirstOrDefault
    End Function

#End Region

#Region "Family Status Entries"
    Public Function FamilyStatusEntry(ByVal FamilyStatusEntryID As Integer) As FamilyStatusEntry
        ' Includes FamilyStatus so callers can read the status details, such as RedFlag, from the
        ' returned entry; returns Nothing for an unknown ID.
        Return Entities.FamilyStatusEntries.Include("FamilyStatus").Where(Function(fs) fs.ID = FamilyStatusEntryID).Select(Function(fs) fs).FirstOrDefault
    End Function

    Public Function FamilyStatusEntries(ByVal FamilyID As Integer) As List(Of FamilyStatusEntry)
        ' Returns an empty list, not Nothing, when the family has no status entries.
        Return Entities.FamilyStatusEntries.Include("FamilyStatus").Where(Function(s) s.FamilyID = FamilyID).Select(Function(s) s).ToList
    End Function

    ''' <summary>
    ''' The reload by ID comes after SaveChanges, so the caller gets back the entry as stored, with
    ''' FamilyStatus included.
    ''' </summary>
    Public Function AddFamilyStatusEntry(ByVal family As Family, FamilyStatusEntry As FamilyStatusEntry) As FamilyStatusEntry
        ' Add the new family status entry.
        family.FamilyStatusEntries.Add(FamilyStatusEntry)

        ' Save changes.
        SaveChanges()

        ' Return the newly added family status entry.
        Return Me.FamilyStatusEntry(FamilyStatusEntry.ID)
    End Function

    ''' <summary>
    ''' Saves changes the caller already made to the tracked entry, then reloads it by ID.
    ''' </summary>
    Public Function UpdateFamilyStatusEntry(ByVal familyStatusEntry As FamilyStatusEntry) As FamilyStatusEntry
        ' Save changes.
        SaveChanges()

        ' Return the newly updated family status entry.
        Return Me.FamilyStatusEntry(familyStatusEntry.ID)
    End Function

    ''' <summary>
    ''' Marks the entry deleted and removes it from the store on the following save.
    ''' </summary>
    Public Sub RemoveFamilyStatusEntry(ByVal family As Family, ByVal familyStatusEntry As FamilyStatusEntry)
        Entities.DeleteObject(familyStatusEntry)

        SaveChanges()
    End Sub
#End Region

    ''' <summary>
    ''' True when the family has at least one red-flag entry that is active now.
    ''' </summary>
    Public Function RedFlagStatus(ByVal FamilyID As Integer) As Boolean
        ' An entry counts as active when its start is on or before now, or is not set, and its
        ' stop is on or after now, or is not set. For example, a start one month ago with no stop
        ' counts, while a start of tomorrow does not.
        Dim query = Entities.FamilyStatusEntries.Include("FamilyStatus").Select(Function(s) s).
                        Where(Function(s) s.FamilyID = FamilyID AndAlso
                        s.FamilyStatus.RedFlag = True).
                        Where(Function(s) (s.StatusStartDate <= Date.Now Or s.StatusStartDate = Nothing) And (s.StatusStopDate >= Date.Now Or s.StatusStopDate = Nothing)).
                          ToList

        ' Only checks whether the materialized list has a first element, so an empty list gives
        ' False.
        If IsNothing(query.FirstOrDefault) = True Then
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Sets FamilyDivisionID to pass the division ID to the BeforeSaveChanges event.
    ''' </summary>
    Private Sub SetFamilyDivisionID(ByVal familyID As Integer)
        ' If no family has this ID, both fields keep whatever values they held before.
        Dim family = Entities.Families.
            Where(Function(f) f.ID = familyID).
            FirstOrDefault

        If family Is Nothing = False Then
            familyDivisionID = family.DivisionID
            UserFamilyID = familyID
        End If
    End Sub

    ''' <summary>
    ''' Gets FamilyDivisionID to pass the division ID to the BeforeSaveChanges event.
    ''' </summary>
    Private Function GetFamilyDivisionID(ByVal familyID As Integer) As Integer
        ' Reads the same value as SetFamilyDivisionID but stores nothing.
        Dim family = Entities.Families.
            Where(Function(f) f.ID = familyID).
            FirstOrDefault

        If family Is Nothing = False Then
            Return family.DivisionID
        Else
            ' An unknown family ID gives 0.
            Return 0
        End If
    End Function

    Public Function CountyCELinsFamily(ByVal FamilyID As Integer, ByVal CaseNumber As String, ByVal PrimaryFirstName As String, ByVal PrimaryLastName As String, ByVal PrimaryRelationshipCode As String, ByVal PrimaryBirthDate As Date?, ByVal PrimarySSN As String, ByVal PrimaryNativelanguageCode As String, ByVal PrimaryHomePhone As String, ByVal PrimaryWorkPhone As String, ByVal SecondaryFirstName As String, ByVal SecondaryLastName As String, ByVal SecondaryRelationshipCode As String, ByVal SecondaryBirthDate As Date?, ByVal SecondarySSN As String, ByVal SecondaryNativelanguageCode As String, ByVal SecondaryHomePhone As String, ByVal SecondaryWorkPhone As String, ByVal Address1 As String, ByVal Address2 As String, ByVal City As String, ByVal State As String, ByVal ZipCode As String, ByVal FIPSCountyCode As String, ByVal SingleParent As Boolean, ByVal SSNConsent As Boolean, ByVal CashAidTerm As Boolean, ByVal CashAidTermDate As Date?, ByVal Diversion As Boolean, ByVal DiversionDate As Date?, ByVal CPS As Boolean, ByVal CPSDate As Date, ByVal PrimaryWorkExtension As String, ByVal SecondaryWorkExtension As String, ByVal DivisionID As Integer, ByVal PrimaryEmail As String, ByVal SecondaryEmail As String, ByVal PrimaryGenderCode As String, ByVal SecondaryGenderCode As String, ByVal PrimaryEthnicityCode As String, ByVal SecondaryEthnicityCode As String, ByVal MailAddress1 As String, ByVal MailAddress2 As String, ByVal MailCity As String, ByVal MailState As String, ByVal MailZipCode As String) As Integer
        ' Forwards every argument to the context's CountyCELinsFamily in the same order. Each date
        ' is first passed through Utilities.ReplaceValue with Date.MinValue and Nothing, and the
        ' current UserID is added as the last argument. The Integer result comes straight from
        ' that call.
        Return Entities.CountyCELinsFamily(FamilyID, CaseNumber, PrimaryFirstName, PrimaryLastName, PrimaryRelationshipCode, Utilities.ReplaceValue(PrimaryBirthDate, Date.MinValue, Nothing), PrimarySSN, PrimaryNativelanguageCode, PrimaryHomePhone, PrimaryWorkPhone, SecondaryFirstName, SecondaryLastName, SecondaryRelationshipCode, Utilities.ReplaceValue(SecondaryBirthDate, Date.MinValue, Nothing), SecondarySSN, SecondaryNativelanguageCode, SecondaryHomePhone, SecondaryWorkPhone, Address1, Address2, City, State, ZipCode, FIPSCountyCode, SingleParent, SSNConsent, CashAidTerm, Utilities.ReplaceValue(CashAidTermDate, Date.MinValue, Nothing), Diversion, Utilities.ReplaceValue(DiversionDate, Date.MinValue, Nothing), CPS, Utilities.ReplaceValue(CPSDate, Date.MinValue, Nothing), PrimaryWorkExtension, SecondaryWorkExtension, DivisionID, PrimaryEmail, SecondaryEmail, PrimaryGenderCode, SecondaryGenderCode, PrimaryEthnicityCode, SecondaryEthnicityCode, MailAddress1, MailAddress2, MailCity, MailState, MailZipCode, UserID)
    End Function

    Public Function EthnicityIDFromCode(ByVal Code As String) As Byte
        ' Selecting the ID before FirstOrDefault means an unknown code returns 0 rather than
        ' Nothing.
        Return Entities.Ethnicities.Where(Function(i) i.Code = Code).Select(Function(i) i.ID).FirstOrDefault
    End Function
    Public Function DivisionIDFromName(ByVal Name As String) As Byte
        ' Lower-cases both sides, so "north" matches a division named "North"; no match gives 0.
        Return Entities.Divisions.Where(Function(i) i.Name.ToLower = Name.ToLower).Select(Function(i) i.ID).FirstOrDefault
    End Function

    Public Function nativeLangIDFromCode(ByVal Code As String) As Integer
        ' Returns an Integer, unlike the Byte lookups around it; an unknown code gives 0.
        Return Entities.NativeLanguages.Where(Function(i) i.Code = Code).Select(Function(i) i.ID).FirstOrDefault
    End Function

    Public Function RelationshipIDFromCode(ByVal Code As String) As Byte
        ' Returns 0 when no relationship has the given code.
        Return Entities.Relationships.Where(Function(i) i.Code = Code).Select(Function(i) i.ID).FirstOrDefault
    End Function
End Class

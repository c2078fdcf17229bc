' Manages a family's service-need records, with permission checks, 8501 date locks and lookups for
' the forms and dashboards that show them. The constructor wires up messages and validators and
' records the family's division. Create, Update and Delete each call SetFamilyDivisionID first,
' because the division checks read the familyDivisionID field that call fills in. List marks
' records locked by the latest 8501 effective date, and Create and Update refuse changes that the
' ValidateFamilyNeedLockBy8501 checks reject. The remaining functions are read-only lookups and
' pass-through calls to stored queries.
Imports CAREData.ModelValidation

Public Class FamilyServiceNeedRepository
    Inherits EntityListRepository(Of FamilyServiceNeed)

    ''' <summary>
    ''' Kept as its own field and also assigned to PrimaryValidator, so Create's
    ''' PrimaryValidator.Validate runs these need-specific rules.
    ''' </summary>
    Public FamilyServiceNeedValidations As FamilyServiceNeedValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional ByVal familyID As Integer = 0)
        MyBase.New(EntityData, Username)
        ObjectName = "FamilyServiceNeedForm"
        CannotAddMessage = "You do not have permission to add a new need status record."
        CannotDeleteMessage = "You do not have permission to delete need status records."
        CannotEditMessage = "You do not have permission to edit need status records."
        CannotViewMessage = "You do not have permission to view need status records."
        FamilyServiceNeedValidations = New FamilyServiceNeedValidator(Me)
        PrimaryValidator = FamilyServiceNeedValidations
        EntityGroup = "FamilyServiceNeedes"
        UserFamilyID = familyID
        ' With the default familyID of 0, or any ID with no matching family, familyDivisionID
        ' keeps its default of 0.
        SetFamilyDivisionID(familyID)
        Call Initialize()
    End Sub

    ''' <summary>
    ''' Returns Nothing when no record has this ID, but throws if the user lacks view rights. The
    ''' Include calls load NeedStatus, Family and FamilyMember along with the record.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As FamilyServiceNeed
        Dim item As FamilyServiceNeed
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            item = (From e In Entities.FamilyServiceNeeds.Include("NeedStatus").Include("Family").Include("FamilyMember")
                    Where e.ID = id
                    Select e).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return item
    End Function

    ''' <summary>
    ''' Picks a need that is active today, meaning its start is on or before today or empty and its
    ''' stop is on or after today or empty, and that has Employment set. Returns Nothing when no
    ''' record matches.
    ''' </summary>
    Public Function FindRecentEmployment(id As Integer) As FamilyServiceNeed
        Return (From e In Entities.FamilyServiceNeeds.Include("Family")
                Where e.Family.ID = id And
                        (e.ServiceStartDate <= Today Or e.ServiceStartDate = Nothing) And
                        (e.ServiceStopDate >= Today Or e.ServiceStopDate = Nothing) And e.Employment = True).FirstOrDefault
    End Function

    ''' <summary>
    ''' Same active-today test as FindRecentEmployment, but filtered on the School flag.
    ''' </summary>
    Public Function FindRecentSchool(id As Integer) As FamilyServiceNeed
        Return (From e In Entities.FamilyServiceNeeds.Include("Family")
                Where e.Family.ID = id And
                        (e.ServiceStartDate <= Today Or e.ServiceStartDate = Nothing) And
                        (e.ServiceStopDate >= Today Or e.ServiceStopDate = Nothing) And e.School = True).FirstOrDefault
    End Function

    ''' <summary>
    ''' Sort order: HasValue False sorts before True, so records with no stop date come first, then
    ''' those with no start date. Within each group, later stop dates come first, then later start
    ''' dates, then lower FamilyMemberID.
    ''' </summary>
    Public Overrides Function List(Optional id As Integer = 0) As List(Of FamilyServiceNeed)
        ' The family's 8501 log entries. The latest EffectiveDate among them decides which needs
        ' are locked.
        Dim _8501Log = CAREDataRepository._8501QueueRepository.List(id)
        Dim items = (From e In Entities.FamilyServiceNeeds.Include("NeedStatus").Include("Family").Include("FamilyMember")
                     Where e.Family.ID = id
                     Select e).OrderBy(Function(e) e.ServiceStopDate.HasValue).
                               ThenBy(Function(e) e.ServiceStartDate.HasValue).
                               ThenByDescending(Function(e) e.ServiceStopDate).
                               ThenByDescending(Function(e) e.ServiceStartDate).
                               ThenBy(Function(e) e.FamilyMemberID).ToList
        ' With no log entries the loop is skipped, so IsLockedBy8501 is left as the entity holds
        ' it rather than set to False.
        If _8501Log.Count > 0 Then
            Dim latest8501 = _8501Log.Max(Function(e) e.EffectiveDate)
            Dim latest8501Date As Date = latest8501.GetValueOrDefault()
            ' Passes the date through Utilities.ReplaceValue with Date.MinValue and Nothing before
            ' the comparison below.
            latest8501Date = CDate(Utilities.ReplaceValue(latest8501Date, Date.MinValue, Nothing))
            For Each item In items
                ' A need starting on or before the latest effective date is locked, and so is one
                ' with no start date. For example, with a latest date of 1 March, a need starting
                ' 15 February is locked and one starting 10 March is not.
                If item.ServiceStartDate <= latest8501Date OrElse item.ServiceStartDate Is Nothing Then
                    item.IsLockedBy8501 = True
                Else
                    item.IsLockedBy8501 = False
                End If
            Next
        End If
        Return items
    End Function
    Public Function NeedStatusList(Optional familyID As Integer = 0) As List(Of FamilyNeedStatusList_Item)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return Entities.FamilyServiceNeedStatusList(familyID).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function


    ''' <summary>
    ''' Passes the family ID straight to the stored dashboard query, with no view-rights check here.
    ''' </summary>
    Public Function List_EmploymentFamilyDashboard(Optional id As Integer = 0) As List(Of FamilyEmployment_FamilyDashboardItem)
        Return Entities.FamilyEmployment_FamilyDashboard(id).ToList
    End Function
    Public Function List_SchoolFamilyDashboard(Optional id As Integer = 0) As List(Of FamilySchool_FamilyDashboardItem)
        Return Entities.FamilySchool_FamilyDashboard(id).ToList
    End Function

    Public Overrides Function Create(record As FamilyServiceNeed) As FamilyServiceNeed
        ' Holding the record as Object makes the property sets below late-bound, so EntryUserID
        ' and EntryDate are written only after reflection confirms they exist.
        Dim item As New Object
        item = record
        Dim IsValid = True
        Call SetFamilyDivisionID(record.FamilyID)
        ' The division result is stored rather than thrown at once, so a missing add right is
        ' reported before a division failure.
        If Not SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Add") Then
            IsValid = False
        End If
        Dim NeedStartDateLock = New ValidateFamilyNeedLockBy8501("ServiceStartDate", Me)
        Dim NeedEndDateLock = New ValidateFamilyNeedLockBy8501("ServiceStopDate", Me)

        ' Checks run in this order: add rights, division, per-family data restriction, custom
        ' properties, 8501 locks, then PrimaryValidator. The first one that fails decides the
        ' exception message.
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            If IsValid Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, record.FamilyID) Then
                    If CustomPropertiesValidations.Validate(item) Then
                        ' Non-short-circuit And runs both lock validators, so both messages are
                        ' available when either one fails.
                        If (NeedStartDateLock.Validate(record) And NeedEndDateLock.Validate(record)) Then
                            If PrimaryValidator.Validate(record) Then
                                If item.GetType.GetProperty("EntryUserID") IsNot Nothing Then
                                    item.EntryUserID = UserID
                                End If
                                If item.GetType.GetProperty("EntryDate") IsNot Nothing Then
                                    item.EntryDate = Date.Now
                                End If
                                ' Copies the service dates into StartDate and StopDate before
                                ' saving.
                                item.StartDate = record.ServiceStartDate
                                item.StopDate = record.ServiceStopDate
                                Entities.AddToFamilyServiceNeeds(item)
                                SaveChanges()
                                ' Re-reads the saved record through Find so the caller gets
                                ' NeedStatus, Family and FamilyMember loaded. This repeats the
                                ' view-rights check.
                                Return Find(item.ID)
                            Else
                                Throw New ModelValidation.ModelValidationException(CreateExceptionMessage)
                            End If
                        Else
                            Throw New ModelValidation.ModelValidationException(NeedStartDateLock.Message + " " + NeedEndDateLock.Message)
                        End If
                    Else
                        Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                    End If
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to add data for this family.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Update(record As FamilyServiceNeed) As FamilyServiceNeed
        ' Refreshes familyDivisionID for this record's family before the base update runs. Only
        ' the 8501 lock checks are done here, before calling MyBase.Update.
        Call SetFamilyDivisionID(record.FamilyID)
        Dim NeedStartDateLock = New ValidateFamilyNeedLockBy8501("ServiceStartDate", Me)
        Dim NeedEndDateLock = New ValidateFamilyNeedLockBy8501("ServiceStopDate", Me)
        If (NeedStartDateLock.Validate(record) And NeedEndDateLock.Validate(record)) Then
            Return MyBase.Update(record)
        Else
            Throw New ModelValidation.ModelValidationException(NeedStartDateLock.Message + " " + NeedEndDateLock.Message)
        End If
    End Function
    ''' <summary>
    ''' Delete has no 8501 lock check. It uses the same order as Create: delete rights, division,
    ''' then the per-family data restriction.
    ''' </summary>
    Public Overrides Function Delete(record As FamilyServiceNeed) As Boolean
        Dim IsValid As Boolean = True
        Call SetFamilyDivisionID(record.FamilyID)
        If Not SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete") Then
            IsValid = False
        End If
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            If IsValid Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, record.FamilyID) Then
                    Entities.DeleteObject(record)
                    SaveChanges()
                    Return True
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to delete data for this family.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to delete data for families outside of your division.")
            End If
        Else
            SecurityValidations.IsValid = False
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function [New]() As FamilyServiceNeed
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Dim item = New FamilyServiceNeed()
            Dim newItem As New Object
            newItem = item
            ' Applies defaults from validations of type SetDefaultValueProperty, setting the
            ' property named by Field to the value held in Message. Any property that cannot be
            ' set is skipped silently and keeps its constructor value.
            For Each field In CustomPropertiesValidations.Validations.Where(Function(t) t.GetType.Name = "SetDefaultValueProperty")
                Try
                    CallByName(newItem, field.Field, CallType.Set, field.Message)
                Catch

                End Try
            Next
            Return newItem
        Else
            SecurityValidations.IsValid = False
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Shared by the security checks in Create, Update and Delete. It holds the division of the
    ''' family most recently looked up.
    ''' </summary>
    Dim familyDivisionID As Integer
    Private Sub SetFamilyDivisionID(familyID As Integer)
        Dim family = (From f In Entities.Families
                      Where f.ID = familyID).FirstOrDefault
        ' An unknown familyID leaves the previous division value in place.
        If family IsNot Nothing Then
            familyDivisionID = family.DivisionID
        End If
    End Sub
    Function CountyCELinsFamilyNeedStatus(FamilyID As Integer, FamilyMemberCode As String, NeedStatusCode As String) As Integer
        Return Entities.CountyCELinsFamilyNeedStatus(FamilyID, FamilyMemberCode, NeedStatusCode)
    End Function

    ''' <summary>
    ''' Returns 0 when no family member has this code, because FirstOrDefault yields the Byte
    ''' default.
    ''' </summary>
    Function FamilyMemberIDFromCode(FamilyMemberCode As String) As Byte
        Return (From e In Entities.FamilyMembers
                Where e.Code = FamilyMemberCode
                Select e.ID).FirstOrDefault
    End Function

    Function InactiveSpecialistOption() As Integer
        ' Reads the system option InactiveSpecialistValidation, passing 0 as the DefaultIfEmpty
        ' fallback.
        Dim dbu As New DatabaseUtilities(Entities.Connection)
        Return Utilities.DefaultIfEmpty(dbu.GetSystemOption("InactiveSpecialistValidation"), 0)
    End Function

    ''' <summary>
    ''' Returns 0 when no need status has this code.
    ''' </summary>
    Function NeedStatusIdFromCode(NeedStatusCode As String) As Integer
        Return (From e In Entities.NeedStatuses
                Where e.Code = NeedStatusCode
                Select e.ID).FirstOrDefault
    End Function

    ''' <summary>
    ''' Builds three entries for member codes A, B and C. A family name of a single space is shown
    ''' as a bracketed placeholder instead.
    ''' </summary>
    Function ParentsList(FamilyID As Integer) As List(Of Object)
        Dim Family = (From e In Entities.Families Where e.ID = FamilyID).FirstOrDefault
        Dim Members = CAREDataRepository.FamilyMembers
        Dim l As New List(Of Object)
        l.Add(New With {.ID = Members.Find(Function(e) e.Code = "A").ID, .Name = If(Family.PrimaryName = " ", "[Primary Parent]", Family.PrimaryName)})
        l.Add(New With {.ID = Members.Find(Function(e) e.Code = "B").ID, .Name = If(Family.SecondaryName = " ", "[Secondary Parent]", Family.SecondaryName)})
        l.Add(New With {.ID = Members.Find(Function(e) e.Code = "C").ID, .Name = "[Child]"})
        Return l
    End Function

    ''' <summary>
    ''' Produces the same list as ParentsList, built the same way.
    ''' </summary>
    Function NeedList(FamilyID As Integer) As List(Of Object)
        Dim Family = (From e In Entities.Families Where e.ID = FamilyID).FirstOrDefault
        Dim Members = CAREDataRepository.FamilyMembers
        Dim l As New List(Of Object)
        l.Add(New With {.ID = Members.Find(Function(e) e.Code = "A").ID, .Name = If(Family.PrimaryName = " ", "[Primary Parent]", Family.PrimaryName)})
        l.Add(New With {.ID = Members.Find(Function(e) e.Code = "B").ID, .Name = If(Family.SecondaryName = " ", "[Secondary Parent]", Family.SecondaryName)})
        l.Add(New With {.ID = Members.Find(Function(e) e.Code = "C").ID, .Name = "[Child]"})
        Return l
    End Function

    ''' <summary>
    ''' Key 0 is converted to the string "0" and mapped to an empty name, giving a blank first
    ''' choice ahead of the industry IDs.
    ''' </summary>
    Function FamilyIndustries() As Dictionary(Of String, String)
        Dim items = (From ei In Entities.IndustryTypes Select ei).ToList
        Dim FamilyIndustry As New Dictionary(Of String, String)
        FamilyIndustry.Add(0, "")
        For Each item In items
            FamilyIndustry.Add(item.ID, item.Name)
        Next
        Return FamilyIndustry
    End Function
    ''' <summary>
    ''' Returns the first need for member code A with no date filter. This may be a past or future
    ''' need, not only a current one.
    ''' </summary>
    Function PrimaryParentNeedStatus(familyId As Integer) As FamilyServiceNeed
        Return (From e In Entities.FamilyServiceNeeds
                Where e.FamilyID = familyId And e.FamilyMember.Code = "A").FirstOrDefault
    End Function
    ''' <summary>
    ''' Reads the system option AllowNeedScheduleForAllNeeds, passing 0 as the fallback.
    ''' </summary>
    Function AllowNeedScheduleForAllNeeds() As Integer
        Dim dbu As New DatabaseUtilities(Entities.Connection)
        Return Utilities.DefaultIfEmpty(dbu.GetSystemOption("AllowNeedScheduleForAllNeeds"), 0)
    End Function

End Class

' Provides create, read, update, delete and lookup access to Schedule records on top of
' EntityRepository(Of Schedule), wrapping each write in division, family and provider
' data-restriction checks plus validators before it touches the Entity Framework context. The
' constructor builds a CAREDataRepository factory on the same context and user, and then the
' validators, which receive this repository so they can call back into its helpers.
' SetFamilyDivisionID caches the division, family and provider of a stored schedule into inherited
' fields, which later security checks such as InvoiceList read. Update compares the edited record
' against OriginalChildID, OriginalProviderID and OriginalFamilyID, so callers set those from the
' loaded schedule before saving. The remaining functions are thin wrappers over stored procedures,
' function imports and system options that schedule validators and screens query one at a time.
Imports System.Data.Entity
Imports System.Data.Entity.Core.Metadata.Edm

''' <summary>
''' Create is replaced with its own add path, while Delete and Update run schedule-specific checks
''' and then hand the record to the base implementation.
''' </summary>
Public Class ScheduleRepository
    Inherits EntityRepository(Of Schedule)

    ''' <summary>
    ''' Assigned to PrimaryValidator in the constructor, so this is the validator Create runs before
    ''' adding a record.
    ''' </summary>
    Public ScheduleValidator As ScheduleValidator
    ''' <summary>
    ''' Gates Delete; when it rejects a record, its Message becomes the text of the thrown
    ''' exception.
    ''' </summary>
    Public ScheduleDeletionValidator As ScheduleDeletionValidator
    Public FamilyLockBy8501Validator As FamilyLockBy8501Validator
    Public SchedulePaymentValidator As SchedulePaymentValidator
    ''' <summary>
    ''' Not built in the constructor; Update creates a fresh instance on each call, passing the
    ''' child repository it needs.
    ''' </summary>
    Public ScheduleRMRValidator As ScheduleRMRValidator
    ''' <summary>
    ''' Obtained once in the constructor, then shared with ScheduleValidator and used by Create to
    ''' test whether the child has special needs.
    ''' </summary>
    Public ChildSpecialNeedRepository As ChildSpecialNeedRepository
    ''' <summary>
    ''' Stays Nothing until GenerateNOA first needs it and fetches it from CAREDataRepository.
    ''' </summary>
    Public FamilyNOARepository As FamilyNOARepository
    ''' <summary>
    ''' Created lazily by Create, Update and RequireReferenceNumber; any new method that uses it
    ''' must do the same Nothing check first.
    ''' </summary>
    Public ChildRepository As ChildRepository
    ''' <summary>
    ''' Created lazily like ChildRepository, by Create and RequireReferenceNumber.
    ''' </summary>
    Public FamilyRepository As FamilyRepository

    ''' <summary>
    ''' Becomes 1 when the loaded schedule's start date is on or before the latest effective date
    ''' among its family's FENVARIO8501Queue rows, otherwise stays 0; only the constructor sets it,
    ''' and only for a positive scheduleID.
    ''' </summary>
    Public StartDateLocked As Integer = 0
    ''' <summary>
    ''' The order of steps matters: CAREDataRepository must exist before the special-need
    ''' repository, the lock check and the validators are built, because each of them draws on it. A
    ''' scheduleID of 0 skips the lock check, and SetFamilyDivisionID then finds no row.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities,
                   ByVal Username As String,
                   Optional ByVal scheduleID As Integer = 0)
        MyBase.New(EntityData, Username)

        ' The factory shares this EntityData context and user name, so the sibling repositories it
        ' hands out work on the same tracked entities as this repository.
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ChildSpecialNeedRepository = CAREDataRepository.ChildSpecialNeedRepository(0)

        ObjectName = "ScheduleForm"

        ' CannotAddMessage feeds HasAddRights in Create and CopySchedule, CannotEditMessage feeds
        ' HasEditRights in Update, and CannotViewMessage feeds Find's view check and its
        ' CannotViewException.
        CannotAddMessage = "You do not have permission to add a new schedule record."
        CannotDeleteMessage = "You do not have permission to delete schedule records."
        CannotEditMessage = "You do not have permission to edit schedule records."
        CannotViewMessage = "You do not have permission to view schedule records."
        ' A new schedule (ID 0) has no stored start date to compare, so the lock flag keeps its
        ' default of 0.
        If scheduleID > 0 Then
            StartDateLocked = ValidateStartDateByFamily8501Lock(scheduleID)
        End If
        ' Each validator holds this repository instance, so the helper functions below are the
        ' ones they call during validation.
        ScheduleValidator = New ScheduleValidator(Me, ChildSpecialNeedRepository)
        ScheduleDeletionValidator = New ScheduleDeletionValidator(Me)
        FamilyLockBy8501Validator = New FamilyLockBy8501Validator(Me)
        SchedulePaymentValidator = New SchedulePaymentValidator(Me)
        PrimaryValidator = ScheduleValidator
        EntityGroup = "Schedules"
        ' Caches the division, family and provider of the stored schedule for later restriction
        ' checks; for ID 0 no row matches, and the cached values keep their defaults.
        SetFamilyDivisionID(scheduleID)
        Initialize()
    End Sub

    ''' <summary>
    ''' Runs the checks in a fixed order: division Add rights for the child's family, the family
    ''' data restriction, the provider data restriction, general add rights, custom properties, then
    ''' PrimaryValidator. The first check that fails throws a ModelValidationException carrying its
    ''' own message. Only when every check passes is the record stamped, added, saved and read back
    ''' through Find.
    ''' </summary>
    Public Overrides Function Create(ByVal record As Schedule) As Schedule
        ' Holding the record as Object makes the later EntryUserID and EntryDate assignments
        ' late-bound, which works only while Option Strict is Off; the GetProperty guards keep
        ' those calls from failing on a type that lacks the property.
        Dim newRecord As New Object
        Dim retEntity As Schedule
        newRecord = record

        ' Finds the entity set name by matching the CLR type name against the conceptual model's
        ' sets, so a Schedule lands in whichever set has element type "Schedule"; First throws if
        ' no set matches.
        Dim clsName = newRecord.GetType().Name
        Dim set1 = Entities.MetadataWorkspace _
            .GetEntityContainer(Entities.DefaultContainerName, DataSpace.CSpace).BaseEntitySets _
            .Where(Function(meta) meta.ElementType.Name = clsName) _
            .Select(Function(meta) meta.Name).First()

        If FamilyRepository Is Nothing Then
            FamilyRepository = CAREDataRepository.FamilyRepository(0)
        End If
        If ChildRepository Is Nothing Then
            ChildRepository = CAREDataRepository.ChildRepository(0)
        End If
        ' The family is reached through the child, so record.ChildID must name an existing child
        ' before Create is called.
        Dim child As Child = ChildRepository.Find(record.ChildID)
        Dim family As Family = FamilyRepository.Find(child.FamilyID)
        ' Both flags are computed before any security check, so the special-need lookup and the
        ' system-option read run even when the add is later refused.
        Dim hasSpecialNeeds As Boolean = ChildSpecialNeedRepository.HasSpecialNeeds(record.ChildID)
        Dim hasRMRSpecialNeed As Boolean = DefaultSpecialNeedOptionOn()

        ''' Security check
        If SecurityValidations.CheckDivisionRights(UserID, family.DivisionID, "Add") _
                 = True Then
            ' Checks the family restriction against family.ID, which was resolved from the child,
            ' not against any field on the schedule itself.
            If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", DataRestriction.Family, family.ID) _
                     = True Then
                ' The provider restriction is checked against the provider named on the incoming
                ' record.
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", DataRestriction.Provider, record.ProviderID) _
                     = True Then
                    If SecurityValidations.HasAddRights(CannotAddMessage, 0) _
                         = True Then
                        ' Custom properties are validated on the late-bound object, and their
                        ' failure reports CustomPropertiesValidations.ErrorSummary rather than the
                        ' validator message.
                        If CustomPropertiesValidations.Validate(newRecord) = True Then
                            ''' Validate the record
                            If PrimaryValidator.Validate(record) = True Then
                                ''' Set EntryUserID field
                                If Not newRecord.GetType().GetProperty("EntryUserID") Is Nothing Then
                                    ' Stamps the creating user only when the entity type has the
                                    ' property; the date stamp below follows the same rule.
                                    newRecord.EntryUserID = UserID
                                End If
                                If Not newRecord.GetType().GetProperty("EntryDate") Is Nothing Then
                                    newRecord.EntryDate = DateTime.Now
                                End If
                                ' SpecialNeedsRMRMultiplier is forced to True only when the
                                ' DefaultSpecialNeedsRMRCheckBox option is on and the child has
                                ' special needs. Example: option on but no special needs leaves
                                ' the value exactly as the caller set it.
                                If hasRMRSpecialNeed = True Then
                                    If hasSpecialNeeds = True Then

                                        record.SpecialNeedsRMRMultiplier = True

                                    End If
                                End If
                                ''' Add the record
                                Entities.AddObject(set1, newRecord)
                                ''' Save the changes
                                SaveChanges()

                                ''' Retrieve the entity so we can return an instance of the record type,
                                ''' with database generated values like the record ID.
                                retEntity = Find(newRecord.ID)
                            Else
                                Throw New ModelValidation.ModelValidationException(CreateExceptionMessage)
                            End If
                        Else
                            Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                        End If
                    Else
                        Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
                    End If
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to add data for this provider.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to add data for this family.")
            End If
        Else
            ' Because of the nesting, a user outside the division gets this message even when the
            ' family and provider checks would also fail.
            Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
        End If
        ' retEntity is assigned only on the success path; every other branch throws before this
        ' line.
        Return retEntity ' Return the newly added record

    End Function

    ''' <summary>
    ''' Refreshes the cached division, family and provider from the stored schedule before the
    ''' deletion validator runs, then deletes the weekly detail rows and the schedule itself.
    ''' </summary>
    Public Overrides Function Delete(ByVal record As Schedule) As Boolean
        Dim success As Boolean

        SetFamilyDivisionID(record.ID)
        If ScheduleDeletionValidator.Validate(record) = True Then
            ' Find loads the weekly rows, so the model deletes them with the schedule (the database takes their days).
            For Each detail In record.ScheduleDetails.ToList()
                Entities.DeleteObject(detail)
            Next
            ' The base Delete reports success; this method adds nothing to that result.
            success = MyBase.Delete(record)
        Else
            Throw New ModelValidation.ModelValidationException(ScheduleDeletionValidator.Message)
        End If

        Return success

    End Function

    ''' <summary>
    ''' Builds three flags before deciding anything: division rights, family restriction and
    ''' provider restriction, each checked for the new value and, when it changed, for the original
    ''' value too. Example: ChildID edited from 5 to 7 with OriginalChildID 5 checks the divisions
    ''' of both children's families, and a denial on either one throws the "outside of your
    ''' division" message.
    ''' </summary>
    Public Overrides Function Update(ByVal record As Schedule) As Schedule

        ' Calling Find here also enforces view rights and throws for an unknown schedule ID before
        ' any edit check runs.
        Dim showForm As Boolean = True,
            retRecord As Schedule,
            FamilyDataRestrictions As Boolean = True,
            ProviderDataRestrictions As Boolean = True,
            originalSchedule As Schedule = Find(record.ID)

        ''' Check the Child record's Division ID to determine update permissions.
        If record.ChildID <> OriginalChildID And OriginalChildID > 0 Then

            ' The original child's division counts only when the child changed and OriginalChildID
            ' was set; with OriginalChildID 0 this check is skipped.
            If SecurityValidations.
                             CheckDivisionRights(UserID, GetFamilyDivisionID(OriginalChildID, "Child"), "Edit") _
                             = False Then
                showForm = False
            End If

        End If
        ' GetFamilyDivisionID returns 0 for an unknown child, so the division check then runs
        ' against division 0.
        If SecurityValidations.
                         CheckDivisionRights(UserID, GetFamilyDivisionID(record.ChildID, "Child"), "Edit") _
                         = False Then
            showForm = False
        End If


        ''''''''''''''''''''''''''''
        ''' Original Child's family
        If record.ChildID <> OriginalChildID And OriginalChildID > 0 _
                 AndAlso SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", DataRestriction.Family, OriginalFamilyID) _
                 = False Then
            ' Reached only when the child changed, OriginalChildID is positive and the user lacks
            ' Edit restriction rights on OriginalFamilyID; And and AndAlso share precedence and
            ' evaluate left to right, so the rights query runs only after the change test passes.
            FamilyDataRestrictions = False
        End If
        ''' New Child's family
        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", DataRestriction.Family,
                 (From c In Entities.Children Where c.ID = record.ChildID Select c.FamilyID).FirstOrDefault) _
             = False Then
            ' The new family ID comes from a direct query on Children; FirstOrDefault yields 0
            ' when the child does not exist.
            FamilyDataRestrictions = False
        End If

        ''''''''''''''''''''''''''''
        ''' Original provider 
        If record.ProviderID <> OriginalProviderID And OriginalProviderID > 0 _
                 AndAlso SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", DataRestriction.Provider, OriginalProviderID) _
             = False Then
            ' Applies the same rule to the provider: the original provider's restriction counts
            ' only when the provider changed and OriginalProviderID is positive.
            ProviderDataRestrictions = False
        End If


        ''' Check the Provider record's Data ID against the Data ID
        ''' in the schedule record.
        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", DataRestriction.Provider, record.ProviderID) _
             = False Then
            ' The new provider is always checked, whether or not it changed.
            ProviderDataRestrictions = False
        End If

        ' General edit rights sit outermost, so when they fail the user sees
        ' SecurityValidations.ErrorSummary even if the division, family or provider flags are also
        ' false.
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) _
             = True Then
            If showForm = True Then
                If FamilyDataRestrictions = True Then
                    If ProviderDataRestrictions = True Then

                        ''' SetFamilyDivisionID
                        SetFamilyDivisionID(record.ID)
                        If ChildRepository Is Nothing Then
                            ChildRepository = CAREDataRepository.ChildRepository(0)
                        End If
                        ScheduleRMRValidator = New ScheduleRMRValidator(Me, ChildRepository)
                        ' With the SyncScheduleRateBook option off, no RMR validation or rate sync
                        ' happens and the record goes straight to the base update.
                        If SyncRateBookOption() = True Then

                            If ScheduleRMRValidator.Validate(record) = True Then
                                ' Age is measured at StartDate, falling back to StopDate and then
                                ' to today; CDate converts the object that IIf returns. Example: a
                                ' schedule with no start date but a stop date uses the child's age
                                ' on the stop date.
                                Dim age As Single = Utilities.CalculateAge(ChildRepository.Find(record.ChildID).BirthDate,
                                                                           CDate(IIf(IsNothing(record.StartDate), IIf(IsNothing(record.StopDate), Date.Today, record.StopDate), record.StartDate)))
                                ' Uses the same fallback order as the age above, so the rate-book
                                ' effective date and the age always refer to the same day.
                                Dim validRMRDate2 As Date
                                If Not IsNothing(record.StartDate) Then
                                    validRMRDate2 = record.StartDate
                                ElseIf Not IsNothing(record.StopDate) Then
                                    validRMRDate2 = record.StopDate
                                Else
                                    validRMRDate2 = Date.Today

                                End If
                                ' The sync runs as an immediate database call against the stored
                                ' schedule ID, before MyBase.Update saves the edited record.
                                SyncRateBook(record.ID, age, validRMRDate2)
                                retRecord = MyBase.Update(record)
                            Else
                                Throw New ModelValidation.ModelValidationException(ScheduleRMRValidator.Message)
                            End If
                        Else
                            retRecord = MyBase.Update(record)
                        End If

                    Else
                        Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for this provider.")
                    End If
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for this family.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return retRecord

    End Function


    ''' <summary>
    ''' record supplies only its ID; SaveChanges writes whatever the shared context already tracks,
    ''' so notes must be set on the tracked entity before this call. Both Find calls enforce view
    ''' rights.
    ''' </summary>
    Public Function UpdateCertificateNotes(ByVal record As Schedule) As Schedule
        Dim retRecord As Schedule
        Dim op As Schedule = Find(record.ID)
        SaveChanges()
        retRecord = Find(op.ID)
        Return retRecord
    End Function
    ''' <summary>
    ''' Sets one payment note's MarkRead flag and saves at once; Notifications lists only notes
    ''' whose MarkRead is nonzero.
    ''' </summary>
    Public Function updatePaymentNotesStatus(ByVal SchedulePaymentNoteID As Integer?, Read As Boolean) As Integer
        Dim op = (From e As SchedulePaymentNote In Entities.SchedulePaymentNotes
                  Where e.SchedulePaymentNoteID = SchedulePaymentNoteID).FirstOrDefault
        op.MarkRead = Read
        SaveChanges()

    End Function

    ''' <summary>
    ''' Update compares the edited ChildID against this value; at 0 the checks on the original child
    ''' and family are skipped.
    ''' </summary>
    Public Property OriginalChildID As Integer
    ''' <summary>
    ''' This is the original provider ID retrieved when the schedule was loaded.
    ''' It is used during the Update function to determine whether there is
    ''' data restriction rights when the provider field has been updated.
    ''' </summary>
    Public Property OriginalProviderID As Integer
    ''' <summary>
    ''' Read by Update only for the original family's restriction check, and only when the child
    ''' changed.
    ''' </summary>
    Public Property OriginalFamilyID As Integer

    ''' <summary>
    ''' Eager-loads Child.Family so a single query yields the division. When no schedule matches, as
    ''' for ID 0, familyDivisionID, UserFamilyID and UserProviderID keep whatever they held before.
    ''' </summary>
    Private Sub SetFamilyDivisionID(ByVal scheduleID As Integer)
        Dim op = (From c In Entities.Schedules.Include("Child.Family")
                  Where c.ID = scheduleID).FirstOrDefault
        If Not op Is Nothing Then
            familyDivisionID = op.Child.Family.DivisionID
            UserFamilyID = op.Child.FamilyID
            UserProviderID = op.ProviderID
        End If

    End Sub
    ''' <summary>
    ''' recordType selects whether id is a schedule ID (the default) or a child ID; any other text,
    ''' or a missing row, gives 0. Example: GetFamilyDivisionID(7, "Child") returns the division of
    ''' child 7's family.
    ''' </summary>
    Private Function GetFamilyDivisionID(ByVal id As Integer,
                                         Optional recordType As String = "Schedule") _
        As Integer
        Dim returnVal As Integer
        If recordType = "Schedule" Then
            Dim op = (From c In Entities.Schedules.Include("Child.Family")
                      Where c.ID = id).FirstOrDefault
            If Not op Is Nothing Then
                returnVal = op.Child.Family.DivisionID
            Else
                returnVal = 0
            End If
        ElseIf recordType = "Child" Then
            Dim op = (From c In Entities.Children.Include("Family")
                      Where c.ID = id).FirstOrDefault
            If Not op Is Nothing Then
                returnVal = op.Family.DivisionID
            Else
                returnVal = 0
            End If
        Else
            returnVal = 0
        End If

        Return returnVal

    End Function
    ''' <summary>
    ''' An unknown provider ID counts as not agency owned instead of raising an error.
    ''' </summary>
    Public Function AgencyOwned(ByVal providerID As Integer) As Boolean
        Dim ownedProvider As Provider = (From e In Entities.Providers
                                         Where e.ID = providerID).FirstOrDefault
        If ownedProvider Is Nothing Then
            Return False
        Else
            Return ownedProvider.AgencyOwnedCenter
        End If
    End Function
    ''' <summary>
    ''' Passes the arguments straight to the stored function; FirstOrDefault gives 0 when it returns
    ''' no row.
    ''' </summary>
    Public Function AttendanceHistoryDateConflict(ChildID As Integer,
                                                  ProviderID As Integer,
                                                  StartDate As Date?,
                                                  StopDate As Date?,
                                                  CheckOption As Short) As Integer
        Return Entities.Schedule_AttendanceHistoryDateConflict(ChildID, ProviderID, StartDate, StopDate, CheckOption).FirstOrDefault
    End Function
    ''' <summary>
    ''' Returned sorted by name for display in pick lists.
    ''' </summary>
    Public Function BillingCategories() As List(Of BillingCategory)
        Return (From n In Entities.BillingCategories
                Order By n.Name).ToList
    End Function
    ''' <summary>
    ''' Sums WeeklyHours over the temporary detail rows whose payment type code matches, skipping
    ''' rows with no hours, then rounds to two places. Example: 12.5, Nothing and 7.255 sum to
    ''' 19.755, which Math.Round turns into 19.76.
    ''' </summary>
    Public Function CalculateTotalWeeklyHours(ByVal scheduleID As Integer,
                                              ByVal paymentTypeCode As String,
                                              ByVal temp As Boolean) As Decimal

        CalculateTotalWeeklyHours = 0
        If temp = True Then
            Dim op As List(Of ScheduleDetailTemp) = ScheduleDetailsTemp(scheduleID, paymentTypeCode)
            For Each s In op
                ' IsDBNull is never true for a Decimal, so only the WeeklyHours null test affects
                ' which rows are added.
                If Not IsDBNull(CalculateTotalWeeklyHours) _
                 And Not s.WeeklyHours Is Nothing Then
                    CalculateTotalWeeklyHours += s.WeeklyHours
                End If

            Next
        End If
        Return Math.Round(CalculateTotalWeeklyHours, 2)

    End Function
    Public Function CalculateEveningWeekendPercentage(ByVal scheduleID As Integer,
                                                      ByVal weeklyHoursRegular As Decimal,
                                                      ByVal weeklyHoursVacation As Decimal,
                                                      ByVal temp As Boolean) As List(Of Decimal)
        ''' Get the schedule detail list
        Dim sqlParameters(3) As SqlClient.SqlParameter,
            ds As DataSet,
            retList As List(Of Decimal)
        sqlParameters(0) = New SqlClient.SqlParameter("@criScheduleID", scheduleID)
        sqlParameters(1) = New SqlClient.SqlParameter("@criWeeklyHoursRegular", weeklyHoursRegular)
        sqlParameters(2) = New SqlClient.SqlParameter("@criWeeklyHoursVacation", weeklyHoursVacation)
        sqlParameters(3) = New SqlClient.SqlParameter("@criTemp", temp)

        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        ds = DatabaseUtilities.ExecuteProcedureReturnDataSet("sfrmSchedule_ValidateEveningWeekend",
                                                            sqlParameters)
        retList = New List(Of Decimal)
        ' When the first table has any rows, the procedure is expected to return two, and their
        ' EveningWeekendPercent values are added in row order; with no rows the list comes back
        ' empty.
        If ds.Tables(0).Rows.Count > 0 Then
            retList.Add(ds.Tables(0).Rows(0).Item("EveningWeekendPercent"))
            retList.Add(ds.Tables(0).Rows(1).Item("EveningWeekendPercent"))
        End If
        Return retList
    End Function
    ''' <summary>
    ''' A missing provider gives an empty list without querying the database.
    ''' </summary>
    Public Function Classrooms(ByVal providerID As Integer?) As List(Of Classroom)
        If providerID Is Nothing Then
            Return New List(Of Classroom)
        Else
            Return (From p In Entities.Classrooms
                    Where p.Provider.ID = providerID
                    Order By p.Name
                    ).ToList()
        End If
    End Function
    ''' <summary>
    ''' Runs one query per child in the family. When effectiveDate is given, only schedules whose
    ''' date range covers that day are kept, and an empty start or stop counts as unbounded; without
    ''' it, every schedule of every child is returned.
    ''' </summary>
    Public Function ChildrenSchedule(ByVal familyID As Integer, ByVal effectiveDate As Date?) As List(Of Schedule)
        Dim returnList As New List(Of Schedule)
        Dim children = (From e In Entities.Children
                     Where e.FamilyID = familyID).ToList
        For Each f In children
            Dim childID = f.ID
            Dim scheds As IQueryable(Of Schedule) =
            (From s In Entities.Schedules
             Where s.ChildID = childID)
             '' Don't change this line
            If effectiveDate IsNot Nothing Then
                scheds = scheds.Where(Function(s) s.StopDate >= effectiveDate Or s.StopDate = Nothing)
                scheds = scheds.Where(Function(s) s.StartDate <= effectiveDate Or s.StartDate = Nothing)
            End If
            ' AddRange enumerates the query, and that is the point where each child's query runs
            ' against the database.
            returnList.AddRange(scheds)
        Next
        Return returnList

    End Function
    ''' <summary>
    ''' Returns every child in the same family as the schedule's child, that child included.
    ''' </summary>
    Public Function ChildrenList(ByVal ScheduleId As Integer) As List(Of Child)
        Dim schedule As Schedule
        Dim child As Child
        Dim ChildId As Integer
        Dim FamilyId As Integer

        Dim ChildList As List(Of Child)
        schedule = Entities.Schedules.Where(Function(e) e.ID = ScheduleId).FirstOrDefault
        ChildId = IIf(schedule IsNot Nothing, schedule.ChildID, 0)

        child = Entities.Children.Where(Function(e) e.ID = ChildId).FirstOrDefault
        FamilyId = child.FamilyID

        ChildList = (From e In Entities.Children
                     Where e.FamilyID = FamilyId).ToList

        Return ChildList
    End Function
    ''' <summary>
    ''' Checks, in order: the new dates against the certification range, add rights, hold payments
    ''' on the new provider, and the FENVARIO8501Queue lock; only then does the CopySchedule
    ''' function import run. Without add rights, or with hold payments set, no exception is raised
    ''' and 0 comes back, so 0 means nothing was copied; otherwise the function import's result is
    ''' returned.
    ''' </summary>
    Public Function CopySchedule(ByVal ScheduleID As Integer,
                                 ByVal OldSchedStopDate As Date?,
                                 ByVal NewStartDate As Date?,
                                 ByVal Newstopdate As Date?,
                                 ByVal NewProviderID As Integer?,
                                 ByVal NewChildID As Integer?,
                                 ByVal NewClassroomID As Integer?) As Integer
        Dim retVal As Integer
        Dim tempMessage As String = "", tempSummary As String = ""

        ''' ScheduleValidator
        Dim certificationValidator As New ScheduleValidator.ValidateScheduleWithinCertificationDates(tempMessage, tempSummary, CAREDataRepository.ScheduleRepository(0))
        Dim op As Schedule = Find(ScheduleID)
        ' The new dates are written onto the tracked schedule so the validator can test them, and
        ' they remain on that entity in the shared context.
        op.StartDate = NewStartDate
        op.StopDate = Newstopdate
        Dim startWithinRange As Boolean = certificationValidator.RequireScheduleWithinCertificationDates_BothDateRange(op)
        ' The lock rows are fetched by schedule here, whereas ValidateStartDateByFamily8501Lock
        ' fetches them by family.
        Dim DLockedFENVARIO8501Query As List(Of FENVARIO8501Queue) = CAREDataRepository.
                                                    _8501QueueRepository().
                                                    ListBySchedule(ScheduleID)
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) _
                     = True Then
            If startWithinRange = True Then

                Dim holdPayments As Boolean = ValidateProviderHoldPayments(NewProviderID)
                InactiveProviderOpt()
                If holdPayments = False Then
                    If DLockedFENVARIO8501Query.Count > 0 Then
                        Dim effectiveDate As Date,
                            fdWithinRange1 As Boolean?,
                            fdWithinRange2 As Boolean?,
                            fdWithinRange3 As Boolean?
                        ' The lock date is the latest EffectiveDate among the rows;
                        ' GetValueOrDefault turns an all-null set into Date.MinValue.
                        effectiveDate = DLockedFENVARIO8501Query.Max(Function(e) e.EffectiveDate).GetValueOrDefault()
                        effectiveDate = Utilities.ReplaceValue(effectiveDate, Date.MinValue, Nothing)
                        ' Each flag is true only when its date is present and strictly before the
                        ' lock date, and a missing date forces it to False. Example: a new start
                        ' one day before the lock date blocks the copy, while a start on the lock
                        ' date itself passes.
                        fdWithinRange1 = NewStartDate < effectiveDate
                        fdWithinRange1 = If(NewStartDate Is Nothing, False, fdWithinRange1)
                        fdWithinRange2 = Newstopdate < effectiveDate
                        fdWithinRange2 = If(Newstopdate Is Nothing, False, fdWithinRange2)
                        '' Need to check old end date. If they try to shorten the old schedule inside a disabled range this will cause additional 8501 modifications to occur.
                        fdWithinRange3 = OldSchedStopDate < effectiveDate
                        fdWithinRange3 = If(OldSchedStopDate Is Nothing, False, fdWithinRange3)
                        '' If when checked, prevent the copy if the copy date range falls inside of the locked range.
                        If fdWithinRange1 = True Or fdWithinRange2 = True Or fdWithinRange3 = True Then
                            ' Removing "12:00:00 AM" from the culture-formatted ToString leaves
                            ' only the date, but only where the current culture writes midnight
                            ' exactly that way.
                            Throw New ModelValidation.ModelValidationException("This family's information has been locked as of " & effectiveDate.ToString.Replace("12:00:00 AM", "") & ". Please contact a system administrator to unlock the family's record.")
                        Else
                            retVal = Entities.CopySchedule(ScheduleID,
                                                           OldSchedStopDate,
                                                           NewStartDate,
                                                           Newstopdate,
                                                           NewProviderID,
                                                           NewChildID,
                                                           NewClassroomID,
                                                           UserID).FirstOrDefault

                        End If
                    Else
                        ' With no lock rows, the copy runs with the same arguments and no date
                        ' test.
                        retVal = Entities.CopySchedule(ScheduleID,
                                                          OldSchedStopDate,
                                                          NewStartDate,
                                                          Newstopdate,
                                                          NewProviderID,
                                                          NewChildID,
                                                          NewClassroomID,
                                                          UserID).FirstOrDefault

                    End If
                End If


            Else
                Throw New ModelValidation.ModelValidationException("Schedule start and stop dates must be within the family's certification date range.")
            End If
        End If
        Return retVal
    End Function

    ''' <summary>
    ''' The option value is converted to Boolean on return; Create reads it to decide whether to
    ''' force the special-needs RMR multiplier.
    ''' </summary>
    Public Function DefaultSpecialNeedOptionOn() As Boolean
        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        DefaultSpecialNeedOptionOn = DatabaseUtilities.GetSystemOption("DefaultSpecialNeedsRMRCheckBox")
    End Function
    Public Function ChildSchoolHours(scheduleID As Integer) As Integer
        Dim sqlParameters As New List(Of SqlClient.SqlParameter)
        ' The schedule ID is boxed as Object before it is handed to SqlParameter.
        sqlParameters.Add(New System.Data.SqlClient.SqlParameter("@criScheduleID", CObj(Utilities.DefaultIfEmpty(scheduleID, 0))))
        Dim databaseUtilities As New DatabaseUtilities(Entities.Connection)
        ' The procedure result is converted to Integer on return.
        Return databaseUtilities.ExecuteProcedure("sfrmSchedule_GetChildSchoolHours",
                                                  True,
                                                  sqlParameters.ToArray)
    End Function
    ''' <summary>
    ''' This check and the Has* functions below each test for a single row linked to the schedule;
    ''' FirstOrDefault stops the query after one match.
    ''' </summary>
    Public Function HasProviderPaymentHistory(ByVal ScheduleID As Integer) As Boolean
        Dim op = (From e In Entities.ProviderPaymentHistoryItems
                  Where e.ScheduleID = ScheduleID).FirstOrDefault

        Return Not op Is Nothing
    End Function
    Public Function HasArchievedProviderPayment(ByVal ScheduleID As Integer) As Boolean
        Dim op = (From e In Entities.ProviderPaymentHistoryArchiveItems
                  Where e.ScheduleID = ScheduleID).FirstOrDefault

        Return Not op Is Nothing
    End Function
    Public Function HasAttendanceSheetEntry(ByVal ScheduleID As Integer) As Boolean
        ' Matches through the Schedule navigation property instead of a foreign-key column; the
        ' Include has no effect on a pure existence test.
        Dim op = (From e In Entities.ProviderPaymentEntries.Include("Schedule")
                  Where e.Schedule.ID = ScheduleID).FirstOrDefault

        Return Not op Is Nothing
    End Function
    Public Function HasFamilyFeesEntry(ByVal ScheduleID As Integer) As Boolean
        Dim op = (From e In Entities.FamilyFeeEntries.Include("Schedule")
                  Where e.Schedule.ID = ScheduleID).FirstOrDefault

        Return Not op Is Nothing
    End Function
    Public Function HasProviderPaymentQueue(ByVal ScheduleID As Integer) As Boolean
        Dim op = (From e In Entities.ProviderPaymentQueueItems
                  Where e.Schedule.ID = ScheduleID).FirstOrDefault

        Return Not op Is Nothing
    End Function
    ''' <summary>
    ''' True when the schedule's child has attendance at the schedule's provider within the
    ''' schedule's dates (an open end is not limited) and, when the schedule names a classroom, in
    ''' that classroom.
    ''' </summary>
    Public Function HasAttendanceSheetHistory(ByVal ScheduleID As Integer, ByVal ProviderID As Integer, ByVal ClassroomID As Integer?, ByVal StartDate As Date?, ByVal StopDate As Date?) As Boolean
        ' The join is on ChildID, so attendance by the same child at this provider counts whether
        ' or not this schedule produced it. A parameter that is Nothing removes its own condition,
        ' because each test is written as "Is Nothing Or".
        Dim op = (From e In Entities.AttendanceHistoryItems
                  Join s In Entities.Schedules On e.ChildID Equals s.ChildID
                  Where s.ID = ScheduleID And e.ProviderID = ProviderID And
                        (ClassroomID Is Nothing Or e.ClassroomID = ClassroomID) And
                        (StartDate Is Nothing Or e.AttendanceDate >= StartDate) And
                        (StopDate Is Nothing Or e.AttendanceDate <= StopDate)
                  Select e).FirstOrDefault

        Return Not op Is Nothing
    End Function
    ''' <summary>
    ''' True when the schedule has at least one fixed fee row.
    ''' </summary>
    Public Function HasScheduleFees(ByVal ScheduleID As Integer) As Boolean
        Dim op = (From e In Entities.ScheduleFixedFees
                  Where e.ScheduleID = ScheduleID).FirstOrDefault

        Return Not op Is Nothing
    End Function
    ''' <summary>
    ''' The restriction checks use UserFamilyID and UserProviderID from the last SetFamilyDivisionID
    ''' call, not owners looked up from ScheduleID, so those fields must already describe this
    ''' schedule.
    ''' </summary>
    Public Function InvoiceList(ByVal ScheduleID As Integer) As List(Of ScheduleInvoiceItem)
        Dim invoiceItems As List(Of ScheduleInvoiceItem)
        ''' Security check
        If SecurityValidations.
            CheckUserDataRestrictionRights(UserID,
                                           "View",
                                           DataRestriction.Family,
                                           UserFamilyID) _
         = True Then
            If SecurityValidations.
                CheckUserDataRestrictionRights(UserID,
                                          "View",
                                          DataRestriction.Provider,
                                          UserProviderID) _
              = True Then
                invoiceItems = Entities.ScheduleInvoiceList(ScheduleID).ToList
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to add data for this provider.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException("You do not have permission to add data for this family.")
        End If
        Return invoiceItems
    End Function
    ''' <summary>
    ''' The function import's first value is returned, or 0 when it returns no row;
    ''' MaxEnrollmentProvider below follows the same pattern.
    ''' </summary>
    Public Function MaxEnrollmentClassrrom(ByVal ClassroomID As Integer, ByVal ChildID As Integer) As Integer
        Return Entities.Schedule_MaxEnrollmentClassroom(ClassroomID, ChildID).FirstOrDefault
    End Function
    Public Function MaxEnrollmentProvider(ByVal ProviderID As Integer, ByVal ChildID As Integer) As Integer
        Return Entities.Schedule_MaxEnrollmentProvider(ProviderID, ChildID).FirstOrDefault
    End Function
    ''' <summary>
    ''' Collects messages in a fixed order: age bracket, family fee reminder, attendance-sheet
    ''' warning, then each unread payment technician note. When nothing applies the result is
    ''' Nothing rather than an empty list, so callers must test for Nothing.
    ''' </summary>
    Public Function Notifications(ByVal scheduleId As Integer) As List(Of String)

        Dim retVal As New List(Of String)
        Dim tempCheckAgeBracket As String = CheckAgeBracket(scheduleId)
        Dim tempFamilyFeeNotification As Boolean = FamilyFeeNotification()
        Dim tempGenerateAttendanceSheet As String = AttendanceSheetNotification(scheduleId)

        ' Takes only notes whose MarkRead is nonzero and whose description is neither null nor
        ' empty.
        Dim SchedulePaymentNotes = (From e In Entities.SchedulePaymentNotes
                                             Where e.MarkRead <> 0 And
                                             e.NoteDescription IsNot Nothing And
                                             e.NoteDescription <> "" And
                                             e.ScheduleID = scheduleId).ToList
        ' Find throws when the user lacks view rights or the schedule does not exist, which stops
        ' the notifications from being returned.
        Dim op As Schedule = Find(scheduleId)

        If tempCheckAgeBracket IsNot Nothing Then
            retVal.Add(tempCheckAgeBracket)
        End If

        If tempFamilyFeeNotification = True Then
            retVal.Add("Family Fees are set in the Family Income/Fee Form. If the changes you are making result in a change of the fee type (Full Time vs Part Time vs Based on Schedule), please enter a new income/fee record.")
        End If

        If tempGenerateAttendanceSheet IsNot Nothing Then
            If tempGenerateAttendanceSheet <> "" Then
                retVal.Add(tempGenerateAttendanceSheet)
            End If
        End If
        If SchedulePaymentNotes.Count > 0 Then
            For Each n In SchedulePaymentNotes
                retVal.Add("Payment Technician Notes: " & n.NoteDescription)
            Next
        End If

        If retVal.Count = 0 Then
            retVal = Nothing
        End If

        Return retVal

    End Function
    ''' <summary>
    ''' True means no schedule for this child and provider is marked primary yet; it is False as
    ''' soon as one is.
    ''' </summary>
    Public Function PrimaryProvider(ByVal childID As Integer,
                                    ByVal providerID As Integer) As Boolean
        ''' Get the primary schedule providers
        Dim retVal = (From s In Entities.Schedules
                      Where s.ChildID = childID _
                      And s.ProviderID = providerID _
                      And s.PrimaryProvider = True
                      Select s).FirstOrDefault

        If retVal Is Nothing Then
            PrimaryProvider = True
        Else
            PrimaryProvider = False
        End If
    End Function


    ''' <summary>
    ''' Leaves the primary-provider update to the spSetPrimaryProvider procedure, passing only the
    ''' schedule ID.
    ''' </summary>
    Public Sub SetPrimaryProvider(ByVal id As Integer)

        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        Dim sqlParameters As System.Data.SqlClient.SqlParameter

        ''' Get the parameters
        sqlParameters = New System.Data.SqlClient.SqlParameter("@criScheduleID", id)
        ''' Set the primary provider
        DatabaseUtilities.ExecuteProcedure("spSetPrimaryProvider", sqlParameters)

    End Sub
    ''' <summary>
    ''' The function import's first value is converted to Boolean, and it is False when no row comes
    ''' back.
    ''' </summary>
    Public Function PaymentSubmitted(ByVal scheduleID As Integer) As Boolean
        Return Entities.SchedulePaymentSubmitted(scheduleID).FirstOrDefault
    End Function
    Public Function PaymentSubmittedForSched(ByVal scheduleID As Integer, StopDate As DateTime?) As Byte
        Return Entities.Schedule_ValidatePayment(scheduleID, StopDate).FirstOrDefault
    End Function
    ''' <summary>
    ''' With maxAttendanceSheets at 0, any procedure result of 1 or more produces the warning.
    ''' Example: a result of 2 returns the message, while 0 returns "", which Notifications skips.
    ''' The stop date is always sent as DBNull here.
    ''' </summary>
    Private Function AttendanceSheetNotification(ByVal scheduleID As Integer) As String
        Const maxAttendanceSheets As Int16 = 0
        Dim sqlParameters As New List(Of SqlClient.SqlParameter),
            databaseUtilities As DatabaseUtilities,
            index As Byte

        sqlParameters.Add(New SqlClient.SqlParameter("@criScheduleID", scheduleID))
        sqlParameters.Add(New SqlClient.SqlParameter("@criStopDate", DBNull.Value))
        databaseUtilities = New DatabaseUtilities(Entities.Connection)
        index = databaseUtilities.ExecuteProcedure("sfrmSchedule_ValidateAttendanceSheet",
                                                    True,
                                                    sqlParameters.ToArray)

        If index >= maxAttendanceSheets + 1 Then
            Return "Attendance sheets have been generated for this schedule. Changes to schedule information may render these attendance sheets invalid."
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Calls the same procedure as AttendanceSheetNotification, but passes the caller's stop date
    ''' instead of a fixed DBNull and returns the raw result.
    ''' </summary>
    Public Function AttendanceSheetGenerated(ByVal scheduleID As Integer, ByVal StopDate As DateTime?) As Byte
        Dim sqlParameters As New List(Of SqlClient.SqlParameter),
            databaseUtilities As DatabaseUtilities

        sqlParameters.Add(New SqlClient.SqlParameter("@criScheduleID", scheduleID))
        sqlParameters.Add(New SqlClient.SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(StopDate, DBNull.Value)))
        databaseUtilities = New DatabaseUtilities(Entities.Connection)
        AttendanceSheetGenerated = databaseUtilities.ExecuteProcedure("sfrmSchedule_ValidateAttendanceSheet",
                                                    True,
                                                    sqlParameters.ToArray)
    End Function
    ''' <summary>
    ''' With a nonzero ScheduleID the division comes from the stored schedule's child; with
    ''' ScheduleID 0 it comes from ChildID. The result is that division's ReferenceNumberRequired
    ''' flag.
    ''' </summary>
    Public Function RequireReferenceNumber(ByVal ScheduleID As Integer, Optional ByVal ChildID As Integer = 0) As Boolean

        If FamilyRepository Is Nothing Then
            FamilyRepository = CAREDataRepository.FamilyRepository(0)
        End If
        If ChildRepository Is Nothing Then
            ChildRepository = CAREDataRepository.ChildRepository(0)
        End If
        If ScheduleID <> 0 Then
            ' Find applies the view and division checks, so the caller needs view rights on the
            ' schedule.
            Dim child As Child = Find(ScheduleID).Child
            Dim family As Family = FamilyRepository.Find(child.FamilyID)
            RequireReferenceNumber = Entities.Divisions.FirstOrDefault(Function(e) e.ID = family.DivisionID).ReferenceNumberRequired
        Else
            Dim child As Child = ChildRepository.Find(ChildID)
            Dim family As Family = FamilyRepository.Find(child.FamilyID)
            RequireReferenceNumber = Entities.Divisions.FirstOrDefault(Function(e) e.ID = family.DivisionID).ReferenceNumberRequired
        End If



    End Function
    ''' <summary>
    ''' Gives the first certification-dates row for the child, or Nothing when there is none.
    ''' </summary>
    Public Function ScheduleCertificationDates(ByVal ChildID As Integer?) As ScheduleCertificationDatesItem
        Return Entities.ScheduleCertificationDates(ChildID).FirstOrDefault
    End Function

    ''' <summary>
    ''' Loads the temporary detail rows of one payment type together with their days, program and
    ''' rate type, then runs InitializeDays on each row after the load; CalculateTotalWeeklyHours
    ''' reads this list.
    ''' </summary>
    Public Function ScheduleDetailsTemp(ByVal scheduleID As Integer,
                                        ByVal paymentTypeCode As String) As List(Of ScheduleDetailTemp)

        Dim retVal As List(Of ScheduleDetailTemp)

        retVal = (From s In Entities.ScheduleDetailsTemp.
                            Include("ScheduleDetailDaysTemp").
                            Include("Program").
                            Include("RateType")
                            Where s.Schedule.ID = scheduleID
                            Where s.PaymentType.Code = paymentTypeCode
                            Select s).ToList

        For Each s In retVal
            s.InitializeDays()
        Next

        Return retVal

    End Function

    Public Function Statuses() As List(Of ScheduleStatus)
        Return (From n In Entities.ScheduleStatuses
                Order By n.Name).ToList
    End Function
    ''' <summary>
    ''' View rights come first. ID 0 returns a new, unsaved Schedule without a division check. Any
    ''' other ID eager-loads the child, family, weekly details, provider graph, billing category and
    ''' classroom, and throws if the row is missing or lies outside the user's division. Delete
    ''' relies on ScheduleDetails being loaded here.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As Schedule
        Dim schedule As Schedule

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) = True Then
            If id = 0 Then
                schedule = New Schedule
            Else
                schedule = (From s In Entities.Schedules.
                            Include("Child").
                            Include("Child.Family").
                            Include("ScheduleDetails").
                            Include("Provider").
                            Include("Provider.ProviderType").
                            Include("Provider.NativeLanguage").
                            Include("Provider.Classrooms").
                            Include("BillingCategory").
                            Include("Classroom")
                            Where s.ID = id
                            Select s
                            ).FirstOrDefault
                If Not schedule Is Nothing Then

                    ''' Check the Child record's Division ID to determine view permissions.
                    If SecurityValidations.
                    CheckDivisionRights(UserID, schedule.Child.Family.DivisionID, "View") _
                    = True Then
                        If schedule Is Nothing Then
                            schedule = New Schedule
                        End If
                        Return schedule
                    Else
                        Throw New ModelValidation.ModelValidationException("You do not have permission to view data for schedules outside of your division.")
                    End If

                Else
                    Throw New ModelValidation.ModelValidationException("The schedule does not exist in the system.")
                End If

            End If

        Else
            Throw New CannotViewException(CannotViewMessage)
        End If

        Return schedule

    End Function
    ''' <summary>
    ''' Returns the child's first schedule that matches the given range. With both dates, ranges
    ''' overlap when the schedule starts by StopDate and ends on or after StartDate. With neither
    ''' date, any schedule of the child matches. With only StopDate, the schedule must end on or
    ''' after it; with only StartDate, it must start on or before it.
    ''' </summary>
    Public Function FindActiveSchedule(ByVal childID As Integer, ByVal StartDate As Date?, ByVal StopDate As Date?) As Schedule
        Dim op = (From e In Entities.Schedules
                  Where e.ChildID = childID And
                  (e.StartDate <= StopDate And e.StopDate >= StartDate Or
                  StartDate = Nothing And StopDate = Nothing Or
                  StartDate = Nothing And e.StopDate >= StopDate Or
                  StopDate = Nothing And e.StartDate <= StartDate)).FirstOrDefault
        Return op
    End Function

    ''' <summary>
    ''' Both filters are optional and combine with AND. The name filter compares the first
    ''' childName.Length letters of the last name, so "Sm" matches "Smith". Results are ordered by
    ''' last name, first name, then ID.
    ''' </summary>
    Public Function Search(ByVal scheduleID As Integer?, ByVal childName As String) As List(Of Schedule)
        Dim op As IQueryable(Of Schedule) = Entities.Schedules.Include("Child")
        If scheduleID IsNot Nothing Then
            op = op.Where(Function(s) s.ID = scheduleID)
        End If

        ' VB treats a Nothing string as equal to "", so a Nothing childName also skips the name
        ' filter.
        If childName <> "" Then
            op = op.Where(Function(s) s.Child.LastName.Substring(0, childName.Length) = childName)
        End If

        op = op.OrderBy(Function(l) l.Child.LastName).
        ThenBy(Function(f) f.Child.FirstName).
        ThenBy(Function(i) i.ID)

        Return op.ToList
    End Function
    Public Function CanUserAdd(ByVal UserID As Integer) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Reads the same ScheduleCopyCurrentDate option that ValidateInactiveProvider uses to decide
    ''' which dates a copy is checked against.
    ''' </summary>
    Public Function CurrentDateForCopySchedSysOpt() As Boolean

        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        CurrentDateForCopySchedSysOpt = Utilities.DefaultIfEmpty(DatabaseUtilities.GetSystemOption("ScheduleCopyCurrentDate"), 0)

    End Function
    ''' <summary>
    ''' Works only when the ScheduleAgeBracket option is 1, and returns Nothing otherwise. It
    ''' computes the child's age at the start date (or today) and at the stop date (0 when open),
    ''' asks ScheduleAgeBracket for a bracket, and warns when the birthday that reaches the
    ''' bracket's MinAge falls on or before the stop date, or when the schedule has no stop date.
    ''' </summary>
    Private Function CheckAgeBracket(ByVal ScheduleId As Integer) As String
        Dim opt As Integer
        Dim schedule As Schedule
        Dim ageBracket As ScheduleAgeBracketItem

        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        opt = Utilities.DefaultIfEmpty(DatabaseUtilities.GetSystemOption("ScheduleAgeBracket"), 0)
        schedule = Entities.Schedules.FirstOrDefault(Function(e) e.ID = ScheduleId)
        CheckAgeBracket = Nothing
        If schedule IsNot Nothing Then
            Dim ChildDob As DateTime
            ChildDob = schedule.ChildBirthDate
            Dim ChildAgeNow As Decimal
            Dim ChildAgeAfter As Decimal
            ChildAgeNow = Utilities.CalculateAge(ChildDob, IIf(IsNothing(schedule.StartDate), Date.Today, schedule.StartDate))
            ChildAgeAfter = 0
            If schedule.StopDate IsNot Nothing Then
                ChildAgeAfter = Utilities.CalculateAge(ChildDob, schedule.StopDate)
            End If

            If (opt = 1) Then
                ' An age-after of 0, meaning no stop date, is replaced with Nothing before it
                ' reaches the function import.
                ageBracket = Entities.ScheduleAgeBracket(ChildAgeNow, Utilities.ReplaceValue(ChildAgeAfter, 0, Nothing)).FirstOrDefault

                If ageBracket IsNot Nothing Then
                    ' DateAdd with "yyyy" gives the birthday on which the child reaches MinAge.
                    ' Example: MinAge 5 gives the fifth birthday, and a stop date on or after it
                    ' produces "The child will turn age 5 on …".
                    If DateAdd("yyyy", CInt(ageBracket.MinAge), ChildDob) <= schedule.StopDate Or IsNothing(schedule.StopDate) Then
                        CheckAgeBracket = "The child will turn age " & CInt(ageBracket.MinAge)
                        CheckAgeBracket = CheckAgeBracket & " on "
                        CheckAgeBracket = CheckAgeBracket & DateAdd("yyyy", CInt(ageBracket.MinAge), ChildDob)
                        CheckAgeBracket = CheckAgeBracket & "."
                        CheckAgeBracket = CheckAgeBracket & " This may require a rate change or termination from the program."
                        CheckAgeBracket = CheckAgeBracket & " You may want to change the schedule date(s) to reflect the rate"
                        CheckAgeBracket = CheckAgeBracket & " change or need for termination."
                    End If
                End If
            End If

        End If

    End Function
    ''' <summary>
    ''' Notifications adds its family fee reminder whenever this option converts to True.
    ''' </summary>
    Public Function FamilyFeeNotification() As Boolean


        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        FamilyFeeNotification = DatabaseUtilities.GetSystemOption("ScheduleChangeFamilyFeeNotification")


    End Function


    ''' <summary>
    ''' Checks to see if the option based GAIN Number is active
    ''' </summary>
    Public Function GAINNumberEnhanceOption() As Boolean


        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        GAINNumberEnhanceOption = DatabaseUtilities.GetSystemOption("ScheduleGAINNumber")


    End Function
    ''' <summary>
    ''' Returns 0 when the InactiveProviderValidation option is empty; the other integer options
    ''' below default the same way through DefaultIfEmpty.
    ''' </summary>
    Public Function InactiveProviderOpt() As Integer


        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        InactiveProviderOpt = Utilities.DefaultIfEmpty(DatabaseUtilities.GetSystemOption("InactiveProviderValidation"), 0)


    End Function
    Public Function OverrideRMR() As Integer


        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        OverrideRMR = Utilities.DefaultIfEmpty(DatabaseUtilities.GetSystemOption("RMROverride"), 0)

    End Function
    Function RequireChildEnrolledDatePopulation() As Boolean


        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        RequireChildEnrolledDatePopulation = Utilities.DefaultIfEmpty(DatabaseUtilities.GetSystemOption("MissingChildEnrolledDate"), 0)

    End Function
    Public Function ScheduleWithinCertificateDateOptionOn() As Boolean
        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        ScheduleWithinCertificateDateOptionOn = DatabaseUtilities.GetSystemOption("RequireScheduleWithinCertificationDates")
    End Function
    ''' <summary>
    ''' Runs the rate-book sync function import at once and returns its result; Update calls it
    ''' before saving the edited record.
    ''' </summary>
    Public Function SyncRateBook(ScheduleID As Integer, ChildAge As Single, EffectiveDate As Date) As Integer

        SyncRateBook = Entities.Schedule_SyncRateBook(ScheduleID, ChildAge, EffectiveDate)

    End Function
    ''' <summary>
    ''' Update takes the RMR validation and rate-sync path only when this option converts to True.
    ''' </summary>
    Public Function SyncRateBookOption() As Boolean
        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        SyncRateBookOption = DatabaseUtilities.GetSystemOption("SyncScheduleRateBook")
    End Function
    Public Function ValidateScheduleWithFamilyNeed() As Integer


        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        ValidateScheduleWithFamilyNeed = Utilities.DefaultIfEmpty(DatabaseUtilities.GetSystemOption("ValidateScheduleWithFamilyNeed"), 0)

    End Function
    ''' <summary>
    ''' Reads Result from the first row the function import returns.
    ''' </summary>
    Public Function validateDistinctProgram(ByVal ScheduleID As Integer) As Integer
        Return Entities.Schedule_ValidateDistinctProgram(ScheduleID).FirstOrDefault.Result

    End Function
    ''' <summary>
    ''' Joins each comparison string with a trailing "&lt;br&gt;" for HTML display. Example: "A" and
    ''' "B" give "A&lt;br&gt;B&lt;br&gt;", and no rows give "".
    ''' </summary>
    Public Function validateByFamilyNeed(ByVal ScheduleID As Integer) As String
        Dim op As List(Of String)
        Dim t As String = ""
        op = Entities.Schedule_FamilyNeedScheduleComparison(ScheduleID, 1).ToList
        If op IsNot Nothing Then
            For Each s In op

                t = t & s & "<br>"

            Next

        End If

        Return t
    End Function
    ''' <summary>
    ''' Returns 1 when the schedule's start date is on or before the latest effective date among its
    ''' family's FENVARIO8501Queue rows, and 0 otherwise. An unknown schedule, a family with no
    ''' rows, or an empty start date also gives 0, because a comparison with Nothing is never True.
    ''' CopySchedule uses a strict "before" test instead.
    ''' </summary>
    Public Function ValidateStartDateByFamily8501Lock(ByVal ScheduleID As Integer) As Integer
        Dim op As Schedule = Entities.Schedules.
            FirstOrDefault(Function(e) e.ID = ScheduleID)
        Dim DLockedFENVARIO8501Query As List(Of FENVARIO8501Queue)
        Dim effectiveDate As Date,
            fdWithinRange As Boolean?

        ValidateStartDateByFamily8501Lock = 0
        If Not op Is Nothing Then
            DLockedFENVARIO8501Query = CAREDataRepository.
                _8501QueueRepository().
                List(op.Child.FamilyID)
            If DLockedFENVARIO8501Query.Count > 0 Then
                effectiveDate = DLockedFENVARIO8501Query.Max(Function(e) e.EffectiveDate).GetValueOrDefault()
                effectiveDate = Utilities.ReplaceValue(effectiveDate, Date.MinValue, Nothing)
                fdWithinRange = op.StartDate <= effectiveDate
                If fdWithinRange = True Then ValidateStartDateByFamily8501Lock = 1
            End If
        End If
        Return ValidateStartDateByFamily8501Lock

    End Function

    Public Function ValidateScheduleWithProviderHours() As Integer
        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        ValidateScheduleWithProviderHours = Utilities.DefaultIfEmpty(DatabaseUtilities.GetSystemOption("ValidateScheduleWithProviderHours"), 0)
    End Function
    Public Function ValidateProviderHours(ByVal scheduleID As Integer) As List(Of Schedule_ValidateProviderHours_Result)
        Return Entities.Schedule_ValidateProviderHours(scheduleID, True).ToList
    End Function

    Public Function ValidateDivision(ScheduleId As Object) As Boolean

        Return True

    End Function

    ''' <summary>
    '''
    ''' ValidateInactiveProvider:  This function is called with the "Inactive Provider Option" is turned on and a schedule is being saved.
    '''     1) Ensure the provider is not inactive for the effective period.
    '''     2) Ensure that the schedule date range exists within the provider's
    '''       service date range.
    '''     3) Ensure the provider is not denied service for the effective period.  Bug # 70272.
    '''
    ''' ProviderId:          This is the provider record ID
    ''' StartDate:           This is the StartDate entered into the schedule
    ''' StopDate:            This is the StopDate entered into the schedule
    ''' </summary>
    ''' <returns>Inactive message</returns>
    Public Function ValidateInactiveProvider(ByVal ProviderID As Long,
                                             ByVal StartDate As Date?,
                                             ByVal StopDate As Date?,
                                             Optional ByVal IsCopy As Integer = 0) As String

        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        ' When ScheduleCopyCurrentDate is 1 and the call is for a copy, the provider is checked
        ' against today instead of the schedule's own dates.
        Dim InactiveProvderBy As Integer = Utilities.DefaultIfEmpty(DatabaseUtilities.GetSystemOption("ScheduleCopyCurrentDate"), 0)
        Dim IsOptionActive As Integer = 1

        Dim InactiveProviderResult As List(Of ScheduleInactiveProviderResult)
        Dim InactiveMessage As String = ""
        If IsOptionActive = 0 Then
            Return ""
        Else
            If InactiveProvderBy = 1 And IsCopy = 1 Then
                InactiveProviderResult = Entities.ScheduleInactiveProviderValidation(ProviderID, Date.Today, Date.Today).ToList
            Else
                InactiveProviderResult = Entities.ScheduleInactiveProviderValidation(ProviderID, StartDate, StopDate).ToList
            End If

            ' Each result row can add text about inactive status, missing service dates, denial or
            ' hold payments, with the parts separated by "<br><br>" for HTML display; with no
            ' rows, or no flags set, the message is "".
            If InactiveProviderResult.Count > 0 Then

                For Each s In InactiveProviderResult
                    If s.IsInactive = 1 Then
                        ' Removing "12:00:00 AM" from each culture-formatted date leaves only the
                        ' date portion.
                        InactiveMessage = "The provider has an inactive status as of " & Utilities.DefaultIfEmpty(s.StatusStartDate.ToString.Replace("12:00:00 AM", ""), "[blank] ") & " to " & Utilities.DefaultIfEmpty(s.StatusStopDate.ToString.Replace("12:00:00 AM", ""), "[blank] ") & "."
                    End If

                    If s.HasNoService = 1 Then
                        InactiveMessage = InactiveMessage & "<br><br> The provider’s service dates are " & Utilities.DefaultIfEmpty(s.ServiceStartDate.ToString.Replace("12:00:00 AM", ""), "[blank]") & " to " & Utilities.DefaultIfEmpty(s.ServiceStopDate.ToString.Replace("12:00:00 AM", ""), "[blank]") & "<br> " & (". The schedule dates are " + Utilities.DefaultIfEmpty(StartDate.ToString.Replace("12:00:00 AM", ""), "[blank] ")) & " to " & Utilities.DefaultIfEmpty(StopDate.ToString.Replace("12:00:00 AM", ""), "[blank] ")
                    End If
                    ''' Added because of Bug # 70272
                    If s.IsDenied = 1 Then
                        InactiveMessage = InactiveMessage & "<br><br> The provider is denied service as of " & (Utilities.DefaultIfEmpty(s.DeniedStopDate.ToString.Replace("12:00:00 AM", ""), "[blank] ") + ".")
                    End If

                    ' Issue 441.
                    If s.HasHoldPayments = 1 Then
                        InactiveMessage = InactiveMessage & "<br><br> The provider has hold payments checked."
                    End If

                Next

                Return InactiveMessage
            Else

                Return InactiveMessage
            End If
        End If

    End Function
    ''' <summary>
    ''' Returns False only when the PreventChangesPostPaymentSubmit option is 1 and a payment has
    ''' been submitted for the schedule; in every other case it returns True. The submission is
    ''' queried even when the option is off.
    ''' </summary>
    Public Function ValidatePayments(ByVal scheduleID As Integer) As Boolean

        Dim paymentSubmitted As Boolean

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''' Check each payment period to see if payment has been submitted
        ''' for them.
        paymentSubmitted = Me.PaymentSubmitted(scheduleID)

        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)

        If Utilities.DefaultIfEmpty(DatabaseUtilities.GetSystemOption("PreventChangesPostPaymentSubmit"), 0) = 1 Then
            If paymentSubmitted = True Then
                ValidatePayments = False
            Else
                ValidatePayments = True
            End If
        Else
            ValidatePayments = True
        End If
    End Function
    ''' <summary>
    ''' True only when the PreventCopySchedule option is 1 and the provider has HoldPayments set; an
    ''' unknown provider gives False. CopySchedule then returns without copying.
    ''' </summary>
    Public Function ValidateProviderHoldPayments(ByVal ProviderId As Integer) As Boolean
        Dim retVal As Boolean = False
        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)

        If Utilities.DefaultIfEmpty(DatabaseUtilities.GetSystemOption("PreventCopySchedule"), 0) = 1 Then
            Dim BlockSchedule = (From e In Entities.Providers
                                 Where e.ID = ProviderId
                                 Select e.HoldPayments).FirstOrDefault

            ' Select When checked, prevent copy schedule for the provider
            If BlockSchedule = True Then
                retVal = True
            End If
        End If


        Return retVal

    End Function
    ''' <summary>
    ''' Returns the function import's first value, or 0 when it returns no row.
    ''' </summary>
    Public Function ValidateRMRByScheduleSyncRateBook(ByVal ScheduleID As Long, ByVal ChildAge As Single, EffectiveDate As Date) As Integer
        Return Entities.Schedule_SyncRateBook_RMRValidate(ScheduleID, ChildAge, EffectiveDate).FirstOrDefault
    End Function
    Public Function ValidateRMRBySchedule(ByVal ScheduleId As Integer,
                      ByVal ChildID As Integer,
                      ByVal ProviderID As Integer,
                      ByVal ProviderTypeID As Integer,
                      ByVal StartDate As Date?,
                      ByVal StopDate As Date?,
                      ByVal WeeklyHoursRegular As Decimal?,
                      ByVal WeeklyHoursVacation As Decimal?,
                      ByVal UseCurrentDate As Boolean,
                      ByVal Temp As Byte) As List(Of Schedule_ValidateRMR_Item)
        ' Passes every argument through unchanged and returns all rows the function import
        ' produces.
        Return Entities.Schedule_ValidateRMR(ScheduleId,
                      ChildID,
                      ProviderID,
                      ProviderTypeID,
                      StartDate,
                      StopDate,
                       WeeklyHoursRegular,
                      WeeklyHoursVacation,
                      UseCurrentDate,
                      Temp).ToList
    End Function
    Public Function ValidateRMRBySchedule_SetCoPay(ByVal ScheduleId As Integer,
                      ByVal ChildID As Integer,
                      ByVal ProviderID As Integer,
                      ByVal ProviderTypeID As Integer,
                      ByVal StartDate As Date?,
                      ByVal StopDate As Date?,
                      ByVal WeeklyHoursRegular As Decimal?,
                      ByVal WeeklyHoursVacation As Decimal?,
                      ByVal UseCurrentDate As Boolean,
                      ByVal Temp As Byte) As Boolean
        Dim op As Integer
        op = Entities.Schedule_ValidateRMR_SetCoPay(ScheduleId,
                      ChildID,
                      ProviderID,
                      ProviderTypeID,
                      StartDate,
                      StopDate,
                       WeeklyHoursRegular,
                      WeeklyHoursVacation,
                      UseCurrentDate,
                      Temp)
        ' Any nonzero result from the function import becomes True, and 0 becomes False.
        If op <> 0 Then
            ValidateRMRBySchedule_SetCoPay = True
        Else
            ValidateRMRBySchedule_SetCoPay = False
        End If
    End Function

    ''' <summary>
    ''' This function is used to evaluate if the system option to
    ''' generate a new NOA after sched or schedule detail entry
    ''' is enabled.
    ''' </summary>
    Public Function NewScheduleNOAGenerationOption() As Integer

        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        NewScheduleNOAGenerationOption = Utilities.DefaultIfEmpty(DatabaseUtilities.GetSystemOption("GenerateNewScheduleNOA"), 0)


    End Function

    ''' <summary>
    ''' This function returns a count of the NOA default
    ''' templates that exist for the given child ID, effective
    ''' date and NOA type.
    ''' </summary>
    Public Function NOATemplateCount(ByVal ChildID As Integer, ByVal EffectiveDate As Date, ByVal NOACategoryCode As String) As Integer
        ' An unknown child resolves to family 0, which is passed on instead of raising an error;
        ' NOATemplateID and NOATemplateList below resolve the family the same way.
        Dim child As Child
        Dim FamilyID As Integer
        child = Entities.Children.FirstOrDefault(Function(e) e.ID = ChildID)
        FamilyID = If(child Is Nothing, 0, child.FamilyID)

        Return Entities.NOATemplateCount(FamilyID, EffectiveDate, NOACategoryCode).FirstOrDefault

    End Function
    Public Function NOATemplateID(ByVal ChildID As Integer,
                                  ByVal EffectiveDate As Date,
                                  ByVal NOACategoryCode As String) As Integer
        Dim child As Child
        Dim FamilyID As Integer
        child = Entities.Children.FirstOrDefault(Function(e) e.ID = ChildID)
        FamilyID = If(child Is Nothing, 0, child.FamilyID)

        Return Entities.GetNOATemplateID(FamilyID, EffectiveDate, NOACategoryCode).FirstOrDefault
    End Function
    Public Function NOATemplateList(ByVal ChildID As Integer, ByVal EffectiveDate As Date, ByVal NOACategoryCode As String) As List(Of NOATemplateItem)
        Dim child As Child
        Dim FamilyID As Integer
        child = Entities.Children.FirstOrDefault(Function(e) e.ID = ChildID)
        FamilyID = If(child Is Nothing, 0, child.FamilyID)

        Return Entities.NOATemplateList(FamilyID, EffectiveDate, NOACategoryCode).ToList
    End Function
    ''' <summary>
    ''' Copies the chosen template's text and flags into a new FamilyNOA for the child's family,
    ''' then stamps its dates and print settings from today's date and the repository options. The
    ''' record is stored through FamilyNOARepository.Create, and that call's result is returned.
    ''' TemplateID must name an existing template.
    ''' </summary>
    Public Function GenerateNOA(ByVal ChildID As Integer, ByVal EffectiveDate As Date, ByVal TemplateID As Integer) As FamilyNOA
        Dim child As Child
        Dim op As FamilyNOATemplate
        Dim ElectronicRecord As FamilyNOA
        Dim familyID As Integer
        Dim defaultMethodOption As Integer
        Dim printAddressOption As Boolean
        Dim addPrintAddress As Byte

        If FamilyNOARepository Is Nothing Then
            FamilyNOARepository = CAREDataRepository.FamilyNOARepository(0)
        End If

        child = Entities.Children.FirstOrDefault(Function(e) e.ID = ChildID)
        familyID = If(child Is Nothing, 0, child.FamilyID)
        op = Entities.FamilyNOATemplates.FirstOrDefault(Function(e) e.ID = TemplateID)
        ' The new record comes from FamilyNOARepository, so any defaults set there are in place
        ' before the template fields are copied over.
        ElectronicRecord = FamilyNOARepository.[New]()
        defaultMethodOption = FamilyNOARepository.GetDefaultMethodOption()
        printAddressOption = CBool(FamilyNOARepository.GetPrintAddressOption())
        ElectronicRecord.FamilyNOATypeID = op.FamilyNOATypeID
        ElectronicRecord.FamilyID = familyID
        ElectronicRecord.NOADate = Date.Today
        ElectronicRecord.EffectiveDate = EffectiveDate
        ' The appeal date is always 19 days after today. Example: an NOA generated on the 1st of a
        ' month gets an appeal date of the 20th.
        ElectronicRecord.AppealDate = DateAdd("d", 19, Date.Today)
        ElectronicRecord.NOAText = op.NOAText
        ElectronicRecord.Determination = op.Determination
        ElectronicRecord.InitialApproval = op.InitialApproval
        ElectronicRecord.Change = op.Change
        ElectronicRecord.Recertification = op.Recertification
        ElectronicRecord.Denied = op.Denied
        ElectronicRecord.Terminated = op.Terminated
        ElectronicRecord.PaymentChange = op.PaymentChange
        ElectronicRecord.DelinquentFee = op.DelinquentFee
        ElectronicRecord.Referral = op.Referral
        ElectronicRecord.Ineligibility = op.Ineligibility
        ElectronicRecord.ReqRcpt = op.ReqRcpt
        ElectronicRecord.ReqChange = op.ReqChange
        ElectronicRecord.Checklist = op.Checklist
        ElectronicRecord.ActionJustification = op.ActionJustification
        ' A VB True is -1, so negating it and converting to a Byte stores 1 for True and 0 for
        ' False.
        addPrintAddress = CByte(-printAddressOption)
        ElectronicRecord.PrintAddress = addPrintAddress

        ' If 1, 2, or 3 the GiveDate should be today's date
        ElectronicRecord.GiveDate = IIf(defaultMethodOption = 1 Or
          defaultMethodOption = 2 Or
          defaultMethodOption = 3, Date.Today, Nothing)
        ' The generating user is recorded as the entry user of the new NOA.
        ElectronicRecord.EntryUserID = UserID

        GenerateNOA = FamilyNOARepository.Create(ElectronicRecord)

    End Function
End Class

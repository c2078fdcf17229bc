Imports System.Data.Entity.Core.EntityClient
Imports System.Data.SqlClient

''' <summary>
''' This repository holds family school records, their contacts, and the schedules with their blocks
''' and days. Schedule blocks and days are edited as temp entities and moved to and from production
''' by stored procedures.
''' </summary>
Public Class FamilySchoolRepository
    Inherits EntityListRepository(Of FamilySchool)

    Public FamilySchoolValidations As FamilySchoolValidator

    Public Sub New(ByRef EntityData As CAREEntities,
                   username As String,
                   Optional ByVal familyID As Integer = 0)
        MyBase.New(EntityData, username)
        Me.ObjectName = "FamilySchoolForm"
        Me.CannotAddMessage = "You do not have permission to add a new family school record."
        Me.CannotDeleteMessage = "You do not have permission to delete family school records."
        Me.CannotEditMessage = "You do not have permission to edit family school records."
        Me.CannotViewMessage = "You do not have permission to view family school records."

        ' PrimaryValidator is this same validator instance.
        Me.FamilySchoolValidations = New FamilySchoolValidator(Me)
        Me.PrimaryValidator = Me.FamilySchoolValidations
        Me.EntityGroup = "FamilySchoolForm"
        ' This sets the division and family that ReturnSecurityRights checks against. For a
        ' familyID of 0 or an unknown family, both values are left unchanged.
        SetFamilyDivisionID(familyID)

        'This should be the last line to initialize the entity.
        Me.Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As FamilySchool
        'Should be the first step in the find method
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            ' Family is loaded with the record, and the result is Nothing when no record matches
            ' id.
            Return (From e In Entities.FamilySchools.Include("Family")
                    Where e.ID = id
                    Select e).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function FindFamily(id As Integer) As Family
        'Should be the first step in the find method
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            ' An id of 0 or an unknown id returns a new Family, so callers never receive Nothing.
            If id = 0 Then
                Return New Family
            Else
                Dim familyRecord = (From f In Entities.Families.Include("Division")
                                    Where f.ID = id
                                    Select f).FirstOrDefault

                If familyRecord Is Nothing Then
                    familyRecord = New Family
                End If

                Return familyRecord
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' A record is current when its StartDate is on or before today and its StopDate is on or after
    ''' today, with a missing date treated as open. For example, a record with no StartDate and a
    ''' StopDate next month qualifies. There is no ordering, so if several records span today, any
    ''' one of them may be returned.
    ''' </summary>
    Public Function FindRecentSchool(id As Integer) As FamilySchool
        'Determine the most recent school for a family.  Used to load values for swipe card records.
        Return (From e In Entities.FamilySchools.Include("Family")
                Where e.Family.ID = id _
                         And (e.StartDate <= Today() Or e.StartDate = Nothing) _
                         And (e.StopDate >= Today() Or e.StopDate = Nothing)).FirstOrDefault

    End Function

    Public Overrides Function List(Optional ByVal id As Integer = 0) As List(Of FamilySchool)
        'Get all FamilySchool records and returntthe results as a list.
        'Should be the first step in the find method
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            ' HasValue sorts False before True, so records with no StopDate come first, then
            ' records with no StartDate, then the newest start and stop dates. For example, a
            ' record with no StopDate is listed ahead of one that stopped last year, even if the
            ' latter started later.
            Return (From e In Entities.FamilySchools.Include("Family")
                    Where e.Family.ID = id
                    Order By (e.StopDate.HasValue), (e.StartDate.HasValue), e.StartDate Descending, e.StopDate Descending).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function


    Public Function List_FamilyDashboard(Optional ByVal id As Integer = 0) As List(Of FamilySchool_FamilyDashboardItem)
        Return Entities.FamilySchool_FamilyDashboard(id).ToList
    End Function

    Private Sub SetFamilyDivisionID(ByVal familyID As Integer)
        'Find the divisionID that the family is tied to.
        Dim query = (From f In Entities.Families
                     Where f.ID = familyID).FirstOrDefault

        If Not query Is Nothing Then
            familyDivisionID = query.DivisionID
            UserFamilyID = familyID
        End If

    End Sub

    Public Function ReturnSecurityRights() As Dictionary(Of String, SecurityRight)
        'Returns the security rights for the family school forms.
        Dim list As New List(Of String)
        list.Add("FamilySchoolForm")
        list.Add("FamilySchoolScheduleForm")

        'Determine the rights for the objects passed.
        Dim Rights = SecurityRepository.FindAllObjectRights(list)

        For Each right As KeyValuePair(Of String, SecurityRight) In Rights
            ' familyDivisionID is set only when the constructor found the family. Without it, the
            ' object rights come back with no division or family narrowing.
            If familyDivisionID <> 0 Then
                'Check if we have a rights restriction based on the children.
                Dim canChildView = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, UserFamilyID)
                Dim canChildAdd = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)
                Dim canChildEdit = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID)
                Dim canChildDelete = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)

                ' Each right stays True only if the object right, the division right and the
                ' family restriction all allow it. Any False among the three wins.
                right.Value.CanView = right.Value.CanView And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "View") And canChildView
                right.Value.CanAdd = right.Value.CanAdd And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Add") And canChildAdd
                right.Value.CanEdit = right.Value.CanEdit And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Edit") And canChildEdit
                right.Value.CanDelete = right.Value.CanDelete And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete") And canChildDelete
            End If
        Next

        Return Rights
    End Function

    ''' <summary>
    ''' The result here depends only on the object right and the family restriction, never on the
    ''' division. If ScheduleID is Nothing or not found, UserFamilyID becomes 0 and the object
    ''' rights are returned unchanged.
    ''' </summary>
    Public Function ReturnSecurityRights(ByVal ScheduleID As Integer?) As SecurityRight
        'Returns the security rights for the School Schedule Form.  This is completely based on the child that the schedule is tied to.
        Dim rights = SecurityRepository.FindObjectRights("FamilyschoolForm")

        'Find the child schedule for this record.
        Dim schedule = (From e In Entities.FamilySchoolSchedules.Include("FamilySchool")
                        Where e.ID = ScheduleID).FirstOrDefault


        If schedule IsNot Nothing Then
            ' This overwrites the same UserFamilyID that the constructor set. A later call to the
            ' parameterless ReturnSecurityRights then checks the family of this schedule instead
            ' of the family from the constructor.
            UserFamilyID = schedule.FamilySchool.FamilyID
        Else
            UserFamilyID = 0
        End If

        If UserFamilyID <> 0 Then
            'Check if we have a rights restriction based on the children.
            Dim canChildView = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, UserFamilyID)
            Dim canChildAdd = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)
            Dim canChildEdit = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID)
            Dim canChildDelete = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)

            rights.CanView = rights.CanView And canChildView
            rights.CanAdd = rights.CanAdd And canChildAdd
            rights.CanEdit = rights.CanEdit And canChildEdit
            rights.CanDelete = rights.CanDelete And canChildDelete

        End If

        Return rights
    End Function


    Public Function FamilyIndustries() As List(Of IndustryType)
        Return (From ei In Entities.IndustryTypes).ToList
    End Function


    Public Function Employers() As List(Of Employer)
        Return (From ee In Entities.Employers).ToList
    End Function

    Public Function FamilySchoolContact(FamilyCommunicationID As Integer) As FamilySchoolContact
        Return (From fc In Entities.FamilySchoolContacts.Include("tlkpCommunicationType")
                Where fc.ID = FamilyCommunicationID
                Select fc).FirstOrDefault
    End Function

    Public Function FamilySchoolContacts(familySchoolID As Integer) As List(Of FamilySchoolContact)
        Return (From fc In Entities.FamilySchoolContacts.Include("tlkpCommunicationType")
                Where fc.FamilySchoolID = familySchoolID
                Select fc).ToList
    End Function

    ''' <summary>
    ''' The contact is reloaded by the ID assigned on save, so the returned object includes
    ''' tlkpCommunicationType.
    ''' </summary>
    Public Function AddFamilySchoolContact(familySchool As FamilySchool, schoolContact As FamilySchoolContact) As FamilySchoolContact
        'Add a FamilySchoolContact.
        familySchool.FamilySchoolContacts.Add(schoolContact)
        Entities.SaveChanges()

        Return Me.FamilySchoolContact(schoolContact.ID)
    End Function

    ''' <summary>
    ''' SaveChanges writes every pending change in the context, not just this contact. The argument
    ''' is used only for its ID when reloading.
    ''' </summary>
    Public Function UpdateSchoolContact(SchoolContact As FamilySchoolContact) As FamilySchoolContact
        'Save changes made to the school contact
        Entities.SaveChanges()
        Return Me.FamilySchoolContact(SchoolContact.ID)
    End Function
    Public Sub RemoveSchoolContact(SchoolContact As FamilySchoolContact)
        'Remove the school contact
        Entities.DeleteObject(SchoolContact)
        Entities.SaveChanges()
    End Sub
    ''' <summary>
    ''' Without the view right, this returns a new empty schedule rather than Nothing or an
    ''' exception. Callers must not treat a non-Nothing result as proof that the record exists.
    ''' </summary>
    Public Function FamilySchoolSchedule(familySheduleID As Integer) As FamilySchoolSchedule
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanView Then
            'Determine if we have rights to view the schedules.
            Return (From fs In Entities.FamilySchoolSchedules
                    Where fs.ID = familySheduleID
                    Select fs).FirstOrDefault
        Else
            Return New FamilySchoolSchedule
        End If

    End Function

    Public Function FamilySchoolSchedules(familySchoolID As Integer) As List(Of FamilySchoolSchedule)
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanView Then
            'Determine if we have rights to view the schedules.
            Return (From fs In Entities.FamilySchoolSchedules
                Where fs.FamilySchoolID = familySchoolID
                Select fs
                Order By fs.EffectiveDate Descending).ToList
        Else
            Return New List(Of FamilySchoolSchedule)
        End If
    End Function

    ''' <summary>
    ''' Validation runs before the rights check. An invalid schedule throws, while a valid one
    ''' without the add right returns an empty schedule and nothing is saved.
    ''' </summary>
    Public Function AddFamilySchoolSchedule(familySchool As FamilySchool,
                                            SchoolSchedule As FamilySchoolSchedule) As FamilySchoolSchedule
        'Add Family School Schedule to the family school record.
        Dim validator As New FamilySchoolScheduleValidator(Me, SchoolSchedule.EffectiveDate)
        Validators.Add(validator)

        If validator.Validate(familySchool) Then
            If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanAdd Then
                familySchool.FamilySchoolSchedules.Add(SchoolSchedule)
                Entities.SaveChanges()

                Return Me.FamilySchoolSchedule(SchoolSchedule.ID)
            Else
                Return New FamilySchoolSchedule
            End If
        Else
            Throw New ModelValidation.ModelValidationException(validator.Message)
        End If

    End Function

    ''' <summary>
    ''' The checks run in this order: view rights (inside Find), the family data restriction,
    ''' schedule validation, then the schedule edit right. Changes to SchoolSchedule must already be
    ''' tracked by the context, because only SaveChanges is called.
    ''' </summary>
    Public Function UpdateSchoolSchedule(SchoolSchedule As FamilySchoolSchedule) As FamilySchoolSchedule
        'Update Family School Schedule to the family school record.
        Dim familySchool = Me.Find(SchoolSchedule.FamilySchoolID)
        Dim validator As New FamilySchoolScheduleValidator(Me, SchoolSchedule.EffectiveDate)
        Validators.Add(validator)

        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, familySchool.FamilyID) Then
            If validator.Validate(familySchool) Then
                If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanEdit Then
                    Entities.SaveChanges()
                    Return Me.FamilySchoolSchedule(SchoolSchedule.ID)
                Else
                    Return New FamilySchoolSchedule
                End If
            Else
                Throw New ModelValidation.ModelValidationException(validator.Message)
            End If


        Else
            Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for this family.")
        End If

    End Function

    ''' <summary>
    ''' Without the delete right, nothing is removed and no error is raised.
    ''' </summary>
    Public Sub RemoveSchoolSchedule(SchoolSchedule As FamilySchoolSchedule)
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanDelete Then
            'Remove the Family School Schedule 
            Entities.DeleteObject(SchoolSchedule)
            Entities.SaveChanges()
        End If
    End Sub

    Public Function FamilySchoolSchedDetail(FamilySchoolScheduleDetailID As Integer) As FamilySchoolScheduleDetail
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanView Then
            'Determine if we have rights to view the schedules.
            Return (From fc In Entities.FamilySchoolScheduleDetails.Include("FamilySchoolScheduleDetailDays")
                    Where fc.ID = FamilySchoolScheduleDetailID
                    Select fc).FirstOrDefault
        Else
            Return New FamilySchoolScheduleDetail
        End If
    End Function

    Public Function FamilySchoolSchedDetails(FamilySchoolScheduleID As Integer) As List(Of FamilySchoolScheduleDetail)
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanView Then
            'Determine if we have rights to view the schedules.
            Return (From fc In Entities.FamilySchoolScheduleDetails.Include("FamilySchoolScheduleDetailDays")
                    Where fc.FamilySchoolScheduleID = FamilySchoolScheduleID
                    Select fc).ToList
        Else
            Return New List(Of FamilySchoolScheduleDetail)
        End If
    End Function

    Public Function UpdateSchoolSchedDetail(FamilySchoolScheduleDetailID As FamilySchoolScheduleDetail) As FamilySchoolScheduleDetail
        'Update Family School Schedule to the family school record.
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanEdit Then
            Entities.SaveChanges()
            Return FamilySchoolSchedDetail(FamilySchoolScheduleDetailID.ID)
        Else
            Return New FamilySchoolScheduleDetail
        End If
    End Function


    ''' <summary>
    ''' Each day is removed and saved on its own before the block is deleted. The final SaveChanges
    ''' count becomes the Boolean result, so any nonzero row count returns True.
    ''' </summary>
    Public Function DeleteDetail(FamilySchoolScheduleDetailID As Integer) As Boolean
        'A faster way to delete all the tied records at once.

        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanEdit Then
            'Loop through the schedule days.
            Dim scheduleDays = TempFamilySchoolSchedDetailDays(FamilySchoolScheduleDetailID)
            ' Each RemoveTempSchoolScheduleDetailDay call saves immediately, so days already
            ' removed stay removed even if deleting the block later fails.
            For Each scheduleDay In scheduleDays
                RemoveTempSchoolScheduleDetailDay(scheduleDay)
            Next
            'Now delete the schedule detail.
            Dim scheduleblock = FamilySchoolScheduleDetailTemp(FamilySchoolScheduleDetailID)
            Entities.DeleteObject(scheduleblock)
            Return (Entities.SaveChanges)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If


    End Function
    Public Function AddFamilySchoolScheduleDetail(familySchool As FamilySchoolSchedule,
                                  SchoolSchedule As FamilySchoolScheduleDetail) As FamilySchoolScheduleDetail
        'Add FamilySchool Schedule 
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanEdit Then
            ' The block is added through the schedule's collection, so its FamilySchoolScheduleID
            ' is filled in on save.
            familySchool.FamilySchoolScheduleDetails.Add(SchoolSchedule)
            Entities.SaveChanges()

            Return Me.FamilySchoolSchedDetail(SchoolSchedule.ID)
        Else
            Return New FamilySchoolScheduleDetail
        End If
    End Function


    Public Function TempFamilySchoolSchedDetail(FamilySchoolScheduleDetailID As Integer) As FamilySchoolScheduleDetailTemp
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanView Then
            'Determine if we have rights to view the schedules.
            Return (From fc In Entities.FamilySchoolScheduleDetailsTemp
                    Where fc.ID = FamilySchoolScheduleDetailID
                    Select fc).FirstOrDefault
        Else
            Return New FamilySchoolScheduleDetailTemp
        End If
    End Function

    Public Function TempFamilySchoolSchedDetails(FamilySchoolScheduleID As Integer) As List(Of FamilySchoolScheduleDetailTemp)
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanView Then
            'Determine if we have rights to view the schedules.
            Return (From fc In Entities.FamilySchoolScheduleDetailsTemp
                    Where fc.FamilySchoolScheduleID = FamilySchoolScheduleID
                    Select fc).ToList
        Else
            Return New List(Of FamilySchoolScheduleDetailTemp)
        End If
    End Function

    Public Function ListDetail(ByVal FamilySchoolScheduleID As Integer) As List(Of FamilySchoolScheduleDetailTemp)
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanView Then
            ' The days are loaded through Include before InitializeDays runs on each block.
            Dim List = (From fc In Entities.FamilySchoolScheduleDetailsTemp.Include("FamilySchoolScheduleDetailDaysTemp")
                     Where fc.FamilySchoolScheduleID = FamilySchoolScheduleID
                     Select fc).ToList

            For Each item In List
                item.InitializeDays()
            Next

            Return List
        Else
            Return New List(Of FamilySchoolScheduleDetailTemp)
        End If
    End Function

    ''' <summary>
    ''' SetDays reconciles the day rows with the weekday flags before the save, so one SaveChanges
    ''' writes both the block and its days. The reloaded block is returned.
    ''' </summary>
    Public Function UpdateDetail(scheduleDetailTemp As FamilySchoolScheduleDetailTemp) As FamilySchoolScheduleDetailTemp
        'Update the information in the schedule detail.
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanEdit Then
            'Save the start and stop times as the same date to ensure a consistent time format.
            scheduleDetailTemp.FixTimes()
            SetDays(scheduleDetailTemp)
            Entities.SaveChanges()
            Return FindScheduleDetail(scheduleDetailTemp.ID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Sub RemoveTempSchoolScheduleDetail(SchoolSchedule As FamilySchoolScheduleDetailTemp, FamilySchoolScheduleDetailID As Integer)
        'Used to delete a schedule detail.
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanEdit Then
            'First remove all the days tied to the record. 
            Dim scheduleDays = TempFamilySchoolSchedDetailDays(FamilySchoolScheduleDetailID)
            For Each scheduleDay In scheduleDays
                RemoveTempSchoolScheduleDetailDay(scheduleDay)
            Next
            'Now you can remove the schedule record.
            Entities.DeleteObject(SchoolSchedule)
            Entities.SaveChanges()
        End If
    End Sub
    ''' <summary>
    ''' The temp block is saved twice because its ID exists only after the first SaveChanges, and
    ''' that ID must then be copied into SourceFamilySchoolScheduleDetailID. UpdateDetail runs
    ''' FixTimes and SetDays again, but SetDays adds no second set of days because the days from the
    ''' first pass are already in the collection.
    ''' </summary>
    Public Function CreateDetail(familySchoolSechedule As FamilySchoolSchedule,
                                 FamilySchoolScheduleDetailTemp As FamilySchoolScheduleDetailTemp) As FamilySchoolScheduleDetailTemp
        'Loops through all the days of the week and sets the day selected values within the detail based on if they are iterated in.

        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanEdit Then
            'Save the Temp record to the data seta
            Entities.FamilySchoolScheduleDetailsTemp.AddObject(FamilySchoolScheduleDetailTemp)
            ' SetDays runs before the first save, so the selected day rows are inserted in the
            ' same SaveChanges as the new block.
            SetDays(FamilySchoolScheduleDetailTemp)
            Entities.SaveChanges()

            'Set the new detailID as the sourceID within the temp.
            FamilySchoolScheduleDetailTemp.SourceFamilySchoolScheduleDetailID = FamilySchoolScheduleDetailTemp.ID
            'The newly created schedule block needs to be saved to itself as the source so the days are represented correctly.
            FamilySchoolScheduleDetailTemp = UpdateDetail(FamilySchoolScheduleDetailTemp)

            Return FamilySchoolScheduleDetailTemp
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function


    Public Function FamilySchoolSchedDetailDay(FamilySchoolScheduleID As Integer) As FamilySchoolScheduleDetailDay
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanView Then
            'Determine if we have rights to view the schedules.
            Return (From fc In Entities.FamilySchoolScheduleDetailDays
                    Where fc.FamilySchoolScheduleDetailID = FamilySchoolScheduleID
                    Select fc).FirstOrDefault
        Else
            Return New FamilySchoolScheduleDetailDay
        End If
    End Function

    Public Function FamilySchoolSchedDetailDays(FamilySchoolScheduleID As Integer) As List(Of FamilySchoolScheduleDetailDay)
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanView Then
            'Determine if we have rights to view the schedules.
            Return (From fc In Entities.FamilySchoolScheduleDetailDays
                    Where fc.FamilySchoolScheduleDetailID = FamilySchoolScheduleID
                    Select fc).ToList
        Else
            Return New List(Of FamilySchoolScheduleDetailDay)
        End If
    End Function

    Public Function UpdateSchoolScheduleDays(FamilySchoolScheduleDetail As FamilySchoolScheduleDetail) As FamilySchoolScheduleDetail
        'Update Family School Schedule to the family school record.
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanEdit Then
            Entities.SaveChanges()
            Return FamilySchoolSchedDetail(FamilySchoolScheduleDetail.ID)
        Else
            Return New FamilySchoolScheduleDetail
        End If
    End Function

    Public Sub RemoveSchoolScheduleDetailDay(SchoolSchedule As FamilySchoolScheduleDetailDay)
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanEdit Then
            'Removed the Family School Schedule 
            Entities.DeleteObject(SchoolSchedule)
            Entities.SaveChanges()
        End If
    End Sub

    ''' <summary>
    ''' Every RemoveSchoolScheduleDetailDay call already saves, so the Try covers only the last
    ''' SaveChanges. An exception from an individual removal is not caught here. An empty day list
    ''' returns True, and a missing edit right returns False.
    ''' </summary>
    Public Function DeleteSchoolScheduleDetailDays(FamilySchoolScheduleDetailID As Integer) As Boolean
        'A faster way to delete all the tied records at once.

        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanEdit Then

            Dim success As Boolean = True

            Dim scheduleDays = FamilySchoolSchedDetailDays(FamilySchoolScheduleDetailID)
            For Each scheduleDay In scheduleDays
                RemoveSchoolScheduleDetailDay(scheduleDay)
            Next

            'Now save the changes.
            Try
                Entities.SaveChanges()
            Catch ex As Exception
                success = False
            End Try

            Return success
        Else
            Return False
        End If

    End Function


    Public Function AddFamilySchoolScheduleDetailDay(familySchool As FamilySchoolScheduleDetail,
                                  SchoolScheduleDay As FamilySchoolScheduleDetailDay) As FamilySchoolScheduleDetailDay
        'Add Family School Schedule 
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanEdit Then
            familySchool.FamilySchoolScheduleDetailDays.Add(SchoolScheduleDay)
            Entities.SaveChanges()

            Return (From fc In Entities.FamilySchoolScheduleDetailDays
                    Where fc.ID = SchoolScheduleDay.ID
                    Select fc).FirstOrDefault
        Else
            Return New FamilySchoolScheduleDetailDay
        End If
    End Function

    Public Function TempFamilySchoolSchedDetailDay(FamilySchoolScheduleID As Integer) As FamilySchoolScheduleDetailDayTemp
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanView Then
            'Determine if we have rights to view the schedules.
            Return (From fc In Entities.FamilySchoolScheduleDetailDaysTemp
                    Where fc.FamilySchoolScheduleDetailID = FamilySchoolScheduleID
                    Select fc).FirstOrDefault
        Else
            Return New FamilySchoolScheduleDetailDayTemp
        End If
    End Function

    Public Function TempFamilySchoolSchedDetailDays(FamilySchoolScheduleID As Integer) As List(Of FamilySchoolScheduleDetailDayTemp)
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanView Then
            'Determine if we have rights to view the schedules.
            Return (From fc In Entities.FamilySchoolScheduleDetailDaysTemp
                    Where fc.FamilySchoolScheduleDetailID = FamilySchoolScheduleID
                    Select fc).ToList
        Else
            Return New List(Of FamilySchoolScheduleDetailDayTemp)
        End If
    End Function

    Public Sub RemoveTempSchoolScheduleDetailDay(SchoolSchedule As FamilySchoolScheduleDetailDayTemp)
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanEdit Then
            'Removed the Family School Schedule 
            Entities.DeleteObject(SchoolSchedule)
            Entities.SaveChanges()
        End If
    End Sub


    ''' <summary>
    ''' This follows the same rules as DeleteSchoolScheduleDetailDays, applied to the temp day rows.
    ''' </summary>
    Public Function DeleteTempSchoolScheduleDetailDays(FamilySchoolScheduleDetailID As Integer) As Boolean
        'A faster way to delete all the tied records at once.

        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanEdit Then

            Dim success As Boolean = True

            Dim scheduleDays = TempFamilySchoolSchedDetailDays(FamilySchoolScheduleDetailID)
            For Each scheduleDay In scheduleDays
                RemoveTempSchoolScheduleDetailDay(scheduleDay)
            Next

            'Now save the changes.
            Try
                Entities.SaveChanges()
            Catch ex As Exception
                success = False
            End Try

            Return success
        Else
            Return False
        End If

    End Function


    Public Function AddTempFamilySchoolScheduleDetailDay(familySchool As FamilySchoolScheduleDetailTemp,
                                  SchoolScheduleDay As FamilySchoolScheduleDetailDayTemp) As FamilySchoolScheduleDetailDayTemp
        'Add Family School Schedule 
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanEdit Then
            ' The day is reloaded by the ID assigned on save.
            familySchool.FamilySchoolScheduleDetailDaysTemp.Add(SchoolScheduleDay)
            Entities.SaveChanges()

            Return (From fc In Entities.FamilySchoolScheduleDetailDaysTemp
                    Where fc.ID = SchoolScheduleDay.ID
                    Select fc).FirstOrDefault
        Else
            Return New FamilySchoolScheduleDetailDayTemp
        End If
    End Function

    Public Function FindScheduleDetail(scheduleDetailTempID As Integer) As FamilySchoolScheduleDetailTemp

        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanView Then
            ' The days are loaded with the block before InitializeDays runs on it.
            Dim retValue = (From d In Entities.FamilySchoolScheduleDetailsTemp.Include("FamilySchoolScheduleDetailDaysTemp")
                            Where d.ID = scheduleDetailTempID).FirstOrDefault
            retValue.InitializeDays()
            Return retValue
        Else
            Return New FamilySchoolScheduleDetailTemp
        End If

    End Function
    Public Function FamilySchoolScheduleDetailTemp( _
                        ByVal FamilySchoolScheduleDetailTempID As Integer _
                                        ) As FamilySchoolScheduleDetailTemp
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanView Then
            Dim retValue = (From d In Entities.FamilySchoolScheduleDetailsTemp.Include("FamilySchoolScheduleDetailDaysTemp")
                            Where d.ID = FamilySchoolScheduleDetailTempID).FirstOrDefault
            retValue.InitializeDays()
            Return retValue
        Else
            Return New FamilySchoolScheduleDetailTemp
        End If
    End Function
    Public Function NewDetail() As FamilySchoolScheduleDetailTemp
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanEdit Then
            Return New FamilySchoolScheduleDetailTemp
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Function NewDetail(ByVal FamilySchoolScheduleID As Integer) As FamilySchoolScheduleDetailTemp
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanEdit Then
            Return New FamilySchoolScheduleDetailTemp With {.FamilySchoolScheduleID = FamilySchoolScheduleID}
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function NewDetail(ByVal FamilySchoolScheduleID As Integer, paymentTypeCode As String) As FamilySchoolScheduleDetailTemp
        'Use the payment type code passed in to get the appropriate payment type record.
        If SecurityRepository.FindObjectRights("FamilySchoolScheduleForm").CanEdit Then
            Dim payType = (From c In Entities.PaymentTypes
                          Where c.Code = paymentTypeCode).FirstOrDefault

            Return New FamilySchoolScheduleDetailTemp With {.FamilySchoolScheduleID = FamilySchoolScheduleID}
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' A schedule whose WeeklyHours is 0 is deleted, which still requires the delete right in
    ''' RemoveSchoolSchedule.
    ''' </summary>
    Public Function ValidateSchedule(FamilyschoolScheduleID As Integer) As Integer

        Dim schedule = FamilySchoolSchedule(FamilyschoolScheduleID)

        If schedule IsNot Nothing Then
            If schedule.WeeklyHours = 0 Then
                RemoveSchoolSchedule(schedule)
            End If
        End If

    End Function
    ''' <summary>
    ''' DayID 1 is Sunday and 7 is Saturday, so a block with Monday and Wednesday checked keeps or
    ''' gets day rows 2 and 4 and loses any of 1, 3, 5, 6 and 7. These changes are only staged here,
    ''' and the caller's SaveChanges writes them.
    ''' </summary>
    Private Sub SetDays(FamilySchoolScheduleDetailTemp As FamilySchoolScheduleDetailTemp)
        'Loops through the days passed in, and if they exist in the nav property of the FamilySchoolScheduleDetailTemp then they should be there.  Otherwise they are removed.
        'This allows a checklist form to work as if there were individual field selections.
        SetDay(FamilySchoolScheduleDetailTemp, 1, FamilySchoolScheduleDetailTemp.Sunday)
        SetDay(FamilySchoolScheduleDetailTemp, 2, FamilySchoolScheduleDetailTemp.Monday)
        SetDay(FamilySchoolScheduleDetailTemp, 3, FamilySchoolScheduleDetailTemp.Tuesday)
        SetDay(FamilySchoolScheduleDetailTemp, 4, FamilySchoolScheduleDetailTemp.Wednesday)
        SetDay(FamilySchoolScheduleDetailTemp, 5, FamilySchoolScheduleDetailTemp.Thursday)
        SetDay(FamilySchoolScheduleDetailTemp, 6, FamilySchoolScheduleDetailTemp.Friday)
        SetDay(FamilySchoolScheduleDetailTemp, 7, FamilySchoolScheduleDetailTemp.Saturday)

    End Sub

    ''' <summary>
    ''' Running this twice with the same flag adds or removes nothing the second time. A selected
    ''' day that already exists is kept, not duplicated.
    ''' </summary>
    Private Sub SetDay(FamilySchoolScheduleDetailTemp As FamilySchoolScheduleDetailTemp, dayID As Byte, selected As Boolean)
        'Finds the day based on the dayID passed in.

        Dim day = FamilySchoolScheduleDetailTemp.FamilySchoolScheduleDetailDaysTemp.Where(Function(d) d.DayID = dayID).FirstOrDefault

        If selected Then
            'If the day is selected and does not exist, then it should be added.
            If day Is Nothing Then
                day = New FamilySchoolScheduleDetailDayTemp
                ' Setting the navigation property ties the new day to its block, so the key is
                ' filled in when both are saved together.
                day.FamilySchoolScheduleDetailTemp = FamilySchoolScheduleDetailTemp
                day.DayID = dayID
                Entities.AddObject("FamilySchoolScheduleDetailDaysTemp", day)
            End If
        Else
            'If the day is not selected, then it should not exist.
            If Not day Is Nothing Then
                Entities.DeleteObject(day)
            End If
        End If

    End Sub

    ''' <summary>
    ''' This fills the temp tables that ListDetail, CreateDetail, UpdateDetail and the temp delete
    ''' methods work on.
    ''' </summary>
    Public Function MoveToTemp(ByVal FamilySchoolScheduleID As Integer?) As String
        'This function uses a stored procedure to copy a production record and all case detail dates to a temp table.
        Dim result As String

        ' The procedures run over the same connection as Entities, so they reach the same database
        ' as the entity queries.
        Dim Utilities = New DatabaseUtilities(Entities.Connection)

        Dim sqlParams(0) As SqlParameter
        sqlParams(0) = New SqlParameter("@criFamilySchoolScheduleID", FamilySchoolScheduleID)

        result = Utilities.ExecuteProcedure("spTransferFamilySchoolScheduleToTemp", sqlParams)

        Return result

    End Function

    Public Function ShowTemp(ByVal FamilySchoolScheduleID As Integer?, Temp As Integer?) As String
        'This function uses a stored procedure to return a single field value for the schedule detail.
        Dim result As Integer

        Dim Utilities = New DatabaseUtilities(Entities.Connection)

        Dim sqlParams(1) As SqlParameter
        sqlParams(0) = New SqlParameter("@criFamilySchoolScheduleID", FamilySchoolScheduleID)
        sqlParams(1) = New SqlParameter("@criTemp", Temp)

        result = Utilities.ExecuteProcedureReturnField("sfrmFamilySchoolSchedule_subDetail", sqlParams)

        Return result

    End Function

    ''' <summary>
    ''' Edits made through the temp detail and day methods reach the production tables only when
    ''' this runs.
    ''' </summary>
    Public Function MoveFromTemp(ByVal FamilySchoolScheduleID As Integer?) As String
        'This function uses a stored procedure to copy a temp record and all case detail dates back to the production tables.
        Dim result As String

        Dim Utilities = New DatabaseUtilities(Entities.Connection)

        Dim sqlParams(0) As SqlParameter
        sqlParams(0) = New SqlParameter("@criFamilySchoolScheduleID", FamilySchoolScheduleID)

        result = Utilities.ExecuteProcedure("spTransferFamilySchoolScheduleFromTemp", sqlParams)

        Return result

    End Function


End Class

' Provides data access for family employment records and everything beneath them: contacts,
' schedules, schedule details with their day rows, and a parallel set of Temp detail and day
' tables. Reads are LINQ queries on the shared Entities context, often with Include so related
' rows come back in the same query. Writes change the tracked object graph, call SaveChanges, and
' then re-query by the store-generated ID to return the saved row. Some methods check rights
' through SecurityValidations or SecurityRepository and throw when the check fails, while others
' run without any check. The last group of methods passes SqlParameters to named stored procedures
' through DatabaseUtilities on the context's connection.
Imports System.Data.Entity.Core.EntityClient
Imports CAREData.ModelValidation
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.SqlClient

''' <summary>
''' Each constructor fills in ObjectName, the four permission messages, the validator and
''' EntityGroup before calling Initialize. The family-aware constructor also records which family is
''' being worked on, and ReturnSecurityRights() depends on that.
''' </summary>
Public Class FamilyEmploymentRepository
    Inherits EntityListRepository(Of FamilyEmployment)

    ''' <summary>
    ''' This instance is created with a reference to this repository and is also assigned to
    ''' PrimaryValidator, so both names point to the same validator object.
    ''' </summary>
    Public FamilyEmploymentValidations As FamilyEmploymentValidator


#Region "Constructors"
    ''' <summary>
    ''' Both UserFamilyID and the family's division are recorded before Initialize runs.
    ''' ReturnSecurityRights() uses them to narrow object rights down to this family. When no family
    ''' matches familyID, for example the default 0, familyDivisionID keeps whatever value it had.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String, objectName As String, Optional familyID As Integer = 0)
        MyBase.New(EntityData, Username)

        Me.ObjectName = "FamilyEmploymentForm"
        CannotAddMessage = "You do not have permission to add a new family employment record."
        CannotDeleteMessage = "You do not have permission to delete family employment records."
        CannotEditMessage = "You do not have permission to edit family employment records."
        CannotViewMessage = "You do not have permission to view family employment records."

        ' The validator receives Me, so it can reach this repository's context and state.
        FamilyEmploymentValidations = New FamilyEmploymentValidator(Me)
        PrimaryValidator = FamilyEmploymentValidations

        EntityGroup = "FamilyEmployments"
        UserFamilyID = familyID

        ' This has to come after the base constructor, because it queries Entities and needs the
        ' context to be in place.
        SetFamilyDivisionID(familyID)


        ' Initialize is called last so that ObjectName, the messages and the validator are already
        ' set when it runs.
        Me.Initialize()
    End Sub

    ''' <summary>
    ''' This constructor has no family context. UserFamilyID and familyDivisionID are not assigned
    ''' here, so ReturnSecurityRights() applies the division and data-restriction checks only if
    ''' something else has set familyDivisionID to a nonzero value.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        Me.ObjectName = "FamilyEmploymentForm"

        CannotAddMessage = "You do not have permission to add a new family employment record."
        CannotDeleteMessage = "You do not have permission to delete family employment records."
        CannotEditMessage = "You do not have permission to edit family employment records."
        CannotViewMessage = "You do not have permission to view family employment records."

        FamilyEmploymentValidations = New FamilyEmploymentValidator(Me)
        PrimaryValidator = FamilyEmploymentValidations

        EntityGroup = "FamilyEmployments"

        Me.Initialize()


    End Sub

#End Region


    Public Overrides Function Find(id As Integer) As FamilyEmployment
        ' When view rights are missing, this throws ModelValidationException instead of returning
        ' Nothing. Nothing is returned only when the caller has rights and no row has the given
        ' ID.
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Family is loaded eagerly so callers can read the parent family without running
            ' another query.
            Return (From e In Entities.FamilyEmployments.Include("Family")
                    Where e.ID = id
                    Select e).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If


    End Function

    ''' <summary>
    ''' This never returns Nothing once the rights check passes. An id of 0, or an id with no
    ''' matching row, gives a new unsaved Family, and only a family that was actually found has its
    ''' Division loaded.
    ''' </summary>
    Public Function FindFamily(id As Integer) As Family
        Dim Family As Family
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            If id = 0 Then
                Family = New Family()
            Else
                Family = (From f In Entities.Families.Include("Division")
                       Where f.ID = id
                       Select f).FirstOrDefault


                If Family Is Nothing Then
                    Family = New Family
                End If

            End If

            Return Family
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If


    End Function

    ''' <summary>
    ''' There is no rights check here. A row matches when its start date is on or before Today and
    ''' its stop date is on or after Today. FirstOrDefault is used without an ordering, so if
    ''' several employments cover today, which one is returned is not defined.
    ''' </summary>
    Public Function FindRecentEmployment(id As Integer) As FamilyEmployment

        Return (From e In Entities.FamilyEmployments.Include("Family")
                Where e.Family.ID = id And
                      (e.StartDate <= Today Or e.StartDate = Nothing) And
                      (e.StopDate >= Today Or e.StopDate = Nothing)
                Select e).FirstOrDefault

    End Function

    ''' <summary>
    ''' This returns the family's employments, newest StartDate first, with schedules, their details
    ''' and the industry type all loaded in one query. With the default id of 0, only rows whose
    ''' family ID is 0 match.
    ''' </summary>
    Public Overrides Function List(Optional id As Integer = 0) As System.Collections.Generic.List(Of FamilyEmployment)
        Dim familyEmploymentList As List(Of FamilyEmployment)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            familyEmploymentList = (From e In Entities.FamilyEmployments.Include("Family").Include("FamilyEmploymentSchedules").Include("FamilyEmploymentSchedules.FamilyEmploymentScheduleDetails").Include("IndustryType")
                              Where e.Family.ID = id
                              Select e).OrderByDescending(Function(e) e.StartDate).ToList
            Return familyEmploymentList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' This calls the context's FamilyEmployment_FamilyDashboard function with the family ID and
    ''' materializes the result. No rights check is made.
    ''' </summary>
    Public Function List_FamilyDashboard(Optional id As Integer = 0) As System.Collections.Generic.List(Of FamilyEmployment_FamilyDashboardItem)

        'return entity form query in procedure
        Return Entities.FamilyEmployment_FamilyDashboard(id).ToList

    End Function

    ''' <summary>
    ''' This builds a dictionary keyed by industry ID as text, with an entry for key 0 first. For
    ''' industries with IDs 3 and 5 the keys are "0", "3" and "5". An industry whose ID is itself 0
    ''' would make the second Add throw ArgumentException for a duplicate key.
    ''' </summary>
    Public Function FamilyIndustries() As Generic.Dictionary(Of String, String)

        Dim industryTypes = (From ei In Entities.IndustryTypes
                           Select ei).ToList
        Dim items = New Generic.Dictionary(Of String, String)
        ' Key 0 maps to an empty name, and the Integer key is converted to the String "0".
        items.Add(0, "")

        For Each item In industryTypes
            items.Add(item.ID, item.Name)
        Next

        Return items

    End Function

    ''' <summary>
    ''' This returns every Employer row, with no filter and no rights check.
    ''' </summary>
    Public Function Employers() As System.Collections.Generic.List(Of Employer)

        Return (From ee In Entities.Employers
                Select ee).ToList()

    End Function

    ''' <summary>
    ''' This looks up one contact by its primary key and loads its ContactType. It returns Nothing
    ''' when the ID is unknown.
    ''' </summary>
    Public Function FamilyEmploymentContact(FamilyCommunicationID As Integer) As FamilyEmploymentContact

        Return (From fc In Entities.FamilyEmploymentContacts.Include("ContactType")
        Where fc.ID = FamilyCommunicationID
        Select fc).FirstOrDefault

    End Function

    ''' <summary>
    ''' This returns all contacts for one employment, with each ContactType loaded and no ordering.
    ''' </summary>
    Public Function FamilyEmploymentContacts(familyEmploymentID As Integer) As System.Collections.Generic.List(Of FamilyEmploymentContact)

        Return (From fc In Entities.FamilyEmploymentContacts.Include("ContactType")
        Where fc.FamilyEmploymentID = familyEmploymentID
        Select fc).ToList

    End Function

    ''' <summary>
    ''' Adds a new family employment contact.
    ''' </summary>
    ''' <param name="familyEmployment">The family employment to which a contact should be added.</param>
    ''' <param name="employmentContact">The new family employment contact.</param>
    Public Function AddFamilyEmploymentContact(familyEmployment As FamilyEmployment, employmentContact As FamilyEmploymentContact) As FamilyEmploymentContact
        ' Adding through the parent's collection links the contact to that employment. After
        ' SaveChanges the contact's ID holds the generated key, and the re-query returns the row
        ' with ContactType loaded.
        familyEmployment.FamilyEmploymentContacts.Add(employmentContact)

        Entities.SaveChanges()

        Return FamilyEmploymentContact(employmentContact.ID)
    End Function

    ''' <summary>
    ''' SaveChanges commits every pending change in the shared context, not only this contact's. The
    ''' caller must have already edited a tracked instance for there to be anything to save.
    ''' </summary>
    Public Function UpdateEmploymentContact(employmentContact As FamilyEmploymentContact) As FamilyEmploymentContact

        Entities.SaveChanges()

        Return FamilyEmploymentContact(employmentContact.ID)
    End Function

    Public Sub RemoveEmploymentContact(employmentContact As FamilyEmploymentContact)
        ' The contact must be attached to this same context, or DeleteObject fails.
        Entities.DeleteObject(employmentContact)
        Entities.SaveChanges()
    End Sub

    ''' <summary>
    ''' This returns one schedule by ID without loading any related rows, or Nothing when the ID is
    ''' unknown.
    ''' </summary>
    Public Function FamilyEmploymentSchedule(familySheduleID As Integer) As FamilyEmploymentSchedule

        Dim result = (From fs In Entities.FamilyEmploymentSchedules
                     Where fs.ID = familySheduleID
                     Select fs).FirstOrDefault


        Return result

    End Function

    ''' <summary>
    ''' This returns the schedules of one employment, newest EffectiveDate first.
    ''' </summary>
    Public Function FamilyEmploymentSchedules(familyEmploymentID As Integer) As System.Collections.Generic.List(Of FamilyEmploymentSchedule)

        Return (From fs In Entities.FamilyEmploymentSchedules
        Where fs.FamilyEmploymentID = familyEmploymentID
        Select fs).OrderByDescending(Function(e) e.EffectiveDate).ToList
    End Function

    Public Function AddFamilyEmploymentSchedule(familyEmployment As FamilyEmployment, EmploymentSchedule As FamilyEmploymentSchedule) As FamilyEmploymentSchedule

        ' The validator is built from the new schedule's EffectiveDate and then checked against
        ' the parent employment. It is added to Validators before Validate is called.
        Dim newDateValidator As New FamilyEmploymentScheduleValidator(Me, EmploymentSchedule.EffectiveDate)
        Validators.Add(newDateValidator)

        ' If validation fails, nothing is attached or saved, and the validator's message becomes
        ' the exception text.
        If newDateValidator.Validate(familyEmployment) Then
            familyEmployment.FamilyEmploymentSchedules.Add(EmploymentSchedule)
            Entities.SaveChanges()
            Return FamilyEmploymentSchedule(EmploymentSchedule.ID)
        Else
            Throw New ModelValidationException(newDateValidator.Message)
        End If
    End Function

    Public Function UpdateEmploymentSchedule(EmploymentSchedule As FamilyEmploymentSchedule) As FamilyEmploymentSchedule

        ' Find enforces view rights. It returns Nothing for an unknown FamilyEmploymentID, and the
        ' FamilyID read that follows would then throw NullReferenceException.
        Dim familyEmployment = Find(EmploymentSchedule.FamilyEmploymentID)
        Dim newDateValidator As New FamilyEmploymentScheduleValidator(Me, EmploymentSchedule.EffectiveDate)
        Validators.Add(newDateValidator)

        ' The family-level edit restriction is checked before the date validation, so a user
        ' without edit rights gets the permission message even when the date is also invalid.
        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, familyEmployment.FamilyID) Then
            If newDateValidator.Validate(familyEmployment) Then
                Entities.SaveChanges()
                Return FamilyEmploymentSchedule(EmploymentSchedule.ID)
            Else
                Throw New ModelValidationException(newDateValidator.Message)
            End If
        Else
            Throw New ModelValidationException("You do not have permission to edit data for this family.")
        End If

    End Function

    Public Sub RemoveEmploymentSchedule(EmploymentSchedule As FamilyEmploymentSchedule)
        ' This deletes only the schedule row. The context does not remove its details here unless
        ' the model itself cascades the delete.
        Entities.DeleteObject(EmploymentSchedule)
        Entities.SaveChanges()
    End Sub

    ''' <summary>
    ''' This returns a detail with its day rows loaded, or Nothing for an unknown ID.
    ''' </summary>
    Public Function FamilyEmploymentSchedDetail(FamilyEmploymentScheduleDetailID As Integer) As FamilyEmploymentScheduleDetail

        Dim result = (From fc In Entities.FamilyEmploymentScheduleDetails.Include("FamilyEmploymentScheduleDetailDays")
        Where fc.ID = FamilyEmploymentScheduleDetailID
        Select fc).FirstOrDefault


        Return result

    End Function

    ''' <summary>
    ''' This returns every detail under one schedule, each with its day rows loaded.
    ''' </summary>
    Public Function FamilyEmploymentSchedDetails(FamilyEmploymentScheduleID As Integer) As System.Collections.Generic.List(Of FamilyEmploymentScheduleDetail)

        Return (From fc In Entities.FamilyEmploymentScheduleDetails.Include("FamilyEmploymentScheduleDetailDays")
        Where fc.FamilyEmploymentScheduleID = FamilyEmploymentScheduleID
        Select fc).ToList
    End Function

    ''' <summary>
    ''' The parameter is the detail entity itself. Only its ID is used, to reload the detail after
    ''' all pending changes in the context are saved.
    ''' </summary>
    Public Function UpdateEmploymentSchedDetail(FamilyEmploymentScheduleDetailID As FamilyEmploymentScheduleDetail) As FamilyEmploymentScheduleDetail

        Entities.SaveChanges()
        Return FamilyEmploymentSchedDetail(FamilyEmploymentScheduleDetailID.ID)

    End Function

    Public Sub RemoveEmploymentScheduleDetail(EmploymentSchedule As FamilyEmploymentScheduleDetail, FamilyEmploymentScheduleDetailID As Integer)
        ' The day rows are found using the separate ID argument, not EmploymentSchedule.ID. The
        ' two must refer to the same detail, or another detail's days are deleted.
        Dim schedDays As List(Of FamilyEmploymentScheduleDetailDay) = FamilyEmploymentSchedDetailDays(FamilyEmploymentScheduleDetailID)

        ' Each day is deleted and saved one at a time before the detail, so no day row still
        ' points at the detail when the detail is removed.
        For Each itm As FamilyEmploymentScheduleDetailDay In schedDays
            RemoveEmploymentScheduleDetailDay(itm)
        Next

        Entities.DeleteObject(EmploymentSchedule)
        Entities.SaveChanges()

    End Sub

    ''' <summary>
    ''' Adding through the schedule's collection links the new detail to that schedule. The detail
    ''' is then reloaded with its day rows.
    ''' </summary>
    Public Function AddFamilyEmploymentScheduleDetail(familyEmployment As FamilyEmploymentSchedule, EmploymentSchedule As FamilyEmploymentScheduleDetail) As FamilyEmploymentScheduleDetail
        familyEmployment.FamilyEmploymentScheduleDetails.Add(EmploymentSchedule)

        Entities.SaveChanges()

        Return FamilyEmploymentSchedDetail(EmploymentSchedule.ID)
    End Function



    ''' <summary>
    ''' This is the Temp counterpart of FamilyEmploymentSchedDetail, but it does not load the day
    ''' rows.
    ''' </summary>
    Public Function TempFamilyEmploymentSchedDetail(FamilyEmploymentScheduleDetailID As Integer) As FamilyEmploymentScheduleDetailTemp

        Dim result = (From fc In Entities.FamilyEmploymentScheduleDetailsTemp
            Where fc.ID = FamilyEmploymentScheduleDetailID
            Select fc).FirstOrDefault

        Return result

    End Function

    ''' <summary>
    ''' This returns every Temp detail under one schedule, without their day rows.
    ''' </summary>
    Public Function TempFamilyEmploymentSchedDetails(FamilyEmploymentScheduleID As Integer) As System.Collections.Generic.List(Of FamilyEmploymentScheduleDetailTemp)

        Return (From fc In Entities.FamilyEmploymentScheduleDetailsTemp
            Where fc.FamilyEmploymentScheduleID = FamilyEmploymentScheduleID
            Select fc).ToList
    End Function

    ''' <summary>
    ''' The Include loads each Temp detail's day rows, and InitializeDays then runs on every item
    ''' before the list is returned.
    ''' </summary>
    Public Function ListDetail(FamilyEmploymentScheduleID As Integer) As System.Collections.Generic.List(Of FamilyEmploymentScheduleDetailTemp)

        Dim result = (From fc In Entities.FamilyEmploymentScheduleDetailsTemp.Include("FamilyEmploymentScheduleDetailDaysTemp")
            Where fc.FamilyEmploymentScheduleID = FamilyEmploymentScheduleID
            Select fc).ToList

        For Each item In result
            item.InitializeDays()
        Next

        Return result
    End Function

    ''' <summary>
    ''' This saves all pending context changes and reloads the Temp detail by the ID of the entity
    ''' passed in.
    ''' </summary>
    Public Function UpdateTempEmploymentSchedDetail(FamilyEmploymentScheduleDetailID As FamilyEmploymentScheduleDetailTemp) As FamilyEmploymentScheduleDetailTemp

        Entities.SaveChanges()
        Return TempFamilyEmploymentSchedDetail(FamilyEmploymentScheduleDetailID.ID)

    End Function

    Public Function UpdateDetail(scheduleDetailTemp As FamilyEmploymentScheduleDetailTemp) As FamilyEmploymentScheduleDetailTemp

        ' This checks only the CanEdit flag for this repository's ObjectName. No family or
        ' division restriction is applied here.
        If SecurityRepository.FindObjectRights(ObjectName).CanEdit Then
            ' FixTimes runs before SetDays and before the single SaveChanges, so the time changes
            ' and the added or removed day rows are committed together.
            scheduleDetailTemp.FixTimes()

            Me.SetDays(scheduleDetailTemp)

            Entities.SaveChanges()

            ' The detail is reloaded through FindScheduleDetail, so the returned object has its
            ' day rows loaded and InitializeDays already applied.
            Return FindScheduleDetail(scheduleDetailTemp.ID)

        Else
            Throw New CannotEditException(CannotEditMessage)
        End If

    End Function

    Public Sub RemoveTempEmploymentScheduleDetail(EmploymentSchedule As FamilyEmploymentScheduleDetailTemp, FamilyEmploymentScheduleDetailID As Integer)
        ' As with the non-Temp version, the day rows are looked up by the separate ID argument,
        ' and each is deleted and saved before the detail itself.
        Dim schedDays As List(Of FamilyEmploymentScheduleDetailDayTemp) = TempFamilyEmploymentSchedDetailDays(FamilyEmploymentScheduleDetailID)

        For Each itm As FamilyEmploymentScheduleDetailDayTemp In schedDays
            RemoveTempEmploymentScheduleDetailDay(itm)
        Next

        Entities.DeleteObject(EmploymentSchedule)
        Entities.SaveChanges()

    End Sub

    ''' <summary>
    ''' The detail needs two saves because its ID is only known after the first insert. If the
    ''' insert gets ID 42, SourceFamilyEmploymentScheduleDetailID is set to 42 and the second save
    ''' stores that value.
    ''' </summary>
    Public Function AddTempFamilyEmploymentScheduleDetail(familyEmployment As FamilyEmploymentSchedule, EmploymentSchedule As FamilyEmploymentScheduleDetailTemp) As FamilyEmploymentScheduleDetailTemp
        familyEmployment.FamilyEmploymentScheduleDetailsTemp.Add(EmploymentSchedule)

        Entities.SaveChanges()
        EmploymentSchedule.SourceFamilyEmploymentScheduleDetailID = EmploymentSchedule.ID
        UpdateTempEmploymentSchedDetail(EmploymentSchedule)
        Return TempFamilyEmploymentSchedDetail(EmploymentSchedule.ID)
    End Function

    ''' <summary>
    ''' This needs CanAdd for ObjectName. The detail is added directly to the Temp set, and day rows
    ''' are created from its weekday flags before the first save.
    ''' </summary>
    Public Function CreateDetail(familyEmploymentSechedule As FamilyEmploymentSchedule, FamilyEmploymentScheduleDetailTemp As FamilyEmploymentScheduleDetailTemp) As FamilyEmploymentScheduleDetailTemp

        If (SecurityRepository.FindObjectRights(ObjectName).CanAdd) Then
            Entities.FamilyEmploymentScheduleDetailsTemp.AddObject(FamilyEmploymentScheduleDetailTemp)

            Me.SetDays(FamilyEmploymentScheduleDetailTemp)

            Entities.SaveChanges()
            ' After the insert, the row's own generated ID is copied into
            ' SourceFamilyEmploymentScheduleDetailID, just as
            ' AddTempFamilyEmploymentScheduleDetail does.
            FamilyEmploymentScheduleDetailTemp.SourceFamilyEmploymentScheduleDetailID = FamilyEmploymentScheduleDetailTemp.ID
            ' UpdateDetail also needs CanEdit. Without it, CannotEditException is thrown after the
            ' insert has already been saved.
            FamilyEmploymentScheduleDetailTemp = UpdateDetail(FamilyEmploymentScheduleDetailTemp)
            Return FamilyEmploymentScheduleDetailTemp
        Else
            Throw New CannotAddException(CannotAddMessage)
        End If

    End Function

    ''' <summary>
    ''' Despite the parameter name, this filters on the detail ID. It returns one of that detail's
    ''' day rows with no ordering, or Nothing.
    ''' </summary>
    Public Function FamilyEmploymentSchedDetailDay(FamilyEmploymentScheduleID As Integer) As FamilyEmploymentScheduleDetailDay

        Dim result = (From fc In Entities.FamilyEmploymentScheduleDetailDays
        Where fc.FamilyEmploymentScheduleDetailID = FamilyEmploymentScheduleID
        Select fc).FirstOrDefault

        Return result

    End Function

    ''' <summary>
    ''' This returns all day rows whose FamilyEmploymentScheduleDetailID equals the argument.
    ''' </summary>
    Public Function FamilyEmploymentSchedDetailDays(FamilyEmploymentScheduleID As Integer) As System.Collections.Generic.List(Of FamilyEmploymentScheduleDetailDay)

        Return (From fc In Entities.FamilyEmploymentScheduleDetailDays
        Where fc.FamilyEmploymentScheduleDetailID = FamilyEmploymentScheduleID
        Select fc).ToList
    End Function

    ''' <summary>
    ''' This saves all pending changes and returns the detail reloaded with its day rows.
    ''' </summary>
    Public Function UpdateEmploymentScheduleDays(FamilyEmploymentScheduleDetail As FamilyEmploymentScheduleDetail) As FamilyEmploymentScheduleDetail
        Entities.SaveChanges()

        Return FamilyEmploymentSchedDetail(FamilyEmploymentScheduleDetail.ID)

    End Function

    Public Sub RemoveEmploymentScheduleDetailDay(EmploymentSchedule As FamilyEmploymentScheduleDetailDay)
        ' Each call saves straight away, so deleting several days this way makes one SaveChanges
        ' call per day.
        Entities.DeleteObject(EmploymentSchedule)
        Entities.SaveChanges()
    End Sub

    ''' <summary>
    ''' This returns True when there are no day rows. Each removal already saves, so only a failure
    ''' in the last SaveChanges turns into False. An exception from one of the per-day saves is not
    ''' caught here and reaches the caller.
    ''' </summary>
    Public Function DeleteEmploymentScheduleDetailDays(FamilyEmploymentScheduleDetailID As Integer) As Boolean
        Dim successful = True

        For Each itm As FamilyEmploymentScheduleDetailDay In FamilyEmploymentSchedDetailDays(FamilyEmploymentScheduleDetailID)
            RemoveEmploymentScheduleDetailDay(itm)
        Next
        Try
            Entities.SaveChanges()
        Catch ex As Exception
            successful = False
        End Try
        Return successful

    End Function

    ''' <summary>
    ''' The day row is added through the detail's collection, saved, and then re-queried by its new
    ''' ID.
    ''' </summary>
    Public Function AddFamilyEmploymentScheduleDetailDay(familyEmployment As FamilyEmploymentScheduleDetail, EmploymentScheduleDay As FamilyEmploymentScheduleDetailDay) As FamilyEmploymentScheduleDetailDay
        familyEmployment.FamilyEmploymentScheduleDetailDays.Add(EmploymentScheduleDay)

        Entities.SaveChanges()

        Return (From fc In Entities.FamilyEmploymentScheduleDetailDays
                Where fc.ID = EmploymentScheduleDay.ID
                Select fc).FirstOrDefault
    End Function


    ''' <summary>
    ''' This is the Temp counterpart of FamilyEmploymentSchedDetailDay. It filters on the Temp
    ''' detail ID and returns an arbitrary matching day row, or Nothing.
    ''' </summary>
    Public Function TempFamilyEmploymentSchedDetailDay(FamilyEmploymentScheduleID As Integer) As FamilyEmploymentScheduleDetailDayTemp

        Dim result = (From fc In Entities.FamilyEmploymentScheduleDetailDaysTemp
        Where fc.FamilyEmploymentScheduleDetailID = FamilyEmploymentScheduleID
        Select fc).FirstOrDefault

        Return result

    End Function

    ''' <summary>
    ''' This returns all Temp day rows for one Temp detail.
    ''' </summary>
    Public Function TempFamilyEmploymentSchedDetailDays(FamilyEmploymentScheduleID As Integer) As System.Collections.Generic.List(Of FamilyEmploymentScheduleDetailDayTemp)

        Return (From fc In Entities.FamilyEmploymentScheduleDetailDaysTemp
        Where fc.FamilyEmploymentScheduleDetailID = FamilyEmploymentScheduleID
        Select fc).ToList
    End Function

    Public Sub RemoveTempEmploymentScheduleDetailDay(EmploymentSchedule As FamilyEmploymentScheduleDetailDayTemp)
        ' DeleteObject followed by an immediate SaveChanges, just like the non-Temp version.
        Entities.DeleteObject(EmploymentSchedule)
        Entities.SaveChanges()
    End Sub

    ''' <summary>
    ''' This behaves like DeleteEmploymentScheduleDetailDays, but on the Temp day table.
    ''' </summary>
    Public Function DeleteTempEmploymentScheduleDetailDays(FamilyEmploymentScheduleDetailID As Integer) As Boolean
        Dim successful = True

        For Each itm As FamilyEmploymentScheduleDetailDayTemp In TempFamilyEmploymentSchedDetailDays(FamilyEmploymentScheduleDetailID)
            RemoveTempEmploymentScheduleDetailDay(itm)
        Next
        Try
            Entities.SaveChanges()
        Catch ex As Exception
            successful = False
        End Try
        Return successful

    End Function

    ''' <summary>
    ''' The Temp day row is attached through the Temp detail's collection, saved, and re-queried by
    ''' its generated ID.
    ''' </summary>
    Public Function AddTempFamilyEmploymentScheduleDetailDay(familyEmployment As FamilyEmploymentScheduleDetailTemp, EmploymentScheduleDay As FamilyEmploymentScheduleDetailDayTemp) As FamilyEmploymentScheduleDetailDayTemp
        familyEmployment.FamilyEmploymentScheduleDetailDaysTemp.Add(EmploymentScheduleDay)

        Entities.SaveChanges()

        Return (From fc In Entities.FamilyEmploymentScheduleDetailDaysTemp
                Where fc.ID = EmploymentScheduleDay.ID
                Select fc).FirstOrDefault
    End Function

    ''' <summary>
    ''' This takes the first ContactType with the given code. An unknown code gives Nothing from
    ''' FirstOrDefault, and reading .ID on it throws NullReferenceException.
    ''' </summary>
    Public Function GetCommIDByCode(CommCode As String) As Integer
        Return (From e In Entities.ContactTypes
                Where e.Code = CommCode
                Select e).FirstOrDefault.ID
    End Function

    ''' <summary>
    ''' This returns the object rights for both form names. When a family division is cached, every
    ''' flag is ANDed with the division check and the family data-restriction check for the matching
    ''' action.
    ''' </summary>
    Public Function ReturnSecurityRights() As Generic.Dictionary(Of String, SecurityRight)
        Dim objList As New List(Of String)
        objList.Add("FamilyEmploymentForm")
        objList.Add("FamilyEmploymentScheduleForm")
        ' The SecurityRight objects in this dictionary are changed in place by the loop below.
        Dim result = SecurityRepository.FindAllObjectRights(objList)

        For Each objRight In result
            ' A division ID of 0 skips the narrowing, so the plain object rights come back
            ' unchanged.
            If Me.familyDivisionID <> 0 Then
                ' Because And is used rather than AndAlso, all three checks are evaluated. For
                ' example, object CanView True, division View True and data restriction False
                ' gives CanView False.
                objRight.Value.CanView = objRight.Value.CanView And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "View") And SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, UserFamilyID)
                objRight.Value.CanAdd = objRight.Value.CanAdd And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Add") And SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)
                objRight.Value.CanEdit = objRight.Value.CanEdit And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Edit") And SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID)
                objRight.Value.CanDelete = objRight.Value.CanDelete And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete") And SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)
            End If
        Next

        Return result

    End Function

    ''' <summary>
    ''' This starts from the rights for FamilyEmploymentForm only, then narrows them by the data
    ''' restriction of the family that owns the schedule. No division check is applied here.
    ''' </summary>
    Public Function ReturnSecurityRights(ScheduleID As Integer?) As SecurityRight

        Dim result = SecurityRepository.FindObjectRights("FamilyEmploymentForm")

        Dim schedule = (From e In Entities.FamilyEmploymentSchedules.Include("FamilyEmployment")
                              Where e.ID = ScheduleID
                              Select e).FirstOrDefault

        ' This overwrites the instance's UserFamilyID, so a later ReturnSecurityRights() on the
        ' same repository uses this schedule's family.
        UserFamilyID = If(schedule IsNot Nothing, schedule.FamilyEmployment.FamilyID, 0)

        ' When the schedule is not found, UserFamilyID is 0 and the object rights are returned
        ' without any family narrowing.
        If UserFamilyID <> 0 Then
            Dim canView = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, UserFamilyID)
            Dim canAdd = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)
            Dim canEdit = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID)
            Dim canDelete = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)

            result.CanView = result.CanView And canView
            result.CanAdd = result.CanAdd And canAdd
            result.CanEdit = result.CanEdit And canEdit
            result.CanDelete = result.CanDelete And canDelete
        End If

        Return result


    End Function

    ''' <summary>
    ''' This is called only from the family-aware constructor, after the base constructor has
    ''' provided Entities.
    ''' </summary>
    Private Sub SetFamilyDivisionID(familyID As Integer)
        ' lets just cache the division of the family being edited
        Dim newfamily As Family = (From f In Entities.Families
                Where f.ID = familyID
                Select f).FirstOrDefault

        If newfamily IsNot Nothing Then
            Me.familyDivisionID = newfamily.DivisionID
        End If
    End Sub

    ''' <summary>
    ''' There is no null check. An unknown ID makes the InitializeDays call throw
    ''' NullReferenceException instead of returning Nothing.
    ''' </summary>
    Public Function FindScheduleDetail(scheduleDetailTempID As Integer) As FamilyEmploymentScheduleDetailTemp
        Dim scheduleDetailTemp = (From d In Entities.FamilyEmploymentScheduleDetailsTemp.Include("FamilyEmploymentScheduleDetailDaysTemp")
                             Where d.ID = scheduleDetailTempID
                             Select d).FirstOrDefault
        scheduleDetailTemp.InitializeDays()
        Return scheduleDetailTemp
    End Function

    ''' <summary>
    ''' This does the same work as FindScheduleDetail and carries the same NullReferenceException
    ''' for an unknown ID.
    ''' </summary>
    Public Function FamilyEmploymentScheduleDetailTemp(FamilyEmploymentScheduleDetailTempID As Integer) As FamilyEmploymentScheduleDetailTemp

        Dim result = (From d In Entities.FamilyEmploymentScheduleDetailsTemp.Include("FamilyEmploymentScheduleDetailDaysTemp")
        Where d.ID = FamilyEmploymentScheduleDetailTempID
        Select d).FirstOrDefault
        result.InitializeDays()
        Return result
    End Function

    ''' <summary>
    ''' Create a new, unsaved FamilyEmploymentScheduleDetailTemp instance
    ''' </summary>
    ''' <returns>A new, unsaved FamilyEmploymentScheduleDetailTemp instance</returns>
    Public Function NewDetail() As FamilyEmploymentScheduleDetailTemp

        ' Only CanAdd for ObjectName is checked. The instance is not added to the context, so it
        ' is persisted only when passed to a method such as CreateDetail.
        If Me.SecurityRepository.FindObjectRights(Me.ObjectName).CanAdd Then
            Return New FamilyEmploymentScheduleDetailTemp()
        Else
            Throw New CannotAddException(Me.CannotAddMessage)
        End If
    End Function

    ''' <summary>
    ''' This creates a new unsaved Temp detail that already points at the given schedule. It needs
    ''' CanAdd, just like the parameterless overload.
    ''' </summary>
    Public Function NewDetail(FamilyEmploymentScheduleID As Integer) As FamilyEmploymentScheduleDetailTemp
        If Me.SecurityRepository.FindObjectRights(Me.ObjectName).CanAdd Then
            Return New FamilyEmploymentScheduleDetailTemp With {.FamilyEmploymentScheduleID = FamilyEmploymentScheduleID}
        Else
            Throw New CannotAddException(Me.CannotAddMessage)
        End If
    End Function

    Public Function NewDetail(FamilyEmploymentScheduleID As Integer, paymentTypeCode As String) As FamilyEmploymentScheduleDetailTemp
        If Me.SecurityRepository.FindObjectRights(Me.ObjectName).CanAdd Then

            Dim paytype = (From c In Entities.PaymentTypes
                           Where c.Code = paymentTypeCode).FirstOrDefault

            Return New FamilyEmploymentScheduleDetailTemp With {.FamilyEmploymentScheduleID = FamilyEmploymentScheduleID}
        Else
            Throw New CannotAddException(Me.CannotAddMessage)
        End If
    End Function

    ''' <summary>
    ''' This removes the schedule only when it exists and its WeeklyHours is exactly 0. For example,
    ''' 0 deletes it and 12.5 keeps it. Unknown IDs are ignored.
    ''' </summary>
    Public Function ValidateSchedule(FamilyEmploymentScheduleID As Integer) As Integer
        Dim Schedule = FamilyEmploymentSchedule(FamilyEmploymentScheduleID)

        If Schedule IsNot Nothing Then
            If Schedule.WeeklyHours = 0 Then
                Me.RemoveEmploymentSchedule(Schedule)
            End If
        End If
    End Function

    ''' <summary>
    ''' Sunday through Saturday map to DayID 1 through 7. Each weekday flag decides whether a day
    ''' row for that ID should exist.
    ''' </summary>
    Private Sub SetDays(FamilyEmploymentScheduleDetailTemp As FamilyEmploymentScheduleDetailTemp)
        SetDay(FamilyEmploymentScheduleDetailTemp, 1, FamilyEmploymentScheduleDetailTemp.Sunday)
        SetDay(FamilyEmploymentScheduleDetailTemp, 2, FamilyEmploymentScheduleDetailTemp.Monday)
        SetDay(FamilyEmploymentScheduleDetailTemp, 3, FamilyEmploymentScheduleDetailTemp.Tuesday)
        SetDay(FamilyEmploymentScheduleDetailTemp, 4, FamilyEmploymentScheduleDetailTemp.Wednesday)
        SetDay(FamilyEmploymentScheduleDetailTemp, 5, FamilyEmploymentScheduleDetailTemp.Thursday)
        SetDay(FamilyEmploymentScheduleDetailTemp, 6, FamilyEmploymentScheduleDetailTemp.Friday)
        SetDay(FamilyEmploymentScheduleDetailTemp, 7, FamilyEmploymentScheduleDetailTemp.Saturday)
    End Sub

    ''' <summary>
    ''' Only the day rows reachable through the detail's collection are searched, so those rows must
    ''' be loaded for an existing day to be found. Nothing is saved here; the caller's SaveChanges
    ''' commits the changes.
    ''' </summary>
    Private Sub SetDay(FamilyEmploymentScheduleDetailTemp As FamilyEmploymentScheduleDetailTemp, dayID As Byte, selected As Boolean)
        Dim day = FamilyEmploymentScheduleDetailTemp.FamilyEmploymentScheduleDetailDaysTemp.Where(Function(d) d.DayID = dayID).FirstOrDefault

        ' A selected day with no row gets a new row linked to the detail. An unselected day with a
        ' row has that row marked for deletion. In the other two cases nothing changes.
        If selected Then
            If day Is Nothing Then
                day = New FamilyEmploymentScheduleDetailDayTemp
                day.FamilyEmploymentScheduleDetailTemp = FamilyEmploymentScheduleDetailTemp
                day.DayID = dayID
                ' The row is added to the FamilyEmploymentScheduleDetailDaysTemp set by name, in
                ' addition to the detail link set just above.
                Entities.AddObject("FamilyEmploymentScheduleDetailDaysTemp", day)
            End If
        Else
            If day IsNot Nothing Then
                Entities.DeleteObject(day)
            End If
        End If
    End Sub

    Public Function MoveToTemp(FamilyEmploymentScheduleID As Integer?) As String
        ' A DatabaseUtilities instance is created on the context's connection for each call. The
        ' procedure's result is returned as a string.
        Dim db As New DatabaseUtilities(Entities.Connection)
        Dim params(0) As SqlParameter
        params(0) = New SqlParameter("@criFamilyEmploymentScheduleID", FamilyEmploymentScheduleID)

        Return db.ExecuteProcedure("spTransferFamilyEmploymentScheduleToTemp", params)
    End Function


    ''' <summary>
    ''' The thirteen parameters are built in a fixed order. Their names must match the procedure's
    ''' parameters, and the weekday flags are passed as Byte values.
    ''' </summary>
    Public Function InsertToTemp(FamilyEmploymentScheduleID As Integer, Variable As Byte, StartTime As String, StopTime As String, Hours As Decimal, WeeklyHours As Decimal, Sunday As Byte, Monday As Byte, Tuesday As Byte, Wednesday As Byte, Thursday As Byte, Friday As Byte, Saturday As Byte) As String
        Dim db As New DatabaseUtilities(Entities.Connection)
        Dim params(12) As SqlParameter
        params(0) = New SqlParameter("@paramFamilyEmploymentScheduleID", FamilyEmploymentScheduleID)
        params(1) = New SqlParameter("@paramVariable", Variable)
        params(2) = New SqlParameter("@paramStartTime", StartTime)
        params(3) = New SqlParameter("@paramStopTime", StopTime)
        params(4) = New SqlParameter("@paramHours", Hours)
        params(5) = New SqlParameter("@paramWeeklyHours", WeeklyHours)
        params(6) = New SqlParameter("@paramSunday", Sunday)
        params(7) = New SqlParameter("@paramMonday", Monday)
        params(8) = New SqlParameter("@paramTuesday", Tuesday)
        params(9) = New SqlParameter("@paramWednesday", Wednesday)
        params(10) = New SqlParameter("@paramThursday", Thursday)
        params(11) = New SqlParameter("@paramFriday", Friday)
        params(12) = New SqlParameter("@paramSaturday", Saturday)

        ' The returned field is converted to Integer and then implicitly to the String return
        ' type. A returned value of 57 comes back as "57".
        Return CInt(db.ExecuteProcedureReturnField("sinsFamilyEmploymentScheduleDetail", params))
    End Function

    ''' <summary>
    ''' This has the same shape as InsertToTemp, but the first parameter is the detail ID, not the
    ''' schedule ID.
    ''' </summary>
    Public Function UpdateTemp(FamilyEmploymentScheduleDetailID As Integer, Variable As Byte, StartTime As String, StopTime As String, Hours As Decimal, WeeklyHours As Decimal, Sunday As Byte, Monday As Byte, Tuesday As Byte, Wednesday As Byte, Thursday As Byte, Friday As Byte, Saturday As Byte) As String
        Dim db As New DatabaseUtilities(Entities.Connection)
        Dim params(12) As SqlParameter
        params(0) = New SqlParameter("@paramFamilyEmploymentScheduleDetailID", FamilyEmploymentScheduleDetailID)
        params(1) = New SqlParameter("@paramVariable", Variable)
        params(2) = New SqlParameter("@paramStartTime", StartTime)
        params(3) = New SqlParameter("@paramStopTime", StopTime)
        params(4) = New SqlParameter("@paramHours", Hours)
        params(5) = New SqlParameter("@paramWeeklyHours", WeeklyHours)
        params(6) = New SqlParameter("@paramSunday", Sunday)
        params(7) = New SqlParameter("@paramMonday", Monday)
        params(8) = New SqlParameter("@paramTuesday", Tuesday)
        params(9) = New SqlParameter("@paramWednesday", Wednesday)
        params(10) = New SqlParameter("@paramThursday", Thursday)
        params(11) = New SqlParameter("@paramFriday", Friday)
        params(12) = New SqlParameter("@paramSaturday", Saturday)

        Return db.ExecuteProcedure("supdFamilyEmploymentScheduleDetail", params)
    End Function

    ''' <summary>
    ''' This passes the single detail ID to the delete procedure and returns the procedure's result
    ''' as a string.
    ''' </summary>
    Public Function DeleteTemp(FamilyEmploymentScheduleDetailID As Integer?) As String
        Dim db As New DatabaseUtilities(Entities.Connection)
        Dim params(0) As SqlParameter
        params(0) = New SqlParameter("@criFamilyEmploymentScheduleDetailID", FamilyEmploymentScheduleDetailID)

        Return db.ExecuteProcedure("sdelFamilyEmploymentScheduleDetail", params)
    End Function

    ''' <summary>
    ''' This needs CanDelete for ObjectName. The Temp day rows are deleted and saved one by one
    ''' before the detail itself is loaded and deleted.
    ''' </summary>
    Public Function DeleteDetail(FamilyEmploymentScheduleDetailID As Integer) As Boolean
        If SecurityRepository.FindObjectRights(ObjectName).CanDelete Then
            For Each itm As FamilyEmploymentScheduleDetailDayTemp In TempFamilyEmploymentSchedDetailDays(FamilyEmploymentScheduleDetailID)
                RemoveTempEmploymentScheduleDetailDay(itm)
            Next
            ' This lookup goes through InitializeDays, so an unknown ID throws
            ' NullReferenceException after the day rows have already been removed.
            Dim scheduleDetailTemp = FamilyEmploymentScheduleDetailTemp(FamilyEmploymentScheduleDetailID)
            Entities.DeleteObject(scheduleDetailTemp)
            ' SaveChanges returns a count, which is converted to Boolean. A count of 1 gives True
            ' and 0 gives False.
            Return Entities.SaveChanges()
        Else
            Throw New CannotDeleteException(CannotDeleteMessage)
        End If
    End Function

    ''' <summary>
    ''' Both IDs are nullable and are passed to the procedure as they are, alongside the schedule
    ''' ID.
    ''' </summary>
    Public Function ShowTemp(FamilyEmploymentScheduleID As Integer?, Temp As Integer?) As String
        Dim db As New DatabaseUtilities(Entities.Connection)
        Dim params(1) As SqlParameter
        params(0) = New SqlParameter("@criFamilyEmploymentScheduleID", FamilyEmploymentScheduleID)
        params(1) = New SqlParameter("@criTemp", Temp)

        Return db.ExecuteProcedure("sfrmFamilyEmploymentSchedule_subDetail", params)
    End Function

    ''' <summary>
    ''' This passes the schedule ID to the second transfer procedure and returns its result as a
    ''' string.
    ''' </summary>
    Public Function MoveFromTemp(FamilyEmploymentScheduleID As Integer?) As String
        Dim db As New DatabaseUtilities(Entities.Connection)
        Dim params(0) As SqlParameter
        params(0) = New SqlParameter("@criFamilyEmploymentScheduleID", FamilyEmploymentScheduleID)

        Return db.ExecuteProcedure("spTransferFamilyEmploymentScheduleFromTemp", params)
    End Function

End Class

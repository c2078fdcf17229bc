' Manages schedule detail rows held in the temporary table, along with the day rows that hang off
' each one. Every public read or write first runs the inherited security checks and throws
' ModelValidationException when one fails. Creating or updating a detail validates it, normalizes
' its times, syncs its seven weekday flags into day rows and saves twice, because the second save
' needs IDs that the first one assigns. Other helpers hand work to stored procedures and function
' imports. These cover moving a schedule between the live and temporary tables, generating
' details, looking up rate book entries and rate descriptions, and checking that times overlap.
' SetFamilyDivisionID is the shared setup step: it loads the schedule's division, family and
' provider into inherited fields, and the rights checks read those fields.
Imports System.Web
Imports System.Data.Entity.Core.Objects

Public Class ScheduleDetailTempRepository
    Inherits EntityListRepository(Of ScheduleDetailTemp)

    ''' <summary>
    ''' Validates a single temporary detail; it is also installed as primaryValidator, and its
    ''' message is the text thrown when validation fails.
    ''' </summary>
    Public ScheduleDetailTempValidations As ScheduleDetailTempValidator
    ''' <summary>
    ''' Validates a whole Schedule before MoveFromTemp hands it to the transfer procedure.
    ''' </summary>
    Public ScheduleDetailValidations As ScheduleDetailValidator
    Private ScheduleRepository As ScheduleRepository

    ''' <summary>
    ''' The optional scheduleID only primes the division, family and provider fields. With the
    ''' default 0, SetFamilyDivisionID normally finds no schedule and leaves those fields unchanged.
    ''' </summary>
    Sub New(ByRef EntityData As CAREEntities, Username As String, Optional scheduleID As Integer = 0)
        MyBase.New(EntityData, Username)
        ObjectName = "Schedule_subDetailEditForm"
        cannotAddMessage = "You do not have permission to add a new schedule detail record."
        cannotDeleteMessage = "You do not have permission to delete schedule detail records."
        CannotEditMessage = "You do not have permission to edit schedule detail records."
        cannotViewMessage = "You do not have permission to view schedule detail records."
        ' Obtained from CAREDataRepository and used by AdditionalScheduleDetailData and
        ' MoveFromTemp to load the parent schedule.
        ScheduleRepository = CAREDataRepository.ScheduleRepository(0)
        ' ObjectName must already be set here, because the custom-property validator is built with
        ' it.
        CustomPropertiesValidations = New CAREData.ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")
        Validators.Add(CustomPropertiesValidations)
        ScheduleDetailTempValidations = New ScheduleDetailTempValidator(Me)
        ScheduleDetailValidations = New ScheduleDetailValidator(Me)
        primaryValidator = ScheduleDetailTempValidations
        EntityGroup = "ScheduleDetailsTemp"
        ' Runs before Initialize, so the family-related fields are filled in before base
        ' initialization.
        SetFamilyDivisionID(scheduleID)
        Initialize()
    End Sub

    Public Overrides Function Create(ByVal record As ScheduleDetailTemp) As ScheduleDetailTemp
        ' The division check is worked out first, but it is only reported after HasAddRights
        ' passes. A user who lacks add rights therefore sees the general message, even if they are
        ' also outside the division.
        Dim hasRights As Boolean = True

        ' The family, division and provider fields are reloaded from this record's schedule, so
        ' every check below applies to the schedule being added to rather than to an earlier one.
        SetFamilyDivisionID(record.ScheduleID)
        If Not SecurityValidations.CheckDivisionRights(userID, familyDivisionID, "Add") Then
            hasRights = False
        End If

        If SecurityValidations.HasAddRights(cannotAddMessage, 0) Then
            If hasRights Then
                If SecurityValidations.CheckUserDataRestrictionRights(userID, "Add", 0, UserFamilyID) Then
                    If SecurityValidations.CheckUserDataRestrictionRights(userID, "Add", DataRestriction.Provider, UserProviderID) Then
                        If CustomPropertiesValidations.Validate(record) Then
                            If primaryValidator.Validate(record) Then
                                ' A start or stop time equal to midnight is replaced with Nothing,
                                ' so midnight is stored as "no time given".
                                record.FixTimes()
                                record.StartTime = If(record.StartTime = #12:00:00 AM#, Nothing, record.StartTime)
                                record.StopTime = If(record.StopTime = #12:00:00 AM#, Nothing, record.StopTime)
                                ' The record must be attached before SetDays, because the new day
                                ' rows point at it and are added to the same context.
                                Entities.ScheduleDetailsTemp.AddObject(record)
                                SetDays(record)
                                ' The first save assigns record.ID and the IDs of the new day
                                ' rows. Both are copied into the Source*ID fields and written by
                                ' the second save.
                                SaveChanges()
                                record.SourceScheduleDetailID = record.ID
                                UpdateDayIDs(record)
                                SaveChanges()
                                ' The record is re-read through Find so the caller gets its
                                ' related Schedule, Program, RateType and day rows loaded.
                                Return Find(record.ID)
                            Else
                                Throw New ModelValidation.ModelValidationException(ScheduleDetailTempValidations.message)
                            End If
                        Else
                            Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                        End If
                    Else
                        Throw New ModelValidation.ModelValidationException("You do not have permission to add data for this provider.")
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

    Public Overrides Function Delete(record As ScheduleDetailTemp) As Boolean
        ' Refreshes the division, family and provider fields from the record's schedule before
        ' handing off to the base Delete.
        SetFamilyDivisionID(record.ScheduleID)
        Return MyBase.Delete(record)
    End Function

    Public Overrides Function [New]() As ScheduleDetailTemp
        ' Only the general add right is checked here; the division, family and provider checks
        ' happen when the record is passed to Create.
        If SecurityValidations.HasAddRights(cannotAddMessage, 0) Then
            Return New ScheduleDetailTemp()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overloads Function [New](scheduleID As Integer) As ScheduleDetailTemp
        If SecurityValidations.HasAddRights(cannotAddMessage, 0) Then
            Return New ScheduleDetailTemp With {.ScheduleID = scheduleID}
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overloads Function [New](scheduleID As Integer, PaymentTypeCode As String) As ScheduleDetailTemp
        If SecurityValidations.HasAddRights(cannotAddMessage, 0) Then
            ' PaymentType is Nothing when no payment type has the given code.
            Return New ScheduleDetailTemp With {.ScheduleID = scheduleID, .PaymentType = (From c In Entities.PaymentTypes Where c.Code = PaymentTypeCode).FirstOrDefault}
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Follows the same check order and time normalization as Create. It differs in two ways: it
    ''' does not attach the record, and it leaves SourceScheduleDetailID alone.
    ''' </summary>
    Public Overrides Function Update(ByVal record As ScheduleDetailTemp) As ScheduleDetailTemp

        Dim hasRights As Boolean = True

        SetFamilyDivisionID(record.ScheduleID)
        If Not SecurityValidations.CheckDivisionRights(userID, familyDivisionID, "Edit") Then
            hasRights = False
        End If

        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            If hasRights Then
                If SecurityValidations.CheckUserDataRestrictionRights(userID, "Edit", 0, UserFamilyID) Then
                    If SecurityValidations.CheckUserDataRestrictionRights(userID, "Edit", 1, UserProviderID) Then
                        If CustomPropertiesValidations.Validate(record) Then
                            If primaryValidator.Validate(record) Then
                                record.FixTimes()
                                record.StartTime = If(record.StartTime = #12:00:00 AM#, Nothing, record.StartTime)
                                record.StopTime = If(record.StopTime = #12:00:00 AM#, Nothing, record.StopTime)
                                ' SetDays adds or deletes day rows so they match the weekday
                                ' flags. Any newly added rows get their IDs from the first save,
                                ' and UpdateDayIDs can only see them after that save.
                                SetDays(record)
                                Entities.SaveChanges()
                                UpdateDayIDs(record)
                                Entities.SaveChanges()
                                Return Find(record.ID)
                            Else
                                Throw New ModelValidation.ModelValidationException(ScheduleDetailTempValidations.message)
                            End If
                        Else
                            Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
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
    End Function

    Public Overrides Function Find(ByVal id As Integer) As ScheduleDetailTemp
        If SecurityValidations.HasViewRights(cannotViewMessage, 0) Then
            ' Eager-loads the schedule, its provider, the day rows, the program and the rate type
            ' in one query. No match returns Nothing without calling InitializeDays.
            Dim record As ScheduleDetailTemp = (From e In DirectCast(Entities.ScheduleDetailsTemp, ObjectQuery(Of ScheduleDetailTemp)).Include("Schedule").Include("Schedule.Provider").Include("ScheduleDetailDaysTemp").Include("Program").Include("RateType") Where e.ID = id Select e).FirstOrDefault
            If record IsNot Nothing Then
                record.InitializeDays()
            End If
            Return record
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function GetChildProgram(ScheduleID As Integer) As Integer
        ' Returns the first value produced by the ScheduleDetail_GetProgram function import for
        ' the schedule.
        Return (Entities.ScheduleDetail_GetProgram(ScheduleID)).FirstOrDefault
    End Function

    Public Overrides Function List(Optional scheduleID As Integer = 0) As List(Of ScheduleDetailTemp)
        If SecurityValidations.HasViewRights(cannotViewMessage, 0) Then
            ' Filters through the Schedule navigation property. With the default scheduleID of 0
            ' this normally returns an empty list.
            Return (From e In DirectCast(Entities.ScheduleDetailsTemp, ObjectQuery(Of ScheduleDetailTemp)).Include("Schedule").Include("ScheduleDetailDaysTemp").Include("Program").Include("RateType") Where e.Schedule.ID = scheduleID Select e).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Shared, so the query is compiled once per process on first use and then reused by every
    ''' repository instance and context passed in.
    ''' </summary>
    Private Shared listCompiled As Func(Of CAREEntities, Integer, String, IQueryable(Of ScheduleDetailTemp))

    Private Sub Compile_List()
        If listCompiled Is Nothing Then
            listCompiled = CompiledQuery.Compile(
                Function(ctx As CAREEntities, schedID As Integer, paymentTypeCode As String) _
                From e In ctx.ScheduleDetailsTemp.Include("ScheduleDetailDaysTemp").Include("Program").Include("RateType") Where e.ScheduleID = schedID _
                And e.PaymentType.Code = paymentTypeCode Order By e.ID, e.StartTime, e.StopTime
                        )
        End If
    End Sub

    Public Overloads Function List(ScheduleID As Integer, PaymentTypeCode As String) As List(Of ScheduleDetailTemp)
        If SecurityValidations.HasViewRights(cannotViewMessage, 0) Then
            Compile_List()
            ' The compiled delegate runs against this instance's context; ToList runs the query
            ' right away.
            Return listCompiled(Entities, ScheduleID, PaymentTypeCode).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Private Sub SetFamilyDivisionID(scheduleID As Integer)
        ' Loads Child.Family along with the schedule so the division can be read without another
        ' query.
        Dim schedule As Schedule = (From c In Entities.Schedules.Include("Child.Family") Where c.ID = scheduleID).FirstOrDefault
        ' If no schedule matches, the three fields keep whatever values they already had.
        If schedule IsNot Nothing Then
            familyDivisionID = schedule.Child.Family.DivisionID
            UserFamilyID = schedule.Child.FamilyID
            UserProviderID = schedule.ProviderID
        End If
    End Sub

    Public Function AutoUpdateAfterHours_WeekendOption() As Boolean
        Dim temp As New DatabaseUtilities(Entities.Connection)
        ' A missing option defaults to 0, which converts to False; a nonzero numeric value
        ' converts to True.
        Return Utilities.DefaultIfEmpty(temp.GetSystemOption("AutoUpdateEveningWeekend"), 0)
    End Function

    Public Function AutoGenerateSchedule(ScheduleID As Integer) As Integer
        ' After the procedure runs, the count covers every temporary detail of the schedule, not
        ' only the rows the procedure just generated.
        Entities.spGenerateAutoSchedule(ScheduleID, 0)
        Dim details = (From e In Entities.ScheduleDetailsTemp Where e.ScheduleID = ScheduleID)
        Return details.Count
    End Function

    Public Function AdditionalScheduleDetailData(ByVal scheduleID As Integer,
                                                 ByVal vacationSchedule As Boolean,
                                                 ByVal scheduleView As Integer) As DataTable
        Dim hasRights As Boolean = True
        Dim db As New DatabaseUtilities(Entities.Connection)
        ' Six parameters with indexes 0 to 5, matching the six criteria sent to
        ' sfrmScheduleDetail.
        Dim parameters(5) As SqlClient.SqlParameter
        ' ScheduleRepository.Find supplies the child and provider IDs sent to the procedure.
        Dim schedule As Schedule = ScheduleRepository.Find(scheduleID)

        parameters(0) = New SqlClient.SqlParameter("@criScheduleID", schedule.ID)
        parameters(1) = New SqlClient.SqlParameter("@criChildID", schedule.ChildID)
        parameters(2) = New SqlClient.SqlParameter("@criProviderID", schedule.ProviderID)
        parameters(3) = New SqlClient.SqlParameter("@criVacation", vacationSchedule)
        ' hasRights is never changed above, so @criTemp is always sent as True.
        parameters(4) = New SqlClient.SqlParameter("@criTemp", hasRights)
        parameters(5) = New SqlClient.SqlParameter("@criView", scheduleView)
        ' Only the first table of the returned data set is used.
        Return db.ExecuteProcedureReturnDataSet("sfrmScheduleDetail", parameters).Tables(0)

    End Function

    Public Function GetChildID(scheduleID As Integer) As Integer
        ' Returns 0 when the schedule does not exist, because FirstOrDefault on an Integer
        ' projection yields its default.
        Return (From e In Entities.Schedules Where e.ID = scheduleID Select e.ChildID).FirstOrDefault
    End Function

    Public Function GetEffectiveDate(ByVal scheduleId As Integer) As DateTime
        Dim schedule As Schedule = (From e In Entities.Schedules Where e.ID = scheduleId).FirstOrDefault
        Dim UseCurrentDate As Boolean = schedule.UseCurrentDate
        Dim StartDate As Date? = schedule.StartDate
        Dim StopDate As Date? = schedule.StopDate

        ' Priority order is current date if flagged, then StartDate, then StopDate, then today.
        ' For example, with UseCurrentDate False, no StartDate and a StopDate of 30 June, the
        ' result is 30 June.
        If UseCurrentDate Then
            Return Date.Today
        ElseIf StartDate IsNot Nothing Then
            Return StartDate
        ElseIf StopDate IsNot Nothing Then
            Return StopDate
        Else
            Return Date.Today
        End If
    End Function

    Public Function GetProviderID(scheduleID As Integer) As Integer
        ' Returns 0 when the schedule does not exist.
        Return (From e In Entities.Schedules Where e.ID = scheduleID Select e.ProviderID).FirstOrDefault
    End Function

    Public Function GetRMRDescription(ScheduleID As Integer)
        Dim providerID As Integer = GetProviderID(ScheduleID)
        Dim provider As Provider = (From e In Entities.Providers Where e.ID = providerID).FirstOrDefault
        Dim rmrList As New List(Of RMRDescription)
        Dim rmr As RMRDescription

        ' When the ProgramSource option is anything other than 2, one program for the whole
        ' schedule comes from ScheduleDetail_GetProgram. When it is 2, each distinct program on
        ' the schedule's temporary details is used.
        If CInt(Utilities.DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("ProgramSource"), 0)) <> 2 Then
            Dim programID As Nullable(Of Integer) = Entities.ScheduleDetail_GetProgram(ScheduleID).FirstOrDefault
            Dim program As Program = (From e In Entities.Programs Where e.ID = programID).FirstOrDefault
            If program IsNot Nothing Then
                ' A program flagged UseProviderRMR takes the provider's rate description instead
                ' of its own.
                If Not program.UseProviderRMR Then
                    rmr = (From e In Entities.RMRDescriptions Where e.ID = program.RMRDescriptionID).FirstOrDefault
                Else
                    rmr = (From e In Entities.RMRDescriptions Where e.ID = provider.RMRDescriptionID).FirstOrDefault
                End If
                ' At most one entry is added in this branch. If the lookup finds no description,
                ' the entry is Nothing.
                rmrList.Add(rmr)
            End If
        Else
            Dim details = List(ScheduleID)
            ' Repeated programs count once and missing ones are skipped. For example, details with
            ' programs 3, 3, 5 and none produce two entries, one for program 3 and one for program
            ' 5.
            Dim programIDList = (From e In details Select e.ProgramID).Distinct.ToList
            For Each progID In programIDList
                If progID IsNot Nothing Then
                    Dim program As Program = (From e In Entities.Programs Where e.ID = progID).FirstOrDefault
                    If program IsNot Nothing And Not program.UseProviderRMR Then
                        rmr = (From e In Entities.RMRDescriptions Where e.ID = program.RMRDescriptionID).FirstOrDefault
                    Else
                        ' Reached when the program flag asks for the provider's description, and
                        ' also when no program row was found.
                        rmr = (From e In Entities.RMRDescriptions Where e.ID = provider.RMRDescriptionID).FirstOrDefault
                    End If
                    rmrList.Add(rmr)
                End If
            Next
        End If

        Return rmrList
    End Function

    Public Function MoveFromTemp(ScheduleID As Integer?) As String
        Dim hasRights As Boolean = True
        Dim schedule As Schedule

        ' Loads division, family and provider for the target schedule so the division check below
        ' uses it.
        SetFamilyDivisionID(ScheduleID)
        If Not SecurityValidations.CheckDivisionRights(userID, familyDivisionID, "Edit") Then
            hasRights = False
        End If

        Dim Result As Integer = 0

        If SecurityValidations.HasEditRights(cannotEditMessage, 0) Then
            If hasRights Then
                schedule = ScheduleRepository.Find(scheduleID)
                Dim db As New DatabaseUtilities(Entities.Connection)
                Dim parameters(1) As SqlClient.SqlParameter
                ' The whole schedule is validated before transfer; a failure throws
                ' ScheduleDetailValidations.Message and nothing is moved.
                If ScheduleDetailValidations.Validate(schedule) Then
                    parameters(0) = New SqlClient.SqlParameter("@criScheduleID", ScheduleID)
                    parameters(1) = New SqlClient.SqlParameter("@criUserID", UserID)
                    ' The integer returned by spTransferScheduleFromTemp is passed back to the
                    ' caller as a string.
                    Result = db.ExecuteProcedure("spTransferScheduleFromTemp", parameters)
                Else
                    Throw New ModelValidation.ModelValidationException(ScheduleDetailValidations.Message)
                End If

                Return Result.ToString
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function MoveToTemp(ScheduleID As Integer?) As String
        ' Delegates straight to the TransferScheduleToTemp function import and returns its result.
        Return Entities.TransferScheduleToTemp(ScheduleID)
    End Function

    Public Function QuickPickScheduleRateBook(ScheduleID As Integer?, RateTypeID As Integer?, Payment As Boolean?,
                                              Weekend As Boolean?, Evening As Boolean?, SpecialNeeds As Boolean?,
                                              ProgramID As Integer?, PaymentTypeCode As String) As List(Of ScheduleRateBookItem)
        Dim schedule As Schedule = (From e In Entities.Schedules Where e.ID = ScheduleID).FirstOrDefault
        ' The child's age is measured at this effective date, so it follows GetEffectiveDate's
        ' priority order.
        Dim EffectiveDate As DateTime = GetEffectiveDate(ScheduleID)
        Dim ProviderID As Integer = schedule.ProviderID
        Dim ChildID As Integer = schedule.ChildID
        Dim BirthDate As Date = (From e In Entities.Children Where e.ID = ChildID Select ChildBirthDate = e.BirthDate).FirstOrDefault
        Dim Age As Single = Utilities.CalculateAge(BirthDate, EffectiveDate)
        ' Daily is True only when Payment is explicitly False. A Payment of Nothing makes the
        ' comparison Nothing, which IIf treats as False, so both True and Nothing give False.
        Dim Daily As Boolean = IIf(Payment = False, True, False)
        Dim IgnoreRateBookRateType As Integer = CInt(Utilities.DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("IgnoreRateBookRateType"), 0))
        Dim PaymentType As PaymentType = (From c In Entities.PaymentTypes Where c.Code = PaymentTypeCode).FirstOrDefault
        ' An unknown payment type code is sent as ID 0.
        Dim PaymentTypeId As Integer = If(PaymentType Is Nothing, 0, PaymentType.ID)
        Dim SiblingDiscount As Boolean = schedule.SiblingDiscount
        Dim BillingCategoryID As Integer
        ' Missing weekend, evening and special-needs flags are sent as False, and a missing
        ' billing category is sent as 0.
        Weekend = IIf(Weekend.HasValue, Weekend, False)
        Evening = IIf(Evening.HasValue, Evening, False)
        SpecialNeeds = IIf(SpecialNeeds.HasValue, SpecialNeeds, False)
        BillingCategoryID = IIf(schedule.BillingCategoryID.HasValue, schedule.BillingCategoryID, 0)
        ' Follows the same ProgramSource rule as GetRMRDescription: unless the option is 2, the
        ' caller's ProgramID is replaced by the schedule-level program.
        If CInt(Utilities.DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("ProgramSource"), 0)) <> 2 Then
            ProgramID = Entities.ScheduleDetail_GetProgram(ScheduleID).FirstOrDefault
        End If

        Return Entities.QuickPickScheduleRateBook(ProviderID, Daily, EffectiveDate, Age, RateTypeID,
                                                  PaymentTypeId, SiblingDiscount, Weekend, Evening,
                                                  SpecialNeeds, ProgramID, BillingCategoryID, IgnoreRateBookRateType).ToList

    End Function

    Private Sub SetDay(scheduleDetailTemp As ScheduleDetailTemp, dayID As Byte, selected As Boolean)
        ' At most one day row per DayID is considered; the first match is used.
        Dim day As ScheduleDetailDayTemp = (From d In scheduleDetailTemp.ScheduleDetailDaysTemp Where d.DayID = dayID).FirstOrDefault
        ' Adds a row only when the day is selected and missing, and deletes one only when it is
        ' unselected and present, so calling it again with the same flags changes nothing.
        If selected Then
            If day Is Nothing Then
                day = New ScheduleDetailDayTemp
                day.ScheduleDetail = scheduleDetailTemp
                day.DayID = dayID
                Entities.AddObject("ScheduleDetailDaysTemp", day)
            End If
        Else
            If day IsNot Nothing Then
                Entities.DeleteObject(day)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Day numbers run 1 for Sunday through 7 for Saturday. For example, with Monday set and no row
    ''' with DayID 2, a row with DayID 2 is added.
    ''' </summary>
    Private Sub SetDays(scheduleDetailTemp As ScheduleDetailTemp)
        SetDay(scheduleDetailTemp, 1, scheduleDetailTemp.Sunday)
        SetDay(scheduleDetailTemp, 2, scheduleDetailTemp.Monday)
        SetDay(scheduleDetailTemp, 3, scheduleDetailTemp.Tuesday)
        SetDay(scheduleDetailTemp, 4, scheduleDetailTemp.Wednesday)
        SetDay(scheduleDetailTemp, 5, scheduleDetailTemp.Thursday)
        SetDay(scheduleDetailTemp, 6, scheduleDetailTemp.Friday)
        SetDay(scheduleDetailTemp, 7, scheduleDetailTemp.Saturday)
    End Sub

    Public Sub UpdateDayIDs(ByVal record As ScheduleDetailTemp)
        ' Queries the database rather than the in-memory collection, so only saved day rows are
        ' included. Each row's SourceScheduleDetailDayID is set to its own ID, and the caller's
        ' next save writes this.
        Dim days As List(Of ScheduleDetailDayTemp) = (From e In Entities.ScheduleDetailDaysTemp Where e.ScheduleDetailID = record.ID Select e).ToList
        For Each day As ScheduleDetailDayTemp In days
            day.SourceScheduleDetailDayID = day.ID
        Next
    End Sub

    Public Function TimeOverlap(CurrRecord As ScheduleDetailTemp) As Boolean
        ' The times round-trip through strings. An empty time gives an empty string, which VB
        ' compares as equal to Nothing, so the value below becomes the default DateTime.
        Dim StartTime As String = CurrRecord.StartTime.ToString
        Dim StopTime As String = CurrRecord.StopTime.ToString
        Dim ScheduleId As Integer = CurrRecord.ScheduleID
        Dim CurrentScheduleDetailID As Integer = Utilities.DefaultIfEmpty(CurrRecord.ID, 0)
        Dim PaymentTypeID As Integer = CurrRecord.PaymentTypeID

        ' Only hour, minute and second are kept, on a fixed date of 1 January 1900, so the
        ' procedure compares time of day alone. For example, 7:30 AM on any date becomes
        ' 1900-01-01 07:30:00.
        Dim StartTime1 As DateTime = If(StartTime <> Nothing, New DateTime(1900, 1, 1, DateTime.Parse(StartTime).Hour, DateTime.Parse(StartTime).Minute, DateTime.Parse(StartTime).Second), Nothing)
        Dim StopTime1 As DateTime = If(StopTime <> Nothing, New DateTime(1900, 1, 1, DateTime.Parse(StopTime).Hour, DateTime.Parse(StopTime).Minute, DateTime.Parse(StopTime).Second), Nothing)

        Dim db As New DatabaseUtilities(Entities.Connection)
        ' The check runs only when the ValidateScheduleTimeOverlap option is 1 and the detail is
        ' not Variable. Otherwise no overlap is reported.
        If Utilities.DefaultIfEmpty(db.GetSystemOption("ValidateScheduleTimeOverlap"), 0) = 1 And CurrRecord.Variable = False Then
            ' The detail counts as overlapping when the procedure's first value is 1. The current
            ' detail's ID is passed so it can be left out of the comparison.
            Return Entities.Schedule_ValidateDaysTimeOverlap(ScheduleId, StartTime1, StopTime1,
                    CurrentScheduleDetailID, PaymentTypeID, CurrRecord.Saturday, CurrRecord.Sunday,
                    CurrRecord.Monday, CurrRecord.Tuesday, CurrRecord.Wednesday, CurrRecord.Thursday, CurrRecord.Friday).FirstOrDefault = 1
        End If
        Return False
    End Function

End Class

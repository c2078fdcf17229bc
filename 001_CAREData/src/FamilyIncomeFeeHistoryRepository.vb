' Reads, builds, secures and saves family income and fee history records, and works out the fees,
' food program eligibility and notices (NOAs) that follow from them. Reads go through the
' FamilyIncomeFeeHistory_Detail function import, whose rows are mapped into FamilyIncomeFeeHistory
' entity objects. Create and Update run a fixed chain of rights checks and validators, save, then
' call Find so the caller gets the record as the database now reports it. Most calculations call
' stored procedures through DatabaseUtilities on the context's connection, and many behaviours
' depend on system options read on each call with 0 as the fallback. familyDivisionID is shared
' state: each write path reloads it from the record's family before division rights are checked.
Imports System.Data.Entity.Core.EntityClient
Imports CAREData.ModelValidation

Partial Public Class FamilyIncomeFeeHistoryRepository
    Inherits EntityListRepository(Of FamilyIncomeFeeHistory)

    ''' <summary>
    ''' Record-level validator built in the constructor with this repository; it also becomes
    ''' PrimaryValidator, so Create and Update run it through that reference.
    ''' </summary>
    Public FamilyIncomeFeeHistoryValidations As FamilyIncomeFeeHistoryValidator

    Private Log As log4net.ILog
    ''' <summary>
    ''' Built once in the constructor and used by GenerateNOA both to start a FamilyNOA and to
    ''' create it, so NOAs pass through that repository's own checks.
    ''' </summary>
    Public FamilyNOARepository As FamilyNOARepository
    ''' <summary>
    ''' Left empty until FamilyFeeTypeRights or FamilyFeeScheduleRights first needs it, then reused
    ''' for later calls.
    ''' </summary>
    Public SecurityRightRepository As SecurityRightRepository

    ''' <summary>
    ''' familyID defaults to 0; it is kept as UserFamilyID and used to seed familyDivisionID, which
    ''' stays unchanged when no family has that ID.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional familyID As Integer = 0)
        MyBase.New(EntityData, Username)
        ' The shared CAREDataRepository comes first because the NOA repository, both validators
        ' and later the 8501 queue and security-right lookups are obtained from it.
        CareDataRepository = New CAREDataRepository(EntityData, Username)
        FamilyNOARepository = CareDataRepository.FamilyNOARepository(0)
        ObjectName = "FamilyIncomeFeeForm"

        CannotAddMessage = "You do not have permission to add a new family income/fee history record."
        CannotDeleteMessage = "You do not have permission to delete family income/fee history records."
        CannotEditMessage = "You do not have permission to edit family income/fee history records."
        CannotViewMessage = "You do not have permission to view family income/fee history records."

        ' The security validator is keyed by ObjectName, so ObjectName must be set before this
        ' line. The custom-properties validator is given a second form name here.
        SecurityValidations = New SecurityValidator(CareDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New CustomPropertiesValidator(CareDataRepository, ObjectName, "FamilyParentInformationForm")

        ' Both validators go into the base Validators collection; Create and Update also call them
        ' directly, in their own order.
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)

        FamilyIncomeFeeHistoryValidations = New FamilyIncomeFeeHistoryValidator(Me)
        PrimaryValidator = FamilyIncomeFeeHistoryValidations
        EntityGroup = "FamilyIncomeFeeHistories"
        UserFamilyID = familyID
        ' Runs before Initialize, so the division is already known when the base setup runs.
        SetFamilyDivisionID(familyID)
        Initialize()
    End Sub

    ''' <summary>
    ''' Throws ModelValidationException with the security summary when view rights are missing, and
    ''' returns Nothing when no record has the ID.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As FamilyIncomeFeeHistory
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' This tracked query only supplies FamilyID for the detail call below; the returned
            ' object is built from the detail row instead.
            Dim rec = Entities.FamilyIncomeFeeHistories.Include("Family").FirstOrDefault(Function(e) e.ID = id)
            If rec Is Nothing Then Return Nothing
            ' The detail function takes the family, a null second argument and the record ID, and
            ' the first row is taken as the record's full detail.
            Dim resultList = Entities.FamilyIncomeFeeHistory_Detail(rec.FamilyID, Nothing, id)
            Dim feeHistRec As FamilyIncomeFeeHistoryItem = resultList.FirstOrDefault()

            ' A fresh instance is filled field by field so that it can be matched against the
            ' context by key and then attached or swapped for the tracked copy.
            Dim fifhr As New FamilyIncomeFeeHistory

            fifhr.EffectiveDate = feeHistRec.EffectiveDate
            fifhr.EntryDate = feeHistRec.EntryDate
            fifhr.EntryUserID = feeHistRec.EntryUserID
            fifhr.FamilyFeeEffectiveDate = feeHistRec.FamilyFeeEffectiveDate
            fifhr.FamilyID = feeHistRec.FamilyID
            fifhr.FoodProgramCertDate = feeHistRec.FoodProgramCertDate
            fifhr.FoodProgramIncomeTotal = feeHistRec.FoodProgramIncomeTotal
            fifhr.FoodProgramSize = feeHistRec.FoodProgramSize
            fifhr.ID = feeHistRec.ID
            fifhr.IncomeAssessment = feeHistRec.IncomeAssessment
            fifhr.IncomeTotal = feeHistRec.IncomeTotal
            fifhr.Percentile = feeHistRec.Percentile
            fifhr.Rank = feeHistRec.Rank
            fifhr.Size = feeHistRec.Size
            fifhr.UpdateDate = feeHistRec.UpdateDate
            fifhr.UpdateUserID = feeHistRec.UpdateUserID
            fifhr.WaiveFee = feeHistRec.WaiveFee
            fifhr.WaiveFoodProgramEligibility = feeHistRec.WaiveFoodProgramEligibility

            'DEVNOTE: Getting the object state manager did work, but .cleardependent object state manager did not
            Dim ose As System.Data.Entity.Core.Objects.ObjectStateEntry = Nothing
            Dim attachDependents As Boolean = False
            ' The entity key is built from the copied ID, so the lookup finds any instance already
            ' tracked for this record, such as the one loaded by the query above.
            If (Entities.ObjectStateManager.TryGetObjectStateEntry(Entities.CreateEntityKey("CAREEntities.FamilyIncomeFeeHistories", fifhr), ose)) Then
                'if the record is found in the cache and it is an update record, only then do we clear dependents
                'if we're clearing depdendents unconditionally, as it stands here, we'll need to refetch those 
                attachDependents = ose.State = System.Data.Entity.EntityState.Modified
                ' The tracked instance replaces the copy, so the field values copied above are
                ' dropped in this branch and the caller sees the tracked values.
                fifhr = ose.Entity
            Else
                'if the record is not cached yet, we need to ensure that we attach it
                attachDependents = True
            End If

            ' Attaches whichever instance is now in fifhr: the fresh copy when nothing was
            ' tracked, or the tracked instance when its state was Modified.
            If attachDependents Then Entities.AttachTo("CAREEntities.FamilyIncomeFeeHistories", fifhr)

            ' These two fields are set after the attach-or-swap step, so they land on the instance
            ' that is actually returned in both branches.
            fifhr.FoodProgramEligibilityStatus = feeHistRec.FoodProgramEligibilityStatus
            fifhr.TANF = feeHistRec.TANF
            Return fifhr
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' id defaults to 0 (Nothing for an Integer) and is passed both to the 8501 queue list and as
    ''' the first argument of the detail function.
    ''' </summary>
    Public Overrides Function List(Optional id As Integer = Nothing) As List(Of FamilyIncomeFeeHistory)
        'GET THE MOST RECENT 8501 EFFECTIVE DATE
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then

            ' Stays at Date.MinValue when the queue has no entries, which the lock test below
            ' treats as no lock at all.
            Dim maxQueueEffectiveDate As Date

            Dim fq = CareDataRepository._8501QueueRepository().List(id)
            If fq.Count > 0 Then
                ' Entries with no effective date count as the default date in GetValueOrDefault,
                ' so they can only win the Max when every entry lacks a date.
                maxQueueEffectiveDate = fq.Max(Function(e) e.EffectiveDate).GetValueOrDefault()
                maxQueueEffectiveDate = ReplaceValue(maxQueueEffectiveDate, New Date(), Nothing)

            End If

            Dim results As List(Of FamilyIncomeFeeHistory)

            ' The detail function is called with a null second argument and record ID 0, unlike
            ' the single-record form used by Find.
            Dim resultList As List(Of FamilyIncomeFeeHistoryItem) = Entities.FamilyIncomeFeeHistory_Detail(id, Nothing, 0).ToList()
            Dim fifhrs As New List(Of FamilyIncomeFeeHistory)

            ' Each detail row becomes a new FamilyIncomeFeeHistory that is not attached to the
            ' context. The fee, size and lock fields are included here but not in Find.
            Dim fifhrList As List(Of FamilyIncomeFeeHistory) = resultList.ConvertAll(
                Function(e) New FamilyIncomeFeeHistory With {
                .EffectiveDate = e.EffectiveDate,
                .EntryDate = e.EntryDate,
                .EntryUserID = e.EntryUserID,
                .FamilyFeeEffectiveDate = e.FamilyFeeEffectiveDate,
                .FamilyID = e.FamilyID,
                .FoodProgramCertDate = e.FoodProgramCertDate,
                .FoodProgramEligibilityStatus = e.FoodProgramEligibilityStatus,
                .FoodProgramIncomeTotal = e.FoodProgramIncomeTotal,
                .FoodProgramSize = e.FoodProgramSize,
                .ID = e.ID,
                .IncomeAssessment = e.IncomeAssessment,
                .FullTimeFee = e.FullTimeFee,
                .PartTimeFee = e.PartTimeFee,
                .IncomeTotal = e.IncomeTotal,
                .Percentile = e.Percentile,
                .Rank = e.Rank,
                .Size = e.Size,
                .Report801Aand801BSize = e.Report801Aand801BSize,
                .TANF = e.TANF,
                .UpdateDate = e.UpdateDate,
                .UpdateUserID = e.UpdateUserID,
                .WaiveFee = e.WaiveFee,
                .WaiveFoodProgramEligibility = e.WaiveFoodProgramEligibility,
                .IsLockedBy8501 = (e.EffectiveDate <= maxQueueEffectiveDate And maxQueueEffectiveDate <> Date.MinValue)
                }
                 )

            ' Newest effective date comes first in the returned list.
            results = fifhrList.OrderByDescending(Function(e) e.EffectiveDate).ToList()
            Return results
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Starts from the base blank record and marks it as an initial state-median record before
    ''' filling in the dates.
    ''' </summary>
    Public Overrides Function [New]() As FamilyIncomeFeeHistory
        Dim rec As FamilyIncomeFeeHistory = MyBase.[New]()
        rec.InitialStateMedian = True

        ' When the current-date option is off, all three dates are cleared instead, leaving them
        ' for the user to enter.
        If IncomeEffectiveDateToCurrDateOpt() Then
            Dim day As Integer = GetIncomeFeeEffectiveDateDays()
            ' The configured number of days is added to today, then one month is added. Only the
            ' year and month of the result are used below.
            Dim newDate As DateTime = DateAdd(DateInterval.Month, 1, DateAdd(DateInterval.Day, day, Date.Today))

            rec.EffectiveDate = Date.Today
            rec.FoodProgramCertDate = Date.Today

            ' For example, with 10 days configured, if today plus 10 days falls on the 20th of a
            ' month, the fee date becomes the 1st of the month after that. A date landing exactly
            ' on a 1st still moves to the next month's 1st.
            If day <= 0 Then
                rec.FamilyFeeEffectiveDate = Date.Today
            Else
                'SFS8361 11/19/2015 Set FamilyFeeEffectiveDate to SFS8367 calced date
                rec.FamilyFeeEffectiveDate = New Date(newDate.Year, newDate.Month, 1)
            End If
        Else
            rec.EffectiveDate = Nothing
            rec.FamilyFeeEffectiveDate = Nothing
            rec.FoodProgramCertDate = Nothing
        End If

        Return rec
    End Function

    Public Overrides Function Update(record As FamilyIncomeFeeHistory) As FamilyIncomeFeeHistory
        'DEVNOTE: There is a check somewhere in the zSpecifics code that prevents models from being passed to downstream BLL code
        'the following is a dodgy way of getting around that check so that we can use models when calling downstream code
        Dim model As New Object()
        ' Holding the record in an Object variable makes the member accesses on model below
        ' late-bound, so they are resolved at run time against the record's actual type.
        model = record

        ' The creation validator is also added to Validators, but the decision below uses its own
        ' Validate result and Message directly.
        Dim vr As New FamilyIncomeFeeCreationValidator(Me)
        Validators.Add(vr)

        Dim hasDivisionRights = True

        ' Must run before CheckDivisionRights, which reads familyDivisionID. If the family is not
        ' found, the value left by an earlier call is used.
        SetFamilyDivisionID(record.FamilyID)

        If Not SecurityValidations.CheckDivisionRights(Me.UserID,
                                MyBase.familyDivisionID, "Edit") Then hasDivisionRights = False


        ' The order of the checks decides which message the caller gets: edit rights, then
        ' division, then per-user data restriction for the family, then custom properties, the
        ' primary validator and the creation validator. The first failure throws a
        ' ModelValidationException.
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            If hasDivisionRights Then
                If SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, "Edit", 0, record.FamilyID) Then

                    If CustomPropertiesValidations.Validate(model) Then
                        If PrimaryValidator.Validate(record) Then
                            If vr.Validate(record) Then
                                ' The audit fields are set only if the runtime type exposes them,
                                ' so a type without them is still saved without error.
                                If model.GetType.GetProperty("UpdateUserID") IsNot Nothing Then
                                    model.UpdateUserID = UserID
                                End If

                                If model.GetType.GetProperty("UpdateDate") IsNot Nothing Then
                                    model.UpdateDate = System.DateTime.Now
                                End If

                                SaveChanges()
                                ' Re-reads the saved record through Find, so the caller gets the
                                ' detail-function values and the same view-rights check as any
                                ' read.
                                Return Find(CInt(model.ID))
                            Else
                                Throw New ModelValidationException(vr.Message)
                            End If
                        Else
                            Throw New ModelValidationException(Me.UpdateExceptionMessage)
                        End If
                    Else
                        Throw New ModelValidationException(Me.CustomPropertiesValidations.ErrorSummary)

                    End If

                Else
                    Throw New ModelValidationException("You do not have permission to edit data for this family.")
                End If

            Else
                Throw New ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function Delete(record As FamilyIncomeFeeHistory) As Boolean
        ' Refreshes familyDivisionID from the record's family before the base delete runs.
        SetFamilyDivisionID(record.FamilyID)
        Return MyBase.Delete(record)
    End Function

    ''' <summary>
    ''' Mirrors Update, with Add rights and the entry audit fields instead of the update ones. The
    ''' record is also added to the context before saving.
    ''' </summary>
    Public Overrides Function Create(record As FamilyIncomeFeeHistory) As FamilyIncomeFeeHistory
        'DEVNOTE: There is a check somewhere in the zSpecifics code that prevents models from being passed to downstream BLL code
        'the following is a dodgy way of getting around that check so that we can use models when calling downstream code
        Dim model As New Object()
        model = record
        Dim vr As New FamilyIncomeFeeCreationValidator(Me)
        Validators.Add(vr)

        Dim hasDivisionRights = True

        SetFamilyDivisionID(record.FamilyID)

        If Not SecurityValidations.CheckDivisionRights(Me.UserID,
                                familyDivisionID, "Add") Then hasDivisionRights = False

        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            If hasDivisionRights Then
                If SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, "Add", 0, record.FamilyID) Then

                    If CustomPropertiesValidations.Validate(model) Then
                        If PrimaryValidator.Validate(record) Then
                            If vr.Validate(record) Then
                                If model.GetType.GetProperty("EntryUserID") IsNot Nothing Then
                                    model.EntryUserID = UserID
                                End If

                                If model.GetType.GetProperty("EntryDate") IsNot Nothing Then
                                    model.EntryDate = System.DateTime.Now
                                End If

                                ' The record is added to the context only after every check and
                                ' validator has passed, so a failed check leaves nothing pending
                                ' for the save.
                                Entities.AddToFamilyIncomeFeeHistories(model)
                                SaveChanges()
                                Return Find(CInt(model.ID))
                            Else
                                Throw New ModelValidationException(vr.Message)
                            End If
                        Else
                            Throw New ModelValidationException(CreateExceptionMessage)
                        End If
                    Else
                        Throw New ModelValidationException(Me.CustomPropertiesValidations.ErrorSummary)
                    End If

                Else
                    Throw New ModelValidationException("You do not have permission to add data for this family.")
                End If

            Else
                Throw New ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Only overwrites familyDivisionID when the family exists; an unknown or 0 ID keeps the
    ''' previous value.
    ''' </summary>
    Private Sub SetFamilyDivisionID(ByVal familyID As Integer)
        Dim fifhf = Entities.Families.FirstOrDefault(Function(f) f.ID = familyID)

        If fifhf IsNot Nothing Then MyBase.familyDivisionID = fifhf.DivisionID
    End Sub

    ''' <summary>
    ''' Returns an empty FamilyFee, with no stored-procedure fee lookup, when IncomeAssessment is 2.
    ''' Otherwise the fee schedule is resolved first, and its ID is fed into spGetFamilyFee with the
    ''' family, fee effective date, size and computed income total.
    ''' </summary>
    Public Function CalculateFamilyFee(ByVal familyIncomeFeeHistory As FamilyIncomeFeeHistory,
                                          Optional ByVal familyFeeSize As Integer = 0, Optional ByVal temp As Boolean = True) As FamilyFee
        Dim famIncFeeHist As FamilyIncomeFeeHistory = familyIncomeFeeHistory

        ' Income is recalculated from the stored income entries by the record ID, not taken from
        ' the record's own IncomeTotal field.
        Dim ifhTotalResult As FamilyIncomeTotals = GetFamilyIncomeTotals(famIncFeeHist.ID)

        'Set Up Variables
        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        Dim useWaiverForIncomeSource As Boolean = DefaultIfEmpty(DatabaseUtilities.GetSystemOption("SetWaiveFeeForIncomeEntryBasedOnIncomeSource"), False)
        ' A nonzero first value from RequeryWaiveFee counts as having an income source that calls
        ' for a zero fee. This query runs even when the fee lookup is skipped.
        Dim hasZeroFeeIncomeSource As Boolean = Entities.RequeryWaiveFee(famIncFeeHist.ID).FirstOrDefault().Value <> 0

        Dim d As Date = CDate(DefaultIfEmpty(famIncFeeHist.FamilyFeeScheduleDate, "1/1/1900"))
        Dim familyFeeEffDate As Date? = famIncFeeHist.FamilyFeeEffectiveDate

        'Get Schedule Sets Up the Query
        Dim getSchedulePrams(1) As SqlClient.SqlParameter
        Dim scheduleID As Integer = 0
        Dim prams(4) As SqlClient.SqlParameter
        Dim fee As New FamilyFee

        If famIncFeeHist.IncomeAssessment <> 2 Then
            getSchedulePrams(0) = New SqlClient.SqlParameter("@criFamilyID", famIncFeeHist.FamilyID)
            getSchedulePrams(1) = New SqlClient.SqlParameter("@criEffectiveDate", familyFeeEffDate)

            ' Same procedure and arguments as FamilyFeeScheduleDescription, so both give the same
            ' schedule ID for a family and date.
            scheduleID = DatabaseUtilities.ExecuteProcedureReturnField("sfrmFamilyIncomeFee_GetFamilyFeeSchedule", getSchedulePrams)

            'Get Family Fee Sets Up the Query
            prams(0) = New SqlClient.SqlParameter("@criFamilyID", famIncFeeHist.FamilyID)
            prams(1) = New SqlClient.SqlParameter("@criEffectiveDate", familyFeeEffDate)
            ' An explicit familyFeeSize above 0 wins. Otherwise the record's Size is used, or 0
            ' when it is empty. For example, passing 3 sends 3 even if Size is 4, and passing 0
            ' with Size 4 sends 4.
            prams(2) = New SqlClient.SqlParameter("@criSize", IIf(familyFeeSize > 0, familyFeeSize, IIf(famIncFeeHist.Size Is Nothing, 0, famIncFeeHist.Size)))
            prams(3) = New SqlClient.SqlParameter("@criIncome", ifhTotalResult.IncomeTotal)
            prams(4) = New SqlClient.SqlParameter("@criFamilyFeeDescriptionID", scheduleID)

            Dim dataSet = DatabaseUtilities.ExecuteProcedureReturnDataSet("spGetFamilyFee", prams)

            'Set Up the Return Object
            If dataSet.Tables(0).Rows.Count > 0 Then
                ' Only the first row is read. Missing fee values become -1, and missing rank and
                ' percentile become 0. With no rows at all, these four fields keep their defaults.
                fee.FTFee = DefaultIfEmpty(dataSet.Tables(0).Rows(0)("FTFee"), -1D)
                fee.PTFee = DefaultIfEmpty(dataSet.Tables(0).Rows(0)("PTFee"), -1D)
                fee.Rank = DefaultIfEmpty(dataSet.Tables(0).Rows(0)("Rank"), 0)
                fee.Percentile = DefaultIfEmpty(dataSet.Tables(0).Rows(0)("Percentile"), 0D)
            End If

            fee.IncomeTotal = DefaultIfEmpty(ifhTotalResult.IncomeTotal, 0D)
            fee.TANF = famIncFeeHist.TANF

            'Waive Fee
            If Not famIncFeeHist.WaiveFee Then
                If useWaiverForIncomeSource Then
                    If hasZeroFeeIncomeSource Then
                        fee.WaiveFee = True
                    Else
                        fee.WaiveFee = False
                    End If
                End If
            Else
                fee.WaiveFee = True
            End If

        End If

        Return fee
    End Function

    ''' <summary>
    ''' Unlike CalculateFamilyFee, the size is passed exactly as given, with no fallback to the
    ''' record's FoodProgramSize, so the default of 0 is sent as 0.
    ''' </summary>
    Public Function CalculateFoodProgramEligibility(ByVal FamilyIncomeFeeHistory As FamilyIncomeFeeHistory,
                                Optional ByVal foodProgSize As Integer = 0, Optional ByVal temp As Boolean = True) As FoodProgramEligibility

        Dim famIncFeeHist As FamilyIncomeFeeHistory = FamilyIncomeFeeHistory

        Dim ifhTotalResult As FamilyIncomeTotals = GetFamilyIncomeTotals(famIncFeeHist.ID)

        'Set Up Variables
        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        Dim prams(5) As SqlClient.SqlParameter

        ' An empty certification date is sent as a fixed 1/1/1900 fallback, so the procedure
        ' always receives a date.
        Dim FoodProgramCertDate As Date = IIf(famIncFeeHist.FoodProgramCertDate Is Nothing, "1/1/1900", famIncFeeHist.FoodProgramCertDate)
        Dim ProgramSize As Integer = foodProgSize
        ' The food-program income total is sent as a string value; the same nullable total is also
        ' copied to the result below.
        Dim FoodIncomeTotal As String = ifhTotalResult.FoodIncomeTotal.Value
        Dim WaiveFoodProgramEligibility As Boolean = famIncFeeHist.WaiveFoodProgramEligibility

        prams(0) = New SqlClient.SqlParameter("@criIncomeFeeID", famIncFeeHist.ID)
        prams(1) = New SqlClient.SqlParameter("@criFoodProgramCertDate", FoodProgramCertDate)
        prams(2) = New SqlClient.SqlParameter("@criFoodProgramSize", ProgramSize)
        prams(3) = New SqlClient.SqlParameter("@criFoodProgramIncomeTotal", FoodIncomeTotal)
        ' temp is passed through to the procedure here, while CalculateFamilyFee takes a temp
        ' argument but does not send it.
        prams(4) = New SqlClient.SqlParameter("@criTemp", temp)
        prams(5) = New SqlClient.SqlParameter("@criWaiveFoodProgramEligibility", WaiveFoodProgramEligibility)

        ' Only the Eligibility field of the procedure's result is read; it becomes the Eligibility
        ' of the returned object.
        Dim result = DatabaseUtilities.ExecuteProcedureReturnField("sfrmFamilyIncomeFee_FoodProgramEligibility", "Eligibility", prams)

        'Popluate Return Object
        Dim fooProgElig As New FoodProgramEligibility

        fooProgElig.Eligibility = result
        fooProgElig.IncomeTotal = ifhTotalResult.FoodIncomeTotal


        Return fooProgElig
    End Function

    Public Function CountyCELinsFamilyIncomeFeeHistory(FamilyID As Integer,
                                                    EffectiveDate As Date?, FamilySize As Integer, IncomeTotal As Decimal) As Integer
        ' The function import's first value is converted with Convert.ToInt32; the date goes
        ' through ReplaceValue first, in the same way as in List.
        Return Convert.ToInt32(Entities.CountyCELinsFamilyIncomeFeeHistory(FamilyID, ReplaceValue(EffectiveDate, New Date(), Nothing), FamilySize, IncomeTotal).FirstOrDefault().Value)
    End Function

    ''' <summary>
    ''' Looks up the current user's group and returns that group's rights on the family fee type. If
    ''' the user is not found, group stays Nothing, and the failure from group.Name is swallowed by
    ''' the empty Catch, returning a blank SecurityRight.
    ''' </summary>
    Public Function FamilyFeeTypeRights() As SecurityRight
        If SecurityRightRepository Is Nothing Then SecurityRightRepository = CareDataRepository.SecurityRightRepository()

        Dim user = Entities.Users.FirstOrDefault(Function(e) e.ID = UserID)
        Dim group As Group
        Dim rights = New SecurityRight()

        If user IsNot Nothing Then group = Entities.Groups.FirstOrDefault(Function(e) e.ID = user.GroupID)

        Try
            rights = SecurityRightRepository.FindByGroup("frmFamilyIncomeFee_FamilyFeeType", group.Name)
        Catch
        End Try

        Return rights
    End Function

    ''' <summary>
    ''' Same lookup as FamilyFeeTypeRights, keyed to the family fee schedule instead, with the same
    ''' blank result when the user, group or right cannot be found.
    ''' </summary>
    Public Function FamilyFeeScheduleRights() As SecurityRight
        If SecurityRightRepository Is Nothing Then SecurityRightRepository = CareDataRepository.SecurityRightRepository()

        Dim user = Entities.Users.FirstOrDefault(Function(e) e.ID = UserID)
        Dim group As Group
        Dim rights = New SecurityRight()

        If user IsNot Nothing Then group = Entities.Groups.FirstOrDefault(Function(e) e.ID = user.GroupID)

        Try
            rights = SecurityRightRepository.FindByGroup("frmFamilyIncomeFee_FamilyFeeSchedule", group.Name)
        Catch
        End Try

        Return rights
    End Function

    ''' <summary>
    ''' Calls the same schedule procedure as CalculateFamilyFee on its own, returning the raw field
    ''' value converted to Integer on return.
    ''' </summary>
    Public Function FamilyFeeScheduleDescription(FamilyID As Integer,
                            EffectiveDate As Date?) As Integer

        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        Dim prams(1) As SqlClient.SqlParameter

        prams(0) = New SqlClient.SqlParameter("@criFamilyID", FamilyID)
        prams(1) = New SqlClient.SqlParameter("@criEffectiveDate", DefaultIfEmpty(EffectiveDate, DBNull.Value))

        Dim result = DatabaseUtilities.ExecuteProcedureReturnField("sfrmFamilyIncomeFee_GetFamilyFeeSchedule", prams)

        Return result
    End Function

    ''' <summary>
    ''' Resolves the schedule through the entity function import instead of the ADO procedure used
    ''' by FamilyFeeScheduleDescription.
    ''' </summary>
    Public Function GetFamilyFeeSchedule(FamilyID As Integer,
                            EffectiveDate As Date) As Integer
        Return CInt(Entities.GetFamilyFeeSchedule(FamilyID, EffectiveDate).FirstOrDefault())
    End Function

    ''' <summary>
    ''' Reads both totals from the first row of the income-total procedure, with 0 for null columns.
    ''' With no rows, the returned object keeps its unset defaults.
    ''' </summary>
    Private Function GetFamilyIncomeTotals(ByVal FamilyIncomeFeeHistoryID As Integer,
                                           Optional ByVal temp As Boolean = False) As FamilyIncomeTotals

        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        Dim prams(0) As SqlClient.SqlParameter

        Dim ds As DataSet

        Dim toReturn As New FamilyIncomeTotals

        prams(0) = New SqlClient.SqlParameter("@criIncomeFeeID", FamilyIncomeFeeHistoryID)

        ds = DatabaseUtilities.ExecuteProcedureReturnDataSet("sfrmFamilyIncomeFee_IncomeTotal", prams)
        If ds.Tables(0).Rows.Count > 0 Then
            toReturn.IncomeTotal = DefaultIfEmpty(ds.Tables(0).Rows(0)("IncomeTotal"), 0D)
            toReturn.FoodIncomeTotal = DefaultIfEmpty(ds.Tables(0).Rows(0)("FoodProgramIncomeTotal"), 0D)
        End If
        Return toReturn
    End Function


    Public Function GetPriorIncome(parentId As Integer, EffectiveDate As DateTime) As PriorIncomeItem
        Dim a = Entities.GetPriorIncome(parentId, EffectiveDate)
        Return a.FirstOrDefault()
    End Function

    ''' <summary>
    ''' Read by New to push the family fee effective date forward; 0 or less keeps it at today.
    ''' </summary>
    Public Function GetIncomeFeeEffectiveDateDays() As Integer
        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        Dim result = DefaultIfEmpty(DatabaseUtilities.GetSystemOption("IncomeFeeEffectiveDateDays"), 0)

        Return CInt(result)
    End Function

    ''' <summary>
    ''' Each of these option readers queries the system option again on every call, with 0 when the
    ''' option is empty, so changes take effect without restarting.
    ''' </summary>
    Public Function GetMaxStateMedianFamilyIncomePercentage() As Integer
        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        Dim result = DefaultIfEmpty(DatabaseUtilities.GetSystemOption("MaxStateMedianFamilyIncomePercentage"), 0)

        Return CInt(result)
    End Function

    Public Function GetIncomeExceedsMaxPercent(IncomeFeeID As Integer) As FamilyIncomeExceedsMaxPercent_Result
        Dim fifh = Entities.FamilyIncomeExceedsMaxPercent(IncomeFeeID)
        Return fifh.FirstOrDefault()
    End Function

    Public Function GetFamilyIncomeExceedsMaxPercentNotification() As Integer
        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        Dim result = DefaultIfEmpty(DatabaseUtilities.GetSystemOption("FamilyIncomeExceedsMaxPercentNotification"), 0)

        Return CInt(result)
    End Function
    Public Function GetFamilyIncomeExceedsMaxPercentNotificationRecert() As Integer
        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        Dim result = DefaultIfEmpty(DatabaseUtilities.GetSystemOption("FamilyIncomeExceedsMaxPercentNotificationRecert"), 0)

        Return CInt(result)
    End Function
    ''' <summary>
    ''' Any nonzero option value becomes True through CBool, and an empty option gives 0 and so
    ''' False.
    ''' </summary>
    Public Function IncomeEffectiveDateToCurrDateOpt() As Boolean
        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        Dim result = DefaultIfEmpty(DatabaseUtilities.GetSystemOption("IncomeEffectiveDateCurrentDate"), 0)

        Return CBool(result)
    End Function

    Public Function DefaultNOAEffectiveDate() As Integer
        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        Dim result = DefaultIfEmpty(DatabaseUtilities.GetSystemOption("DefaultIncomeNOAEffectiveDate"), 0)

        Return CInt(result)
    End Function

    Public Function GenerateChangeIncomeNOAOption() As Integer
        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        Dim result = DefaultIfEmpty(DatabaseUtilities.GetSystemOption("GenerateChangeIncomeNOA"), 0)

        Return CInt(result)
    End Function

    Public Function GenerateInitialIncomeNOAOption() As Integer
        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        Dim result = DefaultIfEmpty(DatabaseUtilities.GetSystemOption("GenerateInitialIncomeAssessmentNOA"), 0)

        Return CInt(result)
    End Function

    Public Function NOATemplateCount(FamilyID As Integer, EffectiveDate As Date, NOACategoryCode As String) As Integer

        Return CInt(Entities.NOATemplateCount(FamilyID, EffectiveDate, NOACategoryCode).FirstOrDefault())

    End Function

    Public Function NOATemplateID(FamilyID As Integer, EffectiveDate As Date, NOACategoryCode As String) As Integer

        Return CInt(Entities.GetNOATemplateID(FamilyID, EffectiveDate, NOACategoryCode).FirstOrDefault())

    End Function

    Public Function NOATemplateList(FamilyID As Integer, EffectiveDate As Date, NOACategoryCode As String) As List(Of NOATemplateItem)
        Return Entities.NOATemplateList(FamilyID, EffectiveDate, NOACategoryCode).ToList()
    End Function

    ''' <summary>
    ''' Builds a FamilyNOA from the template with the given ID, stamps it with today's dates, the
    ''' family's language and the configured distribution method, then creates it through
    ''' FamilyNOARepository so that repository's checks apply.
    ''' </summary>
    Public Function GenerateNOA(FamilyID As Integer,
                                    EffectiveDate As Date,
                                    TemplateID As Integer,
                                    NewIncomeRecord As Boolean,
                                    Optional booIncomeExceeds As Boolean = False) As FamilyNOA

        ' The template's text, type and action justification are all read from this row below.
        Dim fifh As FamilyNOATemplate = Entities.FamilyNOATemplates.FirstOrDefault(Function(e) e.ID = TemplateID)

        Dim fn As FamilyNOA = FamilyNOARepository.[New]()

        'set default to 5 - Appeal Income Assessment if FamilyNOATypeID = 0
        fn.FamilyNOATypeID = If(fifh.FamilyNOATypeID = 0, 5, fifh.FamilyNOATypeID)

        Dim fam = Entities.Families.FirstOrDefault(Function(e) e.ID = FamilyID)
        Dim defaultMethodOption As Integer = FamilyNOARepository.GetDefaultMethodOption()
        Dim printAddress As Integer = FamilyNOARepository.GetPrintAddressOption()

        ' Populating Values
        fn.FamilyID = FamilyID
        fn.NOADate = Date.Today()
        fn.EffectiveDate = EffectiveDate
        ' The appeal date is set 19 days after today, counted from the NOA date and not from the
        ' effective date.
        fn.AppealDate = DateAdd("d", 19, Date.Today)
        ' The template text is filled with the family's current and prior income, fee and size
        ' figures as of the effective date.
        fn.NOAText = ReplaceIncomeCodes(FamilyID, EffectiveDate, fifh.NOAText, booIncomeExceeds)
        fn.Determination = False
        ' InitialApproval and Change are always opposites, chosen by whether this NOA is for a new
        ' income record. Every other determination flag starts False.
        fn.InitialApproval = NewIncomeRecord
        fn.Change = Not NewIncomeRecord
        fn.Recertification = False
        fn.Denied = False
        fn.Terminated = False
        fn.PaymentChange = False
        fn.DelinquentFee = False
        fn.Referral = False
        fn.Ineligibility = False
        fn.ReqRcpt = False
        fn.ReqChange = False
        fn.Checklist = False
        fn.ActionJustification = fifh.ActionJustification
        fn.PrintAddress = printAddress

        ' Method options 1 to 3 stamp today as the give date, and any other value leaves it empty.
        ' Each flag below matches one value: 1 Mailed, 2 CertifiedMail, 3 Given, 4
        ' OtherDistribution. Any other value sets none of them.
        fn.GiveDate = IIf(defaultMethodOption = 1 Or defaultMethodOption = 2 Or defaultMethodOption = 3, Date.Today(), Nothing)
        fn.Mailed = (defaultMethodOption = 1)
        fn.Given = (defaultMethodOption = 3)
        fn.CertifiedMail = (defaultMethodOption = 2)
        fn.OtherDistribution = (defaultMethodOption = 4)
        fn.EntryUserID = UserID

        fn.DocumentLanguageID = fam.DocumentLanguageID

        Return FamilyNOARepository.Create(fn)


    End Function

    Function ReplaceIncomeCodes(lngFamilyID As Long, dteEffectiveDate As Date,
                       ByVal noaTemplateText As String, booIncomeExcess As Boolean) As String

        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        Dim prams(1) As SqlClient.SqlParameter

        Dim toReturn As String = noaTemplateText

        Dim dataSet As DataSet
        Dim textforexceeds As String

        ' @@75 is replaced with this fixed sentence only when the caller says income exceeds the
        ' limit; otherwise the placeholder is removed.
        If booIncomeExcess Then
            textforexceeds = "Family income is in excess of 75% of the state median income."
        Else
            textforexceeds = ""
        End If

        prams(0) = New SqlClient.SqlParameter("@criFamilyID", lngFamilyID)
        prams(1) = New SqlClient.SqlParameter("@criEffectiveDate", dteEffectiveDate)

        dataSet = DatabaseUtilities.ExecuteProcedureReturnDataSet("sfrmFamilyNOAEdit_IncomeChange", prams)

        If dataSet.Tables(0).Rows.Count > 0 Then
            ' Money values are formatted with FormatCurrency in the current culture, and null
            ' columns print as zero. Replace here is case-sensitive by default, so placeholders
            ' must match exactly.
            toReturn = Replace(toReturn, "@@CurIncome", FormatCurrency(DefaultIfEmpty(dataSet.Tables(0).Rows(0)("CurrentIncomeTotal"), 0D)))
            toReturn = Replace(toReturn, "@@PrevIncome", FormatCurrency(DefaultIfEmpty(dataSet.Tables(0).Rows(0)("PriorIncomeTotal"), 0D)))
            toReturn = Replace(toReturn, "@@CurFeesFT", FormatCurrency(DefaultIfEmpty(dataSet.Tables(0).Rows(0)("CurrentFullTimeFee"), 0D)))
            toReturn = Replace(toReturn, "@@PrevFeesFT", FormatCurrency(DefaultIfEmpty(dataSet.Tables(0).Rows(0)("PriorFullTimeFee"), 0D)))
            toReturn = Replace(toReturn, "@@CurFeesPT", FormatCurrency(DefaultIfEmpty(dataSet.Tables(0).Rows(0)("CurrentPartTimeFee"), 0D)))
            toReturn = Replace(toReturn, "@@PrevFeesPT", FormatCurrency(DefaultIfEmpty(dataSet.Tables(0).Rows(0)("PriorPartTimeFee"), 0D)))
            ' Sizes are inserted as plain whole numbers, with 0 for a null column.
            toReturn = Replace(toReturn, "@@CurSize", CStr(DefaultIfEmpty(dataSet.Tables(0).Rows(0)("CurrentSize"), 0)))
            toReturn = Replace(toReturn, "@@PrevSize", CStr(DefaultIfEmpty(dataSet.Tables(0).Rows(0)("PriorSize"), 0)))
            toReturn = Replace(toReturn, "@@75", textforexceeds)
        End If

        Return toReturn
    End Function
End Class

' Wraps one Entity Framework context and a set of stored procedures behind a permission-checked
' repository for provider payment entries, the attendance rows that feed them, and the submission
' queue that follows. Most callers work through a child, a provider and a date range: they read
' schedules and providers for that range, run the spCalc procedure, read the resulting entries
' back, adjust attendance and rates, then submit. Create, Delete and Update first call
' SetFamilyDivisionID, which caches the child's family and division in inherited fields; those
' cached values are also read later by ReturnSecurityRights. Rights come from the security object
' named in the constructor, and every validator runs against the same context.
Imports System.Data.Entity.Core.Objects
Imports System.Data.SqlClient

''' <summary>
''' Inherits a generic secure repository. Entities, UserID, Username, Rights, SecurityRepository,
''' familyDivisionID, UserFamilyID and UserProviderID are base members that this class reads or
''' assigns.
''' </summary>
Public Class ProviderPaymentEntryRepository
    Inherits CAREData.SecureRecordRepository(Of ProviderPaymentEntry)

    ''' <summary>
    ''' Stays Nothing until EveningWeekendRights first needs it. That method then borrows the
    ''' instance from CAREDataRepository, and later calls reuse it.
    ''' </summary>
    Public SecurityRightRepository As SecurityRightRepository

#Region "Repository Methods"

    ''' <summary>
    ''' The same context goes to the base class and to a new CAREDataRepository, so the validators,
    ''' the sub-repositories and this class all read and track entities through one ObjectContext.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ' ObjectName is the key for the rights lookup below and for both validators. Changing it
        ' changes which security and custom-property settings apply to every method here.
        Me.ObjectName = "ProviderPaymentEditForm"
        Me.CannotAddMessage = "You do not have permission to add a new provider payment entry record."
        Me.CannotDeleteMessage = "You do not have permission to delete provider payment entry records."
        Me.CannotEditMessage = "You do not have permission to edit provider payment entry records."
        Me.CannotViewMessage = "You do not have permission to view provider payment entry records."

        ' Rights must be loaded before the SecurityValidator is built, because the validator
        ' receives them in its constructor.
        Me.Rights = Me.SecurityRepository.FindObjectRights(Me.ObjectName)
        Me.SecurityValidations = New ModelValidation.SecurityValidator(Me.CAREDataRepository, Me.ObjectName, Me.Rights)
        Me.CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(Me.CAREDataRepository, Me.ObjectName)
        ' Validators are registered in this order: security first, then custom properties.
        Me.Validators.Add(Me.SecurityValidations)
        Me.Validators.Add(Me.CustomPropertiesValidations)

    End Sub

    'Overloaded Element Methods

    Public Overrides Function Create(providerPaymentEntry As ProviderPaymentEntry) As ProviderPaymentEntry
        'Security Checks
        SetFamilyDivisionID(providerPaymentEntry.ChildID)
        ' Create checks four things in order: the generic add right, then division access for the
        ' child's family, then the family data restriction, then the provider data restriction.
        ' Each failure throws ModelValidationException with its own message. Only when all four
        ' pass is the entry added and saved through the base SaveChanges. If the child is not
        ' found, SetFamilyDivisionID leaves familyDivisionID and UserFamilyID as they were from an
        ' earlier call on this instance.
        UserProviderID = providerPaymentEntry.ProviderID

        If Me.SecurityValidations.HasAddRights(Me.CannotAddMessage) Then
            If Me.SecurityValidations.CheckDivisionRights(Me.UserID, familyDivisionID, "Add") Then
                If Me.SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, "Add", ModelValidation.SecurityValidator.RestrictionType.Family, UserFamilyID) Then
                    If Me.SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, "Add", ModelValidation.SecurityValidator.RestrictionType.Provider, UserProviderID) Then

                        ' The entry becomes an Added object in the context. Its database ID is
                        ' known only after the save on the next step.
                        Me.Entities.AddToProviderPaymentEntries(providerPaymentEntry)

                        'Save
                        Me.SaveChanges()

                        'Return the saved record
                        Return providerPaymentEntry

                    Else
                        Throw New ModelValidation.ModelValidationException("You do not have permission to add this provider.")
                    End If
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to add this family.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Delete runs the same check chain as Create, with "Delete" as the action. It then loads the
    ''' stored row again through Find, so view rights are required as well. It removes that tracked
    ''' instance rather than the argument. The integer from SaveChanges, which is the number of
    ''' objects written, becomes the Boolean result, so zero rows gives False. This method saves
    ''' through Entities.SaveChanges directly, not through the base SaveChanges used by Create.
    ''' </summary>
    Public Overloads Overrides Function Delete(providerPaymentEntry As ProviderPaymentEntry) As Boolean

        'Security Checks
        SetFamilyDivisionID(providerPaymentEntry.ChildID)
        UserProviderID = providerPaymentEntry.ProviderID

        If Me.SecurityValidations.HasDeleteRights(Me.CannotDeleteMessage) Then
            If Me.SecurityValidations.CheckDivisionRights(Me.UserID, familyDivisionID, "Delete") Then
                If Me.SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, "Delete", ModelValidation.SecurityValidator.RestrictionType.Family, UserFamilyID) Then
                    If Me.SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, "Delete", ModelValidation.SecurityValidator.RestrictionType.Provider, UserProviderID) Then

                        'Process the delete
                        Dim entry = Me.Find(providerPaymentEntry.ID)
                        Me.Entities.DeleteObject(entry)
                        Return Me.Entities.SaveChanges()

                    Else
                        Throw New ModelValidation.ModelValidationException("You do not have permission to add this provider.")
                    End If
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to add this family.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to delete data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Edit only checks the edit right and then defers to Find, which adds its own view-right
    ''' check. Passing 0 therefore returns a new, unsaved entry.
    ''' </summary>
    Public Overloads Overrides Function Edit(id As Integer) As ProviderPaymentEntry

        If Me.SecurityValidations.HasEditRights(Me.CannotEditMessage) Then
            Return Me.Find(id)
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Returns a blank entity that is not attached to the context. Only the add right is checked.
    ''' </summary>
    Public Overloads Overrides Function [New]() As ProviderPaymentEntry

        If Me.SecurityValidations.HasAddRights(Me.CannotAddMessage) Then
            Return New ProviderPaymentEntry
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Builds a pre-filled entry for the entry form. Each supplied ID is resolved with First, so an
    ''' ID with no matching row throws InvalidOperationException instead of leaving the navigation
    ''' empty.
    ''' </summary>
    Public Overloads Function [New](childID As Integer?,
                                    providerID As Integer?,
                                    startDate As DateTime?,
                                    stopDate As DateTime?) As ProviderPaymentEntry

        If Me.SecurityValidations.HasAddRights(Me.CannotAddMessage) Then
            Dim entry As New ProviderPaymentEntry

            'Get any related list values
            If childID.HasValue Then
                entry.Child = Me.Entities.Children.Where(Function(c) c.ID = childID).First()
                ' The family is looked up through the loaded child's FamilyID, so the family is
                ' set only when a child ID is passed.
                entry.Family = Me.Entities.Families.Where(Function(f) f.ID = entry.Child.FamilyID).First()
            End If

            If providerID.HasValue Then
                entry.Provider = Me.Entities.Providers.Where(Function(p) p.ID = providerID).First()
            End If

            'Get any default values
            entry.StartDate = startDate
            entry.StopDate = stopDate


            'Set the User ID
            Dim newUser As New User With {.ID = Me.UserID}
            ' Attaches a stub User that carries only the ID, so the entry can reference the
            ' current user without a query. Under the ObjectContext rules, AttachTo throws if a
            ' User with the same key is already tracked by this context.
            Me.Entities.AttachTo("Users", newUser)
            entry.User = newUser

            Return entry
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Update performs no attach. It saves every pending change in the shared context, so the entry
    ''' must already be tracked, for example through Edit or Find on this repository. Its checks run
    ''' in this order: family restriction, provider restriction, edit right, then division. The
    ''' first check that fails decides which message is thrown.
    ''' </summary>
    Public Overloads Overrides Function Update(providerPaymentEntry As ProviderPaymentEntry) As ProviderPaymentEntry

        SetFamilyDivisionID(providerPaymentEntry.ChildID)
        UserProviderID = providerPaymentEntry.ProviderID

        'Security Checks
        If Me.SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, "Edit", ModelValidation.SecurityValidator.RestrictionType.Family, UserFamilyID) Then
            If Me.SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, "Edit", ModelValidation.SecurityValidator.RestrictionType.Provider, UserProviderID) Then
                If Me.SecurityValidations.HasEditRights(Me.CannotEditMessage) Then
                    If Me.SecurityValidations.CheckDivisionRights(Me.UserID, familyDivisionID, "Edit") Then
                        'Save
                        Me.Entities.SaveChanges()

                        'Return the saved record
                        Return providerPaymentEntry
                    Else
                        Throw New ModelValidation.ModelValidationException("You do not have permission to delete data for families outside of your division.")
                    End If
                Else
                    Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to edit this provider.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException("You do not have permission to edit this family.")
        End If

    End Function

    ''' <summary>
    ''' Requires the view right and throws CannotViewException otherwise. ID 0 gives a new unsaved
    ''' entry without a query. An ID with no row gives Nothing through FirstOrDefault.
    ''' </summary>
    Public Overloads Overrides Function Find(id As Integer) As ProviderPaymentEntry

        If Me.SecurityValidations.HasViewRights(Me.CannotViewMessage) Then
            If id = 0 Then Return New ProviderPaymentEntry
            Return (From s In Me.Entities.ProviderPaymentEntries
                    Where s.ID = id
                    Select s).FirstOrDefault()
        Else
            Throw New CannotViewException(Me.CannotViewMessage)
        End If

    End Function

    ''' <summary>
    ''' Eager-loads Family with the child so DivisionID can be read without a second lazy load. When
    ''' no child matches, both cached fields keep their previous values.
    ''' </summary>
    Private Sub SetFamilyDivisionID(childID As Integer)

        Dim childRecord As Child = Me.Entities.Children.Include("Family").Where(
            Function(c) c.ID = childID).FirstOrDefault()

        If childRecord IsNot Nothing Then
            Me.familyDivisionID = childRecord.Family.DivisionID
            Me.UserFamilyID = childRecord.FamilyID
        End If

    End Sub

    ''' <summary>
    ''' Runs spCalc for one child and provider over the date range. It requires the edit right and a
    ''' passing division check in "Schedule" mode. The array bound 10 holds eleven parameters;
    ''' family, program and schedule are fixed at 0. Returns True only when ExecuteProcedure yields
    ''' 0.
    ''' </summary>
    Public Function Calculate(childID As Integer?,
                              providerID As Integer?,
                              startDate As Date?,
                              stopDate As Date?,
                              UseAttendance As Boolean) As Boolean

        If Me.SecurityValidations.HasEditRights("You do not have permission to calculate provider payments.") Then
            'Validate divisions
            If Me.ValidateDivision(childID) Then
                'Build parameters list
                Dim sqlparams(10) As SqlParameter
                sqlparams(0) = New SqlParameter("@criOption", 1)
                sqlparams(1) = New SqlParameter("@criDebug", 0)
                sqlparams(2) = New SqlParameter("@criFamilyID", 0)
                sqlparams(3) = New SqlParameter("@criChildID", childID)
                sqlparams(4) = New SqlParameter("@criProgramID", 0)
                sqlparams(5) = New SqlParameter("@criScheduleID", 0)
                sqlparams(6) = New SqlParameter("@criProviderID", providerID)
                sqlparams(7) = New SqlParameter("@criStartDate", startDate)
                sqlparams(8) = New SqlParameter("@criStopDate", stopDate)
                sqlparams(9) = New SqlParameter("@criUserID", Me.UserID)
                sqlparams(10) = New SqlParameter("@criUseAttendance", UseAttendance)

                'Execute stored procedure
                Dim dbUtilities As New DatabaseUtilities(Me.Entities.Connection)
                ' The numeric result is compared with 0; any other value gives False without an
                ' exception.
                Return dbUtilities.ExecuteProcedure("spCalc", sqlparams) = 0
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Returns every care time with no filter, for use in lookups.
    ''' </summary>
    Public Function CareTimes() As List(Of CareTime)

        Return (From ct In Me.Entities.CareTimes
                Select ct).ToList()

    End Function

    ''' <summary>
    ''' Short form that passes 0 for both division and program. Calling .Value on a null childID or
    ''' providerID throws InvalidOperationException before any query runs.
    ''' </summary>
    Public Function CheckDuplicatePayment(childID As Integer?,
                                          providerID As Integer?,
                                          startDate As DateTime,
                                          stopDate As DateTime) As Byte

        Return Me.CheckDuplicatePayment(0, childID.Value, providerID.Value, 0, startDate, stopDate)

    End Function

    ''' <summary>
    ''' Result comes from sfrmTimeSheetEntry_DuplicatePayment through the overload that takes True
    ''' as its second argument. Submit treats any value above 0 as a duplicate, which switches on
    ''' the extra duplicate-submission permission check.
    ''' </summary>
    Public Function CheckDuplicatePayment(divisionID As Integer,
                                          childID As Integer,
                                          providerID As Integer,
                                          programID As Integer,
                                          startDate As DateTime,
                                          stopDate As DateTime) As Byte

        Dim sqlparams As New List(Of SqlParameter)
        sqlparams.Add(New SqlParameter("@criChildID", childID))
        sqlparams.Add(New SqlParameter("@criProviderID", providerID))
        sqlparams.Add(New SqlParameter("@criStartDate", startDate))
        sqlparams.Add(New SqlParameter("@criStopDate", stopDate))
        sqlparams.Add(New SqlParameter("@criDivisionID", divisionID))
        sqlparams.Add(New SqlParameter("@criProgramID", programID))

        ' Uses the connection of CAREDataRepository's context. The constructor built that context
        ' from the same EntityData as this repository.
        Dim dbUtilities As New DatabaseUtilities(Me.CAREDataRepository.Entities.Connection)
        Return dbUtilities.ExecuteProcedure("sfrmTimeSheetEntry_DuplicatePayment", True, sqlparams.ToArray())

    End Function

    ''' <summary>
    ''' Like CheckDuplicatePayment but without division or program. It reads the value from the
    ''' result column "Result".
    ''' </summary>
    Public Function CheckDuplicateAdjustment(childID As Integer,
                                             providerID As Integer,
                                             startDate As DateTime,
                                             stopDate As DateTime) As Byte

        Dim sqlparams As New List(Of SqlParameter)
        sqlparams.Add(New SqlParameter("@criChildID", childID))
        sqlparams.Add(New SqlParameter("@criProviderID", providerID))
        sqlparams.Add(New SqlParameter("@criStartDate", startDate))
        sqlparams.Add(New SqlParameter("@criStopDate", stopDate))

        Dim dbUtilities As New DatabaseUtilities(Me.CAREDataRepository.Entities.Connection)
        Return dbUtilities.ExecuteProcedureReturnField("sfrmTimeSheetEntry_DuplicateAdjustment", "Result", sqlparams.ToArray())

    End Function

    ''' <summary>
    ''' Clears results for the current user only; the overload below lets a caller choose another
    ''' user ID.
    ''' </summary>
    Public Overloads Function Clear() As Boolean

        Return Me.Clear(Me.UserID)

    End Function

    ''' <summary>
    ''' Sends one parameter to sfrmTimeSheetEntry_ClearResults. Returns True only when the procedure
    ''' result is 0.
    ''' </summary>
    Public Overloads Function Clear(userID As Integer) As Boolean

        Dim sqlparams(0) As SqlParameter
        sqlparams(0) = New SqlParameter("@criUserID", userID)

        Dim dbUtilities As New DatabaseUtilities(Me.Entities.Connection)
        Return dbUtilities.ExecuteProcedure("sfrmTimeSheetEntry_ClearResults", sqlparams) = 0

    End Function

    ''' <summary>
    ''' The dates are nullable and go into the parameters unchanged; ChildID and ProviderID are
    ''' required integers here. Success is a procedure result of 0.
    ''' </summary>
    Public Function ClearAttendance(ChildID As Integer,
                                    ProviderID As Integer,
                                    StartDate As DateTime?,
                                    StopDate As DateTime?) As Boolean

        Dim sqlparams(3) As SqlParameter
        sqlparams(0) = New SqlParameter("@criChildID", ChildID)
        sqlparams(1) = New SqlParameter("@criProviderID", ProviderID)
        sqlparams(2) = New SqlParameter("@criStartDate", StartDate)
        sqlparams(3) = New SqlParameter("@criStopDate", StopDate)

        Dim dbUtilities As New DatabaseUtilities(Entities.Connection)
        Return dbUtilities.ExecuteProcedure("sfrmTimeSheetEntry_ClearAttendance", sqlparams) = 0

    End Function

    ''' <summary>
    ''' Reads the first value of the DefaultPaymentSource function import. If the import yields no
    ''' row or a null first value, reading .Value throws InvalidOperationException.
    ''' </summary>
    Public Function DefaultPaymentSource(childID As Integer?,
                                         ProviderID As Integer?,
                                         StartDate As DateTime?,
                                         StopDate As DateTime?) As Integer


        Return Me.Entities.DefaultPaymentSource(childID, ProviderID, StartDate, StopDate).FirstOrDefault().Value

    End Function

    ''' <summary>
    ''' Finds the current user's group and returns that group's rights on the object
    ''' "frmTimeSheetEdit_EveningWeekendPercent". If the user row is missing, it returns a new
    ''' SecurityRight with default flags instead.
    ''' </summary>
    Public Function EveningWeekendRights() As SecurityRight

        If Me.SecurityRightRepository Is Nothing Then
            Me.SecurityRightRepository = Me.CAREDataRepository.SecurityRightRepository
        End If

        Dim currentUser = Me.Entities.Users.Where(Function(e) e.ID = Me.UserID).FirstOrDefault()
        Dim userGroup As Group
        Dim groupRights As New SecurityRight
        If currentUser IsNot Nothing Then
            userGroup = Me.Entities.Groups.Where(Function(e) e.ID = currentUser.GroupID).FirstOrDefault()
            ' Calling userGroup.Name assumes the user's GroupID matches an existing group; a
            ' missing group throws NullReferenceException.
            groupRights = Me.SecurityRightRepository.FindByGroup("frmTimeSheetEdit_EveningWeekendPercent", userGroup.Name)
        End If

        Return groupRights


    End Function

    ''' <summary>
    ''' Formats the function's decimal as a percentage with two decimals. For example, 0.125 becomes
    ''' "12.50%", because the "%" pattern multiplies by 100.
    ''' </summary>
    Public Function EveningWeekendPercent(ScheduleID As Integer?,
                                          PaymentTypeID As Integer?) As String

        Dim percent As Decimal? = Me.Entities.TimeSheetEdit_CalculateEveningWeekendPercent(ScheduleID, PaymentTypeID).FirstOrDefault()
        Return Format(percent, "0.00%")

    End Function

    Public Function HasVariableSched(childID As Integer?,
                                     providerID As Integer?,
                                     startDate As Date?,
                                     stopDate As Date?) As Boolean

        Dim result As Boolean = False

        ' Selects schedules for the child and provider whose start is on or before stopDate and
        ' whose stop is on or after startDate, plus the Nothing comparisons on each bound.
        ' Including ScheduleDetails avoids one lazy load per schedule inside the loop.
        Dim scheduleList = (From s In Me.Entities.Schedules.Include("ScheduleDetails")
                            Where s.Child.ID = childID _
                                And s.Provider.ID = providerID _
                                And (s.StartDate <= stopDate _
                                Or s.StartDate = Nothing) _
                                And (s.StopDate >= startDate _
                                Or s.StopDate = Nothing)
                            Select s).ToList()

        ' The loop never exits early and only ever sets result to True. For example, three
        ' schedules where only the second has a Variable detail still returns True.
        For Each sched In scheduleList
            If sched.ScheduleDetails.Where(Function(e) e.Variable).FirstOrDefault() IsNot Nothing Then
                result = True
            End If
        Next

        Return result

    End Function

    ''' <summary>
    ''' Joins the descriptions of the provider's alerts that overlap the range, using "%%" as the
    ''' separator. For example, descriptions "A", Nothing and "B" give "A%%B". Returns "" when no
    ''' alert has text.
    ''' </summary>
    Public Function GetProviderAlerts(providerID As Integer?,
                                      startDate As Date?,
                                      stopDate As Date?) As String

        Dim alerts As List(Of ProviderPaymentAlert) = (From e In Me.Entities.ProviderPaymentAlerts
                                                       Where e.ProviderID = providerID And (e.StartDate <= stopDate Or e.StartDate = Nothing) And (e.StopDate >= startDate Or e.StopDate = Nothing)).ToList
        Dim notes As String = ""
        If alerts.Count > 0 Then
            For Each item In alerts
                ' In VB, comparing a String with Nothing treats Nothing as "", so both null and
                ' empty descriptions are skipped.
                If item.Description <> Nothing Then
                    If notes = "" Then
                        notes = item.Description
                    Else
                        notes &= "%%" & item.Description
                    End If
                End If
            Next
        End If
        Return notes
    End Function

    ''' <summary>
    ''' Builds one note per distinct schedule that is linked to an overlapping payment entry for
    ''' this child and provider. Each note has the form "Schedule 12:text." and notes are joined
    ''' with "%%".
    ''' </summary>
    Public Function GetProviderScheduleAlerts(childID As Integer?,
                                              providerID As Integer?,
                                              startDate As Date?,
                                              stopDate As Date?) As String

        Dim scheduleList As List(Of Schedule) = (From e In Me.Entities.ProviderPaymentEntries.Include("Schedule").Include("Provider").Include("Child")
                                                 Where e.Provider.ID = providerID And e.StartDate <= stopDate And e.StopDate >= startDate And e.Schedule IsNot Nothing And e.Child.ID = childID
                                                 Select e.Schedule).ToList()
        Dim notes As String = ""
        Try
            If scheduleList.Count > 0 Then
                ' Distinct means a schedule used by several entries appears only once in the
                ' output.
                Dim schedIDs = scheduleList.Select(Function(s) s.ID).Distinct()
                Dim scheds = schedIDs.ToList()
                If scheds IsNot Nothing Then
                    For Each schedID In scheds
                        ' Reloads each schedule through ScheduleRepository rather than using the
                        ' instance from the query above.
                        Dim currentSchedule = Me.CAREDataRepository.ScheduleRepository().Find(schedID)
                        If currentSchedule IsNot Nothing Then
                            If currentSchedule.ProviderPaymentNotes <> Nothing Then
                                ' Carriage returns and line feeds are removed and the result is
                                ' written back onto the loaded schedule's ProviderPaymentNotes.
                                ' The returned note is therefore a single line.
                                currentSchedule.ProviderPaymentNotes = currentSchedule.ProviderPaymentNotes.Replace(vbCr, "").Replace(vbLf, "")
                                currentSchedule.ProviderPaymentNotes = DefaultIfEmpty(currentSchedule.ProviderPaymentNotes, Nothing)
                                If currentSchedule.ProviderPaymentNotes <> Nothing Then
                                    If notes = "" Then
                                        notes = "Schedule " & currentSchedule.ID.ToString & ":" & currentSchedule.ProviderPaymentNotes & "."
                                    Else
                                        notes &= "%%" & "Schedule " & currentSchedule.ID.ToString & ":" & currentSchedule.ProviderPaymentNotes & "."
                                    End If
                                End If
                            End If
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            ' Any exception replaces the accumulated notes with the exception message, so callers
            ' get text back rather than an error.
            notes = ex.Message
        End Try
        Return notes
    End Function

    ''' <summary>
    ''' Returns one RMR description per distinct ProgramID among the calculated detail rows. For
    ''' example, programs 3, 3 and 5 give two entries. ReturnDetail applies its own argument guard
    ''' and provider check, and it throws when the user may not view the provider.
    ''' </summary>
    Public Function GetRMRDescription(childID As Integer?,
                                      providerID As Integer?,
                                      startdate As Date?,
                                      stopdate As Date?) As List(Of RMRDescription)

        Dim pp_entry = ReturnDetail(childID, providerID, startdate, stopdate)
        Dim distinctPrograms = pp_entry.Select(Function(e) e.ProgramID).Distinct().ToList()

        Dim prov = Me.Entities.Providers.Where(Function(e) e.ID = providerID).FirstOrDefault()
        Dim result As New List(Of RMRDescription)
        For Each pID In distinctPrograms
            Dim prog = Me.Entities.Programs.Where(Function(e) e.ID = pID).FirstOrDefault()
            Dim rmr As RMRDescription
            ' The program's own RMR description is used only when the program exists and
            ' UseProviderRMR is False. Otherwise the provider's description is used, and a missing
            ' provider throws NullReferenceException here. A description ID with no match adds
            ' Nothing to the list.
            If prog IsNot Nothing AndAlso prog.UseProviderRMR = False Then
                rmr = Me.Entities.RMRDescriptions.Where(Function(e) e.ID = prog.RMRDescriptionID).FirstOrDefault()
            Else
                rmr = Me.Entities.RMRDescriptions.Where(Function(e) e.ID = prov.RMRDescriptionID).FirstOrDefault()
            End If
            result.Add(rmr)
        Next

        Return result

    End Function


    ''' <summary>
    ''' Returns the distinct IDs of schedules linked to payment entries that overlap the range for
    ''' this child and provider. The list is empty when there are none.
    ''' </summary>
    Public Function GetCalcSchedules(childID As Integer?,
                                     providerID As Integer?,
                                     startDate As Date?,
                                     stopDate As Date?) As List(Of Integer)

        Dim scheduleList As List(Of Schedule) = (From e In Me.Entities.ProviderPaymentEntries.Include("Schedule").Include("Provider").Include("Child")
                                                 Where e.Provider.ID = providerID And e.StartDate <= stopDate And e.StopDate >= startDate And e.Schedule IsNot Nothing And e.Child.ID = childID
                                                 Select e.Schedule).ToList
        Dim schedIDs As List(Of Integer) = New List(Of Integer)
        If scheduleList.Count > 0 Then
            schedIDs = scheduleList.Select(Function(s) s.ID).Distinct().ToList()

        End If
        Return schedIDs

    End Function

    ''' <summary>
    ''' Lists providers that have a schedule with this child overlapping the range. The list is
    ''' sorted by name and limited to providers the user may edit under the provider data
    ''' restriction. A null or non-positive childID, or a missing date, returns an empty list
    ''' without querying.
    ''' </summary>
    Public Function Providers(childID As Integer?,
                              startDate As Date?,
                              stopDate As Date?) As List(Of Provider)

        Dim thisquery As New List(Of Provider)
        Dim foundValue As Boolean?
        ' Only return providers that have a schedule with the provider/child combination within the provided date range.
        foundValue = If(childID.HasValue, childID > 0, False)
        foundValue = If(startDate.HasValue, foundValue, False)
        foundValue = If(stopDate.HasValue, foundValue, False)

        If foundValue = True Then

            ' Projects only the columns needed and applies Distinct, so a provider with several
            ' matching schedules appears once.
            Dim checkList = (From sp In Me.Entities.Providers.Include("ProviderType")
                             Join s In Me.Entities.Schedules On sp.ID Equals s.Provider.ID
                             Where (s.Child.ID = childID) _
                                       And (s.StartDate <= stopDate Or s.StartDate = Nothing) _
                                       And (s.StopDate >= startDate Or s.StopDate = Nothing)
                             Select sp.ID, sp.Name, sp.City, sp.ProviderType, sp.APID, Hold = sp.HoldPayments).Distinct().OrderBy(Function(n) n.Name).ToList()

            Dim item2 As New Provider
            For Each item In checkList
                ' Only return providers for which security rights are enabled.
                If SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, "Edit", ModelValidation.SecurityValidator.RestrictionType.Provider, item.ID) = True Then
                    ' Each result is a new, untracked Provider carrying only ID, Name, City,
                    ' ProviderType, APID and HoldPayments; its other properties keep their
                    ' defaults.
                    item2 = New Provider

                    item2.ID = item.ID
                    item2.Name = item.Name
                    item2.City = item.City
                    If item.ProviderType IsNot Nothing Then
                        item2.ProviderType = item.ProviderType
                    End If
                    item2.APID = item.APID
                    item2.HoldPayments = item.Hold

                    thisquery.Add(item2)
                End If
            Next

        End If

        Return thisquery

    End Function

    Public Function Programs() As List(Of Program)

        Return (From p In Me.Entities.Programs
                Select p).ToList()

    End Function

    Public Function PaymentTypes() As List(Of PaymentType)
        Dim typeList As List(Of PaymentType) = (From pt In Me.Entities.PaymentTypes
                                                Where pt.ShowOnProviderPaymentEntry = True
                                                Select pt).ToList()
        Return typeList
    End Function

    Public Function RateTypes() As List(Of RateType)

        Return (From rt In Me.Entities.RateTypes
                Select rt).ToList()

    End Function

    ''' <summary>
    ''' Returns the calculated entries for this child, provider and range that belong to the current
    ''' user, ordered by StartDate. The query is compiled once and shared by all instances.
    ''' </summary>
    Public Function ReturnDetail(ChildID As Integer?,
                                 providerID As Integer?,
                                 startDate As Date?,
                                 stopDate As Date?) As List(Of ProviderPaymentEntry)

        Dim foundValue As Boolean?

        ' A null ID makes the comparison Nothing, which VB's If treats as False. For example,
        ' ChildID Nothing with providerID 7 leaves foundValue False, and the method returns an
        ' empty list.
        foundValue = If(ChildID > 0, True, False)
        foundValue = If(providerID > 0, foundValue, False)

        foundValue = If(startDate.HasValue, foundValue, False)
        foundValue = If(stopDate.HasValue, foundValue, False)


        If foundValue = True Then
            ' Check provider employee rights for this provider.
            If SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, "View", ModelValidation.SecurityValidator.RestrictionType.Provider, providerID.Value) = True Then
                ' Ensures the shared compiled query exists before it is called on the next line.
                Compile_ListDetail()
                Return _DetailList_Compiled(Entities, Me.UserID, ChildID.Value, providerID.Value, startDate, stopDate).ToList()
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to view this provider.")
            End If
        Else
            Return New List(Of ProviderPaymentEntry)
        End If
    End Function

    ''' <summary>
    ''' Loads rights for the two named form objects. When familyDivisionID is set, it ANDs each flag
    ''' with the matching division check. familyDivisionID is set only by SetFamilyDivisionID, so
    ''' the result depends on an earlier Create, Delete or Update on this instance.
    ''' </summary>
    Public Function ReturnSecurityRights() As Dictionary(Of String, SecurityRight)
        Dim listOfObjectNames As New List(Of String)
        Dim RightList As Dictionary(Of String, SecurityRight)

        listOfObjectNames.Add("ProviderPaymentEntryForm")
        listOfObjectNames.Add("ProviderPaymentEntry_MultipleForm")

        RightList = Me.SecurityRepository.FindAllObjectRights(listOfObjectNames)

        For Each item In RightList
            ' A field equal to Nothing, which is 0 for a numeric type, skips the division
            ' narrowing, and the object rights are returned unchanged.
            If Me.familyDivisionID <> Nothing Then
                item.Value.CanView = item.Value.CanView And SecurityValidations.CheckDivisionRights(Me.UserID, familyDivisionID, "View")
                item.Value.CanAdd = item.Value.CanAdd And SecurityValidations.CheckDivisionRights(Me.UserID, familyDivisionID, "Add")
                item.Value.CanEdit = item.Value.CanEdit And SecurityValidations.CheckDivisionRights(Me.UserID, familyDivisionID, "Edit")
                item.Value.CanDelete = item.Value.CanDelete And SecurityValidations.CheckDivisionRights(Me.UserID, familyDivisionID, "Delete")
            End If
        Next
        Return RightList
    End Function

    ''' <summary>
    ''' Returns the schedules for one child and provider that overlap the range. It returns an empty
    ''' list unless both IDs are positive and both dates are present, using the same null-as-False
    ''' test as ReturnDetail.
    ''' </summary>
    Public Function Schedules(childID As Integer?,
                              providerID As Integer?,
                              startDate As Date?,
                              stopDate As Date?) As List(Of Schedule)

        Dim foundValue As Boolean?

        foundValue = If(childID > 0, True, False)
        foundValue = If(providerID > 0, foundValue, False)

        foundValue = If(startDate.HasValue, foundValue, False)
        foundValue = If(stopDate.HasValue, foundValue, False)

        If foundValue = True Then
            Return (From s In Entities.Schedules
                    Where (s.Child.ID = childID) _
                                           And (s.Provider.ID = providerID) _
                                           And (s.StartDate <= stopDate Or s.StartDate = Nothing) _
                                           And (s.StopDate >= startDate Or s.StopDate = Nothing)
                    Select s).ToList()
        Else
            Return New List(Of Schedule)
        End If

    End Function

    ''' <summary>
    ''' Loads the details of one schedule with RateType and PaymentType included. A null or
    ''' non-positive ID returns an empty list.
    ''' </summary>
    Public Function ScheduleDetails(scheduleID As Integer?) As List(Of ScheduleDetail)
        Dim foundValue As Boolean?

        foundValue = If(scheduleID > 0, True, False)

        If foundValue = True Then
            Return (From det In Entities.ScheduleDetails.Include("RateType").Include("PaymentType")
                    Where det.Schedule.ID = scheduleID
                    Select det).ToList()
        Else
            Return New List(Of ScheduleDetail)
        End If
    End Function

    ''' <summary>
    ''' Returns an anonymous object with AttendanceSheet, ChildName and Providers. When no ID is
    ''' passed, it holds a new blank sheet, an empty name and an empty list. When an ID is passed
    ''' but not found, AttendanceSheet is Nothing.
    ''' </summary>
    Public Function SetAttendanceSheetID(attendanceSheetID As Integer?) As Object

        Dim sheet As New AttendanceSheet
        Dim providerList As New List(Of Provider)
        Dim childName As String = ""

        ' Check for valid AttendanceSheetID
        If attendanceSheetID.HasValue Then
            sheet = Me.Entities.AttendanceSheets.Include("Child").Where(
                                Function(a) a.ID = attendanceSheetID).FirstOrDefault()
            ' If valid, set Child and Provider values.
            If sheet IsNot Nothing Then
                childName = sheet.Child.FirstName & " " & sheet.Child.LastName

                ' The provider list reuses Providers, so the same schedule-overlap and
                ' edit-restriction filtering applies to the sheet's child and dates.
                providerList = Me.Providers(sheet.ChildID, sheet.StartDate, sheet.StopDate)
            End If
        End If

        Return New With {.AttendanceSheet = sheet, .ChildName = childName, .Providers = providerList}

    End Function

    ''' <summary>
    ''' Queues one payment through sinsProviderPaymentQueue. The duplicate check runs first and only
    ''' sets insertFlag. After that come the add right, division validation in "Payment" mode,
    ''' insertFlag, and a required control number, each throwing its own ModelValidationException on
    ''' failure.
    ''' </summary>
    Public Function Submit(childID As Integer,
                           providerID As Integer,
                           providerAPID As String,
                           ProgramID As Integer,
                           DivisionID As Integer,
                           startDate As Date,
                           stopDate As Date,
                           controlNumber As String,
                           Optional ByVal authorizingUserID As Integer = 0) As Boolean

        Dim insertFlag As Boolean = True

        ' Check for duplicate payment record.
        If Me.CheckDuplicatePayment(DivisionID, childID, providerID, ProgramID, startDate, stopDate) > 0 Then
            ' When a duplicate exists, the user whose group rights decide is the authorizing user
            ' if one is given (ID > 0), otherwise the current user.
            Dim checkUserID As Integer

            If authorizingUserID > 0 Then
                checkUserID = authorizingUserID
            Else
                checkUserID = Me.UserID
            End If

            Dim checkUser = Me.Entities.Users.Include("Group").Where(Function(u) u.ID = checkUserID).FirstOrDefault()

            If checkUser IsNot Nothing Then
                ' The group must have CanAdd on "ProviderPaymentEntry_DuplicateSubmissionForm" for
                ' a duplicate to be allowed. Without a user row, the duplicate is refused.
                insertFlag = Me.SecurityRepository.FindObjectRights("ProviderPaymentEntry_DuplicateSubmissionForm", checkUser.Group.Name).CanAdd
            Else
                insertFlag = False
            End If
        End If

        'Security Checks
        If Me.SecurityValidations.HasAddRights("You do not have permission to submit provider payments.") Then
            If Me.ValidateDivision(childID, providerID, providerAPID, ProgramID, DivisionID, startDate, stopDate, controlNumber, "Payment") Then
                If insertFlag Then
                    'Validations
                    If Me.CustomPropertiesValidations.ValidateField("ControlNumber", controlNumber, "Required") Then
                        ' Bound 8 gives nine parameters. The UserID sent is always the current
                        ' user, even when an authorizing user approved a duplicate.
                        Dim sqlparams(8) As SqlParameter
                        sqlparams(0) = New SqlParameter("@criChildID", childID)
                        sqlparams(1) = New SqlParameter("@criProviderID", providerID)
                        sqlparams(2) = New SqlParameter("@criProviderAPID", DefaultIfEmpty(providerAPID, DBNull.Value))
                        sqlparams(3) = New SqlParameter("@criStartDate", startDate)
                        sqlparams(4) = New SqlParameter("@criStopDate", stopDate)
                        sqlparams(5) = New SqlParameter("@criControlNumber", DefaultIfEmpty(controlNumber, DBNull.Value))
                        sqlparams(6) = New SqlParameter("@criUserID", Me.UserID)
                        sqlparams(7) = New SqlParameter("@criDivisionID", DivisionID)
                        sqlparams(8) = New SqlParameter("@criProgramID", ProgramID)

                        Dim dbUtilities As New DatabaseUtilities(Me.Entities.Connection)
                        Return dbUtilities.ExecuteProcedure("sinsProviderPaymentQueue", sqlparams)
                    Else
                        Throw New ModelValidation.ModelValidationException(Me.CustomPropertiesValidations.ErrorSummary)
                    End If
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to submit duplicate payments.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Shortcut used by Calculate: only the child is checked, other values are blank or zero, and
    ''' the mode is "Schedule".
    ''' </summary>
    Public Function ValidateDivision(childID As Integer?) As Boolean

        Return Me.ValidateDivision(childID, 0, "", 0, 0, Nothing, Nothing, "", "Schedule")

    End Function

    ''' <summary>
    ''' Sends all values, with blanks replaced by defaults, to sfrmTimeSheetEntry_ValidateDivision.
    ''' Passes only when the returned field equals exactly 1; for example, 0 or 2 both fail.
    ''' </summary>
    Public Function ValidateDivision(childID As Integer?,
                                     providerID As Integer?,
                                     providerAPID As String,
                                     ProgramID As Integer?,
                                     DivisionID As Integer?,
                                     startDate As Date?,
                                     stopDate As Date?,
                                     controlNumber As String,
                                     validationType As String) As Boolean

        Dim sqlparams As New List(Of SqlParameter)
        sqlparams.Add(New SqlParameter("@criChildID", DefaultIfEmpty(childID, 0)))
        sqlparams.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(providerID, 0)))
        sqlparams.Add(New SqlParameter("@criProviderAPID", DefaultIfEmpty(providerAPID, "")))
        sqlparams.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(ProgramID, 0)))
        sqlparams.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(DivisionID, 0)))
        sqlparams.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(startDate, DBNull.Value)))
        sqlparams.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(stopDate, DBNull.Value)))
        sqlparams.Add(New SqlParameter("@criControlNumber", DefaultIfEmpty(controlNumber, "")))
        sqlparams.Add(New SqlParameter("@criScheduleOrPayment", DefaultIfEmpty(validationType, "Schedule")))
        sqlparams.Add(New SqlParameter("@criUserID", Me.UserID))

        Dim dbUtilities As New DatabaseUtilities(Me.Entities.Connection)
        If dbUtilities.ExecuteProcedureReturnField("sfrmTimeSheetEntry_ValidateDivision", sqlparams.ToArray()) <> 1 Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Returns TSEPreventDate from the first row of PPEntry_ValidateCalculationDates, or 0 when the
    ''' function returns no row.
    ''' </summary>
    Public Function ValidateFuturePayment(childID As Integer?,
                                          providerID As Integer?,
                                          startDate As Date,
                                          stopDate As Date) As Integer

        Dim dates = Me.Entities.PPEntry_ValidateCalculationDates(0, startDate, stopDate, childID, providerID, 0).FirstOrDefault()
        If dates Is Nothing Then
            Return 0
        Else
            Return dates.TSEPreventDate
        End If

    End Function

    ''' <summary>
    ''' The result is inverted against the procedure field: a field of 1 returns False, and any
    ''' other value returns True.
    ''' </summary>
    Public Function ValidateSubmissionOfPriorMonthPayment(childID As Integer?,
                                                          providerID As Integer?,
                                                          startDate As Date,
                                                          stopDate As Date) As Boolean

        Dim sqlparams As New List(Of SqlParameter)
        sqlparams.Add(New SqlParameter("@criChildID", DefaultIfEmpty(childID, 0)))
        sqlparams.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(providerID, 0)))
        sqlparams.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(startDate, DBNull.Value)))
        sqlparams.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(stopDate, DBNull.Value)))
        sqlparams.Add(New SqlParameter("@criUserID", Me.UserID))

        Dim dbUtilities As New DatabaseUtilities(Me.Entities.Connection)
        If dbUtilities.ExecuteProcedureReturnField("sfrmTimeSheetEntry_ValidateSubmissionOfPriorMonthPayment", sqlparams.ToArray()) <> 1 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Returns the first value of the on-hold function for the current user. A missing or null
    ''' first value makes .Value throw InvalidOperationException.
    ''' </summary>
    Public Function ValidateOnHoldProvider(DivisionID As Integer,
                                           childID As Integer,
                                           providerID As Integer,
                                           ProgramID As Integer,
                                           startDate As Date,
                                           stopDate As Date) As Integer
        Dim flag = Me.Entities.ProviderPaymentEntry_OnHoldProviderSubmission(DivisionID, childID, providerID, ProgramID, startDate, stopDate, Me.UserID).FirstOrDefault()

        Return flag.Value
    End Function

    ''' <summary>
    ''' Returns 1 only when both the family restriction (family of the loaded child, or 0 if the
    ''' child is not found) and the provider restriction pass for the given action. Any exception,
    ''' including one from loading the child, gives 0.
    ''' </summary>
    Public Overloads Function ValidateRights(ChildID As Integer,
                                             ProviderID As Integer,
                                             Action As String) As Integer

        Try
            Dim childRecord As Child = Me.CAREDataRepository.ChildRepository().Find(ChildID)
            Dim cfr As Boolean = Me.SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, Action, ModelValidation.SecurityValidator.RestrictionType.Family, If(childRecord IsNot Nothing, childRecord.FamilyID, 0))
            Dim cpr As Boolean = Me.SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, Action, ModelValidation.SecurityValidator.RestrictionType.Provider, ProviderID)

            ' And evaluates both Booleans; either one False gives 0.
            Return If(cfr And cpr, 1, 0)
        Catch ex As Exception
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Returns the first row of the time sheet ID validation, or Nothing when there is none.
    ''' </summary>
    Public Function ValidateTimeSheetID(AttID As Integer) As TimeSheetEntry_ValidateTimeSheetID_Result
        Return Me.Entities.TimeSheetEntry_ValidateTimeSheetID(AttID).FirstOrDefault()

    End Function

    ''' <summary>
    ''' Has three outcomes: Nothing when the DisplayTimeSheetError option is off; "" when the option
    ''' is on but no date problems come back; otherwise an HTML message with Start, Stop and Other
    ''' sections. Empty sections read "None&lt;br&gt;".
    ''' </summary>
    Public Function ValidateTimeSheetDates(childID As Integer,
                                           providerID As Integer,
                                           startDate As Date,
                                           stopDate As Date) As String

        Dim checkDate As Boolean = DisplayTimeSheetErrorSysOpt()
        Dim msg As String = ""
        If checkDate = True Then
            Dim dates = Me.Entities.ProviderPaymentEntry_DatesValidation(childID, providerID, startDate, stopDate).ToList()
            If dates.Count > 0 Then
                ' Declared without a type, these are Object variables, so the &-concatenation
                ' below relies on late binding.
                Dim startDateMsg, stopDateMsg, miscMsg
                startDateMsg = ""
                stopDateMsg = ""
                miscMsg = ""
                For Each item In dates
                    Select Case item.DateCategory
                        Case "Start"
                            ' Each "Start" row adds one "Field: date<br>" line. For example, two
                            ' Start rows and no Stop rows produce two lines under Start and
                            ' "None<br>" under Stop.
                            startDateMsg = startDateMsg & item.DateField & ": " & item.StartDate & "<br>"
                        Case "Stop"
                            stopDateMsg = stopDateMsg & item.DateField & ": " & item.StopDate & "<br>"
                        Case "Other"
                            ' Only three DateField values add to the Other section; any other
                            ' value in category "Other" is ignored. LOA dates show "NULL" in place
                            ' of a missing bound.
                            If item.DateField = "LOA dates" Then
                                miscMsg = miscMsg & item.DateField & ": " & DefaultIfEmpty(item.StartDate, "NULL") & " - " & DefaultIfEmpty(item.StopDate, "NULL")
                            ElseIf item.DateField = "Provider hold payments" Then
                                miscMsg &= item.DateField
                            ElseIf item.DateField = "Program not assigned" Then
                                miscMsg &= item.DateField
                            End If
                    End Select
                Next
                If startDateMsg = "" Then
                    startDateMsg = "None<br>"
                End If
                If stopDateMsg = "" Then
                    stopDateMsg = "None<br>"
                End If
                If miscMsg = "" Then
                    miscMsg = "None<br>"
                End If
                msg = "Payments were not calculated for all or part of the month due to the following:<br><br>"
                msg &= "Start date:<br>" & startDateMsg
                msg &= "<br>"
                msg &= "Stop date:<br>" & stopDateMsg
                msg &= "<br>"
                msg &= "Other:<br>" & miscMsg

            End If
        Else
            msg = Nothing
        End If

        Return msg

    End Function

    ''' <summary>
    ''' Each option reader below fetches a system option by name and falls back to 0 through
    ''' DefaultIfEmpty. The value is then converted implicitly to the function's return type.
    ''' </summary>
    Public Function DuplicatePaymentOpt() As Integer
        Dim dbUtilities As New DatabaseUtilities(Me.Entities.Connection)
        Return DefaultIfEmpty(dbUtilities.GetSystemOption("TimeSheetEntryDuplicateValidation"), 0)
    End Function

    Public Function DisableScheduleProviderAlertsOpt() As Integer
        Dim dbUtilities As New DatabaseUtilities(Me.Entities.Connection)
        Return DefaultIfEmpty(dbUtilities.GetSystemOption("DisableProviderScheduleAlertinPPEntry"), 0)
    End Function

    Public Function DisplayTimeSheetErrorSysOpt() As Boolean
        Dim dbUtilities As New DatabaseUtilities(Me.Entities.Connection)
        ' The option value becomes a Boolean; in VB any nonzero number converts to True.
        Return DefaultIfEmpty(dbUtilities.GetSystemOption("DisplayTimeSheetError"), 0)
    End Function

    Public Function NullScheduleStartDateSysOpt() As Integer
        Dim dbUtilities As New DatabaseUtilities(Me.Entities.Connection)
        ' CBool followed by the Integer return type gives -1 for a nonzero option and 0 otherwise,
        ' so callers must test against 0 rather than 1.
        Return CBool(DefaultIfEmpty(dbUtilities.GetSystemOption("TimesheetEntryNullScheduleStartDate"), 0)) 'Cast Integer to Boolean
    End Function

    Public Function GetAutoPopulateCntrlNumSysOpt() As Boolean
        Dim dbUtilities As New DatabaseUtilities(Me.Entities.Connection)
        Return DefaultIfEmpty(dbUtilities.GetSystemOption("AutofillTimeSheetControlNumber"), 0)
    End Function

    Public Function ProgramSourceOption() As Integer
        Dim dbUtilities As New DatabaseUtilities(Me.Entities.Connection)
        Return DefaultIfEmpty(dbUtilities.GetSystemOption("ProgramSource"), 0)
    End Function

    Public Function EnableAttendancecalculationOpt() As Integer
        Dim dbUtilities As New DatabaseUtilities(Me.Entities.Connection)
        Return DefaultIfEmpty(dbUtilities.GetSystemOption("EnableAttendanceBasedCalculation"), 0)
    End Function

    Public Function UnitProrationOpt() As Integer
        Dim dbUtilities As New DatabaseUtilities(Me.Entities.Connection)
        Return DefaultIfEmpty(dbUtilities.GetSystemOption("TimeSheetScheduleProrationMethod"), 0)
    End Function

    ''' <summary>
    ''' Returns the rows of TimeSheetEntry_subAttendance as they come back; the display version
    ''' below groups and sorts them.
    ''' </summary>
    Public Function AttendanceListing(childID As Integer?,
                                      providerID As Integer,
                                      startDate As Date?,
                                      stopDate As Date?) As List(Of TimeSheetEntry_subAttendance_Item)

        Return Me.Entities.TimeSheetEntry_subAttendance(childID, providerID, startDate, stopDate).ToList()

    End Function

    ''' <summary>
    ''' Builds one AttendanceHistoryDisplay per attendance, attaching its rows from
    ''' tmpAttendanceHistoryDetails, and sorts by attendance date. It returns an empty list unless
    ''' both IDs are positive and both dates are present.
    ''' </summary>
    Public Function AttendanceListingDisplay(childID As Integer?,
                                             providerID As Integer?,
                                             startDate As Date?,
                                             stopDate As Date?) As List(Of AttendanceHistoryDisplay)

        Dim foundValue As Boolean?

        foundValue = If(childID > 0, True, False)
        foundValue = If(providerID > 0, foundValue, False)

        foundValue = If(startDate.HasValue, foundValue, False)
        foundValue = If(stopDate.HasValue, foundValue, False)

        If foundValue = True Then
            Dim nextAttendanceID As Integer = 0
            Dim thisquery As New List(Of AttendanceHistoryDisplay)
            Dim attendanceListingTemp = Me.Entities.TimeSheetEntry_subAttendance(childID, providerID, startDate, stopDate).ToList()
            attendanceListingTemp = attendanceListingTemp.Distinct().ToList()

            ' Only consecutive rows with the same AttendanceID are merged. For example, IDs 5, 5,
            ' 7 give two displays, while 5, 7, 5 give three, so this depends on the procedure
            ' returning each attendance's rows together.
            For Each att In attendanceListingTemp
                If nextAttendanceID <> att.AttendanceID Then
                    ' Runs one detail query for each distinct attendance.
                    Dim dets As List(Of tmpAttendanceHistoryDetail) = Me.Entities.tmpAttendanceHistoryDetails.Where(Function(e) e.AttendanceHistoryID = att.AttendanceID).ToList()
                    thisquery.Add(New AttendanceHistoryDisplay(att, dets))
                End If
                nextAttendanceID = att.AttendanceID
            Next

            Return thisquery.OrderBy(Function(e) e.TimeSheetEntryAttendance.AttendanceDate).ToList()
        Else
            Return New List(Of AttendanceHistoryDisplay)
        End If


    End Function

    ''' <summary>
    ''' Returns the first matching row for the attendance and detail pair, or Nothing.
    ''' </summary>
    Public Function FindFromTmpAttendance(AttendanceID As Integer,
                                          AttendanceDetailID As Integer) As TimeSheetEntry_subAttendance_Item

        Return Me.Entities.AttendanceHistoryDetail_TimeSheetEntry_Find(AttendanceID, AttendanceDetailID).FirstOrDefault()

    End Function

    ''' <summary>
    ''' Inserts through the function import, using the caller's child and provider instead of any on
    ''' the record. Returns the first value, and reading .Value throws if it is null or missing.
    ''' </summary>
    Public Function CreateAttendance(record As TimeSheetEntry_subAttendance_Item,
                                     ChildID As Integer,
                                     ProviderID As Integer) As Integer

        Return Me.Entities.AttendanceHistoryDetail_TimeSheetEntry_Insert(record.AttendanceHistoryDetailID,
                                                                         record.AttendanceDate,
                                                                         ChildID,
                                                                         ProviderID,
                                                                         record.TimeIn,
                                                                         record.TimeOut,
                                                                         record.Hours,
                                                                         record.ProgramID,
                                                                         record.ClassroomID,
                                                                         record.ScheduleDetailID,
                                                                         record.RateTypeID,
                                                                         record.FullTimeRate,
                                                                         record.PartTimeRate,
                                                                         record.ScheduleDetailMatch).FirstOrDefault().Value

    End Function

    Public Function CalculateWeeklyHours(childID As Integer?,
                                         providerID As Integer?,
                                         startDate As DateTime?,
                                         stopDate As DateTime?) As List(Of TimeSheetEntry_subAttendance_TotalEveningWeekend_Item)
        Return Me.Entities.TimeSheetEntry_subAttendance_TotalEveningWeekend(childID, providerID, startDate, stopDate).ToList()

    End Function

    Public Function CheckAttendance(childID As Integer?,
                                    providerID As Integer?,
                                    startDate As Date?,
                                    stopDate As Date?) As Boolean

        ' True when the function's first value is nonzero. A missing or null value throws on
        ' .Value.
        Return Me.Entities.TimeSheetEntry_CheckAttendance(childID, providerID, startDate, stopDate).FirstOrDefault().Value <> 0

    End Function
    Public Function DefaultAttendance(childID As Integer?,
                                    providerID As Integer?,
                                    startDate As Date?,
                                    stopDate As Date?) As Boolean

        ' The function import's result is converted implicitly to Boolean.
        Return Me.Entities.TimeSheetEntry_DefaultAttendance(childID, providerID, startDate, stopDate)

    End Function
    Public Function DeleteAttendance(AttendanceHistoryDetailID As Integer) As Integer

        Return Me.Entities.AttendanceHistoryDetail_Delete(AttendanceHistoryDetailID)

    End Function

    ''' <summary>
    ''' Both transfer functions return a value converted implicitly to Boolean. The temporary rows
    ''' they act on are the tmpAttendanceHistoryDetails that the display and rate methods read.
    ''' </summary>
    Public Function PermToTmpTransfer(childID As Integer?,
                                      providerID As Integer?,
                                      startDate As Date?,
                                      stopDate As Date?) As Boolean

        Return Me.Entities.sinsAttendanceHistoryDetail_Temp(childID, providerID, startDate, stopDate)

    End Function

    Public Function TempToPermTransfer(childID As Integer?,
                                       providerID As Integer?,
                                       startDate As Date?,
                                       stopDate As Date?) As Boolean

        Return Me.Entities.TransferAttendanceHistoryDetailFromTemp(childID, providerID, startDate, stopDate)

    End Function

    ''' <summary>
    ''' Passes the record's values with the caller's child and provider to the update function.
    ''' MonthStartDate and MonthStopDate are not sent.
    ''' </summary>
    Public Function UpdateAttendance(record As TimeSheetEntry_subAttendance_Item,
                                     ChildID As Integer,
                                     ProviderID As Integer,
                                     MonthStartDate As Date,
                                     MonthStopDate As Date) As Integer
        Return Me.Entities.AttendanceHistoryDetail_TimeSheetEntry_Update(record.AttendanceHistoryDetailID,
                                                                         record.AttendanceDate,
                                                                         ChildID,
                                                                         ProviderID,
                                                                         record.TimeIn,
                                                                         record.TimeOut,
                                                                         record.Hours,
                                                                         record.ProgramID,
                                                                         record.ClassroomID,
                                                                         record.ScheduleDetailID,
                                                                         record.RateTypeID,
                                                                         record.FullTimeRate,
                                                                         record.PartTimeRate,
                                                                         record.ScheduleDetailMatch)

    End Function

    Public Function UpdateAttendanceNotes(ChildID As Integer,
                                          ProviderID As Integer,
                                          MonthStartDate As Date,
                                          MonthStopDate As Date,
                                          PaymentNotes As String,
                                          FamilySpecialistsNotes As String) As Integer

        Return Me.Entities.AttendanceHistoryDetail_TimeSheetEntry_UpdateNotes(ChildID,
                                                                              ProviderID,
                                                                              MonthStartDate,
                                                                              MonthStopDate,
                                                                              PaymentNotes,
                                                                              FamilySpecialistsNotes)

    End Function

    ''' <summary>
    ''' Applies the absence type first, then updates rates. Detail rows for the attendance are
    ''' counted before and after the absence update.
    ''' </summary>
    Public Function UpdateAttendanceRate(AttendanceHistoryID As Integer?,
                                         ChildID As Integer?,
                                         AbsenceTypeID As Integer?,
                                         RateTypeID As Integer?,
                                         FullTimeRate As Decimal?,
                                         PartTimeRate As Decimal?,
                                         AttendanceDate As Date?) As Integer
        Dim total As Integer
        Dim detailsBefore, detailsAfter As List(Of tmpAttendanceHistoryDetail)
        detailsBefore = Me.Entities.tmpAttendanceHistoryDetails.Where(Function(e) e.AttendanceHistoryID = AttendanceHistoryID).ToList()
        Me.Entities.AttendanceHistoryDetail_TimeSheetEntry_UpdateAbsences(ChildID, AttendanceDate, AbsenceTypeID)
        detailsAfter = Me.Entities.tmpAttendanceHistoryDetails.Where(Function(e) e.AttendanceHistoryID = AttendanceHistoryID).ToList()
        ' If rows existed before the absence update and none remain after it, the day has been
        ' removed, and the method throws instead of updating rates. For example, 3 rows before and
        ' 0 after throws; 0 before and 0 after still runs the rate update.
        If Not (detailsBefore.Count > 0 And detailsAfter.Count = 0) Then
            total = Me.Entities.AttendanceHistoryDetail_TimeSheetEntry_UpdateRates(AttendanceHistoryID, RateTypeID, FullTimeRate, PartTimeRate)
        Else
            ' CDate on a null AttendanceDate throws InvalidCastException, so this message assumes
            ' a date was given.
            Throw New ModelValidation.ModelValidationException("Day " & CDate(AttendanceDate) & " is removed because days with absences are set to not pay in system option.")
        End If
        Return total
    End Function

    ''' <summary>
    ''' StartDate, StopDate and Rates arrive as strings. CDate and CDec parse them with the current
    ''' culture and throw InvalidCastException on text they cannot parse.
    ''' </summary>
    Public Function UpdateAttendanceRate_Bulk(AttendanceHistoryID As Integer?,
                                              ChildID As Integer?,
                                              ProviderID As Integer?,
                                              StartDate As String,
                                              StopDate As String,
                                              RateTypeID As Integer?,
                                              CareTimeID As Integer?,
                                              Rates As String,
                                              UpdateAll As Integer?) As Integer

        Return Me.Entities.sAttendanceHistoryDetail_TimeSheetEntry_UpdateRates_Bulk(AttendanceHistoryID, ChildID, ProviderID, CDate(StartDate), CDate(StopDate), RateTypeID, CareTimeID, CDec(Rates), UpdateAll)

    End Function

    ''' <summary>
    ''' Multi-row variant of Calculate. It also requires the edit right and a "Schedule" division
    ''' check, but adds division, APID, specialist and attendance options, and calls
    ''' ExecuteProcedure with the extra arguments False and 5600. Returns True only when the result
    ''' is 0.
    ''' </summary>
    Public Function Calculate_Multiple(DivisionID As Integer,
                                       Startdate As Date,
                                       Stopdate As Date,
                                       ChildID As Integer?,
                                       ProviderID As Integer?,
                                       ProviderAPID As String,
                                       ProgramID As Integer?,
                                       SpecialistID As Integer?,
                                       PaymentSource As Integer,
                                       IncludeAttendance As Integer) As Boolean

        If Me.SecurityValidations.HasEditRights("You do not have permission to calculate provider payments.") Then
            'Validate divisions
            If Me.ValidateDivision(ChildID, ProviderID, ProviderAPID, ProgramID, DivisionID, Startdate, Stopdate, "", "Schedule") Then

                Dim UseAttendance As Integer
                ' A PaymentSource of 1 sends UseAttendance 0; any other value sends 1.
                If PaymentSource = 1 Then
                    UseAttendance = 0
                Else
                    UseAttendance = 1
                End If


                'Build parameters list
                Dim sqlparams(14) As SqlParameter
                sqlparams(0) = New SqlParameter("@criOption", 1)
                sqlparams(1) = New SqlParameter("@criDebug", 0)
                sqlparams(2) = New SqlParameter("@criFamilyID", 0)
                sqlparams(3) = New SqlParameter("@criChildID", DefaultIfEmpty(ChildID, 0))
                sqlparams(4) = New SqlParameter("@criProgramID", DefaultIfEmpty(ProgramID, 0))
                sqlparams(5) = New SqlParameter("@criScheduleID", 0)
                sqlparams(6) = New SqlParameter("@criProviderID", DefaultIfEmpty(ProviderID, 0))
                sqlparams(7) = New SqlParameter("@criProviderAPID", DefaultIfEmpty(ProviderAPID, DBNull.Value))
                sqlparams(8) = New SqlParameter("@criStartDate", Startdate)
                sqlparams(9) = New SqlParameter("@criStopDate", Stopdate)
                sqlparams(10) = New SqlParameter("@criUserID", Me.UserID)
                sqlparams(11) = New SqlParameter("@criDivisionID", DivisionID)
                sqlparams(12) = New SqlParameter("@criSpecialistID", DefaultIfEmpty(SpecialistID, 0))
                sqlparams(13) = New SqlParameter("@criUseAttendance", UseAttendance)
                sqlparams(14) = New SqlParameter("@criIncludeAttendance", IncludeAttendance)

                'Execute stored procedure
                Dim dbUtilities As New DatabaseUtilities(Me.Entities.Connection)
                Return dbUtilities.ExecuteProcedure("spCalc", False, 5600, sqlparams) = 0
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Function ReturnDetail_Multiple(DivisionID As Integer,
                                          Startdate As Date,
                                          Stopdate As Date,
                                          ChildID As Integer?,
                                          ProviderID As Integer?,
                                          ProviderAPID As String,
                                          ProgramID As Integer?,
                                          SpecialistID As Integer?,
                                          IncludeAttendance As Integer) As List(Of ProviderPaymentEntry_Item)

        ' A null ProviderID is checked as provider 0. A failed check returns an empty list, while
        ' ReturnDetail throws in the same case.
        If SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, "View", ModelValidation.SecurityValidator.RestrictionType.Provider, ProviderID.GetValueOrDefault()) = True Then
            Return Me.Entities.ProviderPaymentEntry_lstDetail_Multiple(DivisionID, ChildID, ProviderID, DefaultIfEmpty(ProviderAPID, Nothing), ProgramID, Startdate, Stopdate, Me.UserID, SpecialistID, IncludeAttendance).ToList()
        Else
            Return New List(Of ProviderPaymentEntry_Item)
        End If

    End Function

    Public Function ValidatePayFamily(DivisionID As Integer,
                                      Startdate As Date,
                                      Stopdate As Date,
                                      ChildID As Integer?,
                                      ProviderID As Integer?,
                                      ProgramID As Integer?,
                                      SpecialistID As Integer?,
                                      IncludeAttendance As Integer) As Integer

        ' The first value of the pay-family function, with 0 as fallback through DefaultIfEmpty.
        ' SpecialistID and IncludeAttendance are not sent.
        Return DefaultIfEmpty(Me.Entities.ProviderPaymentEntry_ValidatePayFamily(DivisionID, Startdate, Stopdate, ChildID, ProviderID, ProgramID).FirstOrDefault(), 0)

    End Function

    Public Function ValidateNullscheduleStartDate(DivisionID As Integer,
                                                  Startdate As Date,
                                                  Stopdate As Date,
                                                  ChildID As Integer?,
                                                  ProviderID As Integer?,
                                                  ProgramID As Integer?,
                                                  SpecialistID As Integer?,
                                                  IncludeAttendance As Integer) As Integer
        ' The check runs only when the option is nonzero (-1 from NullScheduleStartDateSysOpt);
        ' otherwise the result is 0 without a database call.
        Dim systemoption As Integer = NullScheduleStartDateSysOpt()
        Dim validationresult As Integer = 0
        If systemoption <> 0 Then
            validationresult = Me.Entities.ProviderPaymentEntry_ValidateNullScheduleStartDate(DivisionID, Startdate, Stopdate, ChildID, ProviderID, ProgramID, SpecialistID, IncludeAttendance).FirstOrDefault().Value
        End If
        Return validationresult
    End Function

    ''' <summary>
    ''' Returns an ArrayList with exactly two decimals: index 0 holds the current user's entry total
    ''' for the range, and index 1 holds the computed RMR. Both stay 0 unless intRMRExcess is above
    ''' 1 and both IDs are positive.
    ''' </summary>
    Public Function MonthlyRMRTotals(childID As Integer,
                                     providerID As Integer,
                                     startDate As Date,
                                     stopDate As Date,
                                     Optional ByVal intRMRExcess As Integer = 0) As ArrayList

        Dim curTotal As Decimal = 0
        Dim curRMR As Decimal = 0
        Dim WeekendEveningPercent As Decimal = 0

        Dim arrReturn As New ArrayList
        Dim dbUtilities As New DatabaseUtilities(Me.CAREDataRepository.Entities.Connection)

        If intRMRExcess > 1 And childID > 0 And providerID > 0 Then
            ' Calculate RMR.
            Dim providerTypeID As Integer = Me.Entities.Providers.First(Function(p) p.ID = providerID).ProviderTypeID.Value
            Dim childDOB As Date? = Me.Entities.Children.First(Function(c) c.ID = childID).BirthDate
            Dim specialNeeds, exceptionalNeeds, severelyHandicapped As Boolean
            specialNeeds = False
            exceptionalNeeds = False
            severelyHandicapped = False

            Dim sqlparams0 As New List(Of SqlParameter)
            sqlparams0.Add(New SqlParameter("@criChildID", childID))
            sqlparams0.Add(New SqlParameter("@criStartDate", startDate))
            sqlparams0.Add(New SqlParameter("@criStopDate", stopDate))
            Dim ds0 As DataSet = dbUtilities.ExecuteProcedureReturnDataSet("sfrmTimeSheetEntry_Child", sqlparams0.ToArray())

            ' The need flags stay False when the child procedure returns no row. Otherwise the
            ' first row's columns are converted implicitly to Boolean.
            If ds0.Tables(0).Rows.Count > 0 Then
                specialNeeds = ds0.Tables(0).Rows(0).Item("SpecialNeeds")
                exceptionalNeeds = ds0.Tables(0).Rows(0).Item("ExceptionalNeeds")
                severelyHandicapped = ds0.Tables(0).Rows(0).Item("SeverelyHandicapped")
            End If

            Dim sqlparams As New List(Of SqlParameter)
            sqlparams.Add(New SqlParameter("@criChildID", childID))
            sqlparams.Add(New SqlParameter("@criProviderID", providerID))
            sqlparams.Add(New SqlParameter("@criStartDate", startDate))
            sqlparams.Add(New SqlParameter("@criStopDate", stopDate))
            Dim ds As DataSet = dbUtilities.ExecuteProcedureReturnDataSet("sfrmTimeSheetEntry_TotalEveningWeekend", sqlparams.ToArray())
            ' The evening and weekend percent is taken from the first row and passed to ReturnRMR
            ' as a string.
            If ds.Tables(0).Rows.Count > 0 Then
                WeekendEveningPercent = ds.Tables(0).Rows(0).Item("EveningWeekendPercent")
            End If

            Dim ruleRMR As New ValidateRMR(Me.CAREDataRepository.Entities, Me.Username)

            ' Age comes from Utilities.CalculateAge at startDate. The rate type passed is fixed at
            ' "04", which ValidateRateTypeUnits labels Monthly, and the care time argument is
            ' fixed at "01".
            curRMR = ruleRMR.ReturnRMR(providerID, providerTypeID, "04", "01", Utilities.CalculateAge(childDOB.Value, startDate),
                                       startDate, specialNeeds, False, False, exceptionalNeeds, severelyHandicapped, CStr(WeekendEveningPercent))

            ' Calculate total
            ' only for Pay Month
            Dim entries = (From ppe In Me.Entities.ProviderPaymentEntries.Include("RateType").Include("CareTime").Include("Child").Include("Provider").Include("PaymentType")
                           Where ppe.Child.ID = childID And ppe.Provider.ID = providerID And ppe.StartDate <= stopDate And ppe.StopDate >= startDate And ppe.User.ID = Me.UserID
                           Select ppe.Total).ToList().Sum()

            ' The total sums Total over entries that overlap the range for this child and provider
            ' and belong to the current user, so entries calculated by other users are excluded.
            curTotal = entries
        End If

        arrReturn.Add(curTotal)
        arrReturn.Add(curRMR)

        Return arrReturn

    End Function

    ''' <summary>
    ''' Decides whether both payments apply when curTotal exceeds curRMR, and records a monthly RMR
    ''' row when MonthlyRMR is set and the mode is 2 or 3. Any other intRMRExcess, or a total that
    ''' does not exceed the RMR, returns False with no insert.
    ''' </summary>
    Public Function CompareTotalToRMR(ByVal childID As Integer,
                                     ByVal providerID As Integer,
                                     ByVal startDate As Date,
                                     ByVal stopDate As Date,
                                     ByVal curTotal As Decimal,
                                     ByVal curRMR As Decimal,
                                     ByVal intRMRExcess As Integer,
                                     Optional ByVal MonthlyRMR As Boolean = False,
                                     Optional ByVal OverrideMonthlyRMR As Boolean = False) As Boolean

        Dim intInsert As Integer
        Dim bolPayBoth As Boolean = False

        If curTotal > curRMR Then
            ' Insert into MonthlyRMR table if this is first instance when Total > RMR.
            Select Case intRMRExcess
                Case 2  ' Warning
                    If MonthlyRMR Then
                        intInsert = 1
                        bolPayBoth = False
                    Else
                        intInsert = 0
                        bolPayBoth = False
                    End If
                ' For example, a total of 900 against an RMR of 800 in mode 3, with MonthlyRMR
                ' False and OverrideMonthlyRMR True, returns True and inserts nothing.
                Case 3  ' Calculate Monthly

                    If MonthlyRMR Then
                        intInsert = 1
                        bolPayBoth = False
                    Else
                        intInsert = 0
                        If OverrideMonthlyRMR Then
                            bolPayBoth = True
                        Else
                            bolPayBoth = False
                        End If

                    End If
            End Select
            If intInsert = 1 Then
                Me.InsertMonthlyRMR(childID, providerID, startDate, stopDate, curRMR)
            End If

        End If

        Return bolPayBoth

    End Function

    ''' <summary>
    ''' Writes the RMR amount for the child, provider and range through
    ''' sfrmTimeSheetEntry_InsertMonthlyRMR and returns the procedure result.
    ''' </summary>
    Public Function InsertMonthlyRMR(ByVal childID As Integer,
                            ByVal providerID As Integer,
                            ByVal startDate As Date,
                            ByVal stopDate As Date,
                            ByVal rmr As Decimal) As Integer

        Dim sqlparams As New List(Of SqlParameter)
        sqlparams.Add(New SqlParameter("@criChildID", childID))
        sqlparams.Add(New SqlParameter("@criProviderID", providerID))
        sqlparams.Add(New SqlParameter("@criStartDate", startDate))
        sqlparams.Add(New SqlParameter("@criStopDate", stopDate))
        sqlparams.Add(New SqlParameter("@criMonthlyRMR", rmr))

        Dim dbUtilities As New DatabaseUtilities(Me.CAREDataRepository.Entities.Connection)
        Return dbUtilities.ExecuteProcedure("sfrmTimeSheetEntry_InsertMonthlyRMR", sqlparams.ToArray())

    End Function

    ''' <summary>
    ''' Computes the maximum allowed units for the rate type over the range and reports whether
    ''' Units fits. The proration option chooses between local arithmetic and the database. The
    ''' dictionary has string keys, so 0 and 1 become "0" and "1", and the values become strings
    ''' such as "True" and "2".
    ''' </summary>
    Public Function ValidateRateTypeUnits(ChildID As Integer,
                                          ProviderID As Integer,
                                          RateTypeID As Integer,
                                          CareTimeID As Integer,
                                          Units As Decimal,
                                          StartDate As Date,
                                          StopDate As Date) As Dictionary(Of String, String)
        Dim max As Single
        Dim result As New Dictionary(Of String, String)
        Dim counter As Integer
        Dim startDOM, stopDOM As Date
        Dim days As Integer
        Dim isValid As Boolean
        If UnitProrationOpt() = 1 Then
            ' RateTypeID is an Integer. Case "01" is converted to 1 for the comparison, so these
            ' cases match 1 to 4.
            Select Case RateTypeID
                Case "01" 'Hourly
                    ' Allows 24 units per calendar day, counting both ends. For example, a
                    ' three-day range allows 72.
                    max = (StopDate.Subtract(StartDate).Days + 1) * 24
                Case "02" 'Daily
                    max = (StopDate.Subtract(StartDate).Days + 1) * 1
                Case "03" 'Weekly
                    ' Allows 0.2 units per day, so a ten-day range allows 2.
                    max = (StopDate.Subtract(StartDate).Days + 1) * 0.2
                Case "04" 'Monthly
                    startDOM = New Date(StartDate.Year, StartDate.Month, 1)

                    ' DateDiff with "m" counts month boundaries crossed, so the loop runs once per
                    ' calendar month touched. Each month adds its covered days divided by its
                    ' length, rounded to two decimals through Format.
                    For counter = 1 To DateDiff("m", StartDate, StopDate) + 1
                        Dim firstdate As New Date(startDOM.Year, startDOM.Month, 1)
                        Dim midDate As Date = firstdate.AddMonths(1)
                        stopDOM = midDate.AddDays(-1)
                        days = DatePart("d", stopDOM)
                        If stopDOM <= StopDate Then
                            ' For example, from the 15th of a 31-day month to the 10th of the next
                            ' 29-day month: the first pass adds 17/31 ≈ .55, the second adds 10/29
                            ' ≈ .34, and max ends near 0.89.
                            max += Format((((stopDOM.Subtract(If(counter = 1, StartDate, startDOM)).Days + 1) / days)), "#.00")
                        Else
                            ' A month that ends after StopDate counts from that month's first day
                            ' up to StopDate.
                            max += Format((((StopDate.Subtract(startDOM).Days + 1) / days)), "#.00")
                        End If
                        startDOM = midDate
                    Next
                Case Else 'Others
                    ' Other rate types have no cap: max equals Units, so the check always passes.
                    max = Units
            End Select

        Else
            If RateTypeID = "03" Or RateTypeID = "04" Then
                ' Without local proration, weekly and monthly caps come from the database. .Value
                ' throws if the function returns no row or a null.
                max = Me.Entities.TimeSheetEntry_ValidateUnits(ChildID, ProviderID, StartDate, StopDate, CStr(RateTypeID)).FirstOrDefault().Value
            ElseIf RateTypeID = "01" Then
                max = (StopDate.Subtract(StartDate).Days + 1) * 24
            ElseIf RateTypeID = "02" Then
                max = (StopDate.Subtract(StartDate).Days + 1) * 1
            Else
                max = Units
            End If
        End If

        If Units > max Then
            isValid = False
        Else
            isValid = True
        End If
        result.Add(0, isValid)
        result.Add(1, max)
        Return result

    End Function

    ''' <summary>
    ''' Derives the special-needs flags from the scheduled child's first special need that overlaps
    ''' the range and whose code is not "26". It then delegates to the longer ReturnRMR overload
    ''' with those flags, passing Nothing for one argument.
    ''' </summary>
    Public Function ValidateRMR(ProviderID As Integer,
                                ProgramID As Integer?,
                                ProviderTypeID As Integer,
                                RateTypeID As String,
                                CareTimeID As String,
                                Age As Single,
                                StartDate As Date,
                                StopDate As Date,
                                Rate As Decimal,
                                Weekend As Boolean,
                                Evening As Boolean,
                                ScheduleID As Integer,
                                PaymentTypeID As Integer,
                                EveningWeekendPercent As String) As List(Of String)

        Dim rule As New ValidateRMR(Me.CAREDataRepository.Entities, Me.Username)
        Dim SN, EN, SH As Boolean
        Dim snCurrent As ChildSpecialNeed = Nothing
        SN = False
        EN = False
        SH = False

        Dim sched = Me.Entities.Schedules.Where(Function(e) e.ID = ScheduleID).FirstOrDefault()
        If sched IsNot Nothing Then
            ' FirstOrDefault means only one special-need record is considered, even when several
            ' overlap the range.
            snCurrent = Me.Entities.ChildSpecialNeeds.Include("SpecialNeed").Where(Function(e) e.ChildID = sched.ChildID And e.SpecialNeed.Code <> "26" And (e.StartDate <= StopDate Or e.StartDate = Nothing) And (e.StopDate >= StartDate Or e.StopDate = Nothing)).FirstOrDefault()
            If snCurrent IsNot Nothing Then
                SN = True
                ' Code "22" sets EN and code "24" sets SH; SN is set for any non-"26" record
                ' found.
                If snCurrent.SpecialNeed.Code = "22" Then
                    EN = True
                End If

                If snCurrent.SpecialNeed.Code = "24" Then
                    SH = True
                End If
            End If
        End If

        Return rule.ReturnRMR(ProviderID, ProgramID, ProviderTypeID, RateTypeID, CareTimeID, Age, StartDate, Rate, SN, Weekend, Evening, EN, SH, Nothing, ScheduleID, PaymentTypeID, EveningWeekendPercent)

    End Function

#End Region

#Region "Compiled Linq Queries"

    ''' <summary>
    ''' Shared means one compiled delegate serves every repository instance and context. The context
    ''' is passed in on each call.
    ''' </summary>
    Shared _DetailList_Compiled As Func(Of CAREEntities, Integer, Integer, Integer, Date?, Date?, IQueryable(Of ProviderPaymentEntry))

    Private Sub Compile_ListDetail()

        ' The query is compiled on first use; later calls only run the cached delegate.
        If _DetailList_Compiled Is Nothing Then
            ' Filters by child, provider, the current user and range overlap, includes the five
            ' navigations the detail grid reads, and orders by StartDate.
            _DetailList_Compiled = CompiledQuery.Compile(Function(ctx As CAREEntities, currentUserID As Integer, ChildID As Integer, providerID As Integer, StartDate As Date?, StopDate As Date?) _
                                                             ctx.ProviderPaymentEntries.Include("RateType").Include("CareTime").Include("Child").Include("Provider").Include("PaymentType") _
                                                             .Where(Function(ppe) ppe.Child.ID = ChildID And ppe.Provider.ID = providerID And ppe.StartDate <= StopDate And ppe.StopDate >= StartDate And ppe.User.ID = currentUserID) _
                                                             .OrderBy(Function(ppe) ppe.StartDate))
        End If

    End Sub

#End Region

End Class

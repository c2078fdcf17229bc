' Provides data access for two child-welfare record types: report headers keyed by division, and
' schedule compliance records with their linked tasks, each with an entity validator. Each
' repository's constructor sets the object name and permission messages and wires its validators
' before any other call. Public operations check the caller's object-level rights first, then run
' validation, save through the shared Entities context, and re-read the saved row with Find. For
' compliance records, SetFamilyDivisionID copies the division, family and provider behind a
' schedule into fields that the division and data-restriction checks read, so it must run before
' those checks.
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Linq.Expressions
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

''' <summary>
''' Repository for report header records, where a division's header is stored and found by
''' DivisionID rather than by a separate key.
''' </summary>
Public Class CW115ReportHeaderRepository
    Inherits SecureRecordRepository(Of CW115ReportHeader)

    ''' <summary>
    ''' Header-specific rules, kept in a field so Create and Update can call it directly as well as
    ''' through the Validators list.
    ''' </summary>
    Private CW115ReportHeaderValidations As CW115ReportHeaderValidator

    ''' <summary>
    ''' Order matters: CAREDataRepository and ObjectName are set before the rights lookup and the
    ''' validators, because those read both values.
    ''' </summary>
    Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.new(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "CW115Report"

        CannotAddMessage = "You do not have permission to add report header information."
        CannotDeleteMessage = "You do not have permission to delete report header information."
        CannotEditMessage = "You do not have permission to edit report header information."
        CannotViewMessage = "You do not have permission to view report header information."
        ' Rights for the "CW115Report" object are looked up once here and handed to the security
        ' validator.
        Rights = SecurityRepository.FindObjectRights(ObjectName)

        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights)
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName)
        CW115ReportHeaderValidations = New CW115ReportHeaderValidator(Me)
        ' The three validators are also registered in the base Validators collection.
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
        Validators.Add(CW115ReportHeaderValidations)
    End Sub

    ''' <summary>
    ''' Runs the add-rights check, then the header rules, then inserts and saves; after saving it
    ''' re-reads by DivisionID, so the returned header is the first row for that division.
    ''' </summary>
    Public Overrides Function Create(record As CW115ReportHeader) As CW115ReportHeader

        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            If CW115ReportHeaderValidations.Validate(record) Then
                Entities.CW115ReportHeaders.AddObject(record)
                SaveChanges()
                Return Find(record.DivisionID)
            Else
                Throw New ModelValidationException("There was a problem trying to add the family.  Please review the errors below:")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Needs only delete rights, with no field validation; the record is marked deleted in the
    ''' context and removed by SaveChanges.
    ''' </summary>
    Public Overrides Function Delete(record As CW115ReportHeader) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            Entities.DeleteObject(record)
            SaveChanges()
            Return True
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' The record comes from Find, which runs its own view-rights check, so a caller needs both
    ''' edit and view rights to get it.
    ''' </summary>
    Public Overrides Function Edit(id As Integer) As CW115ReportHeader

        If SecurityValidations.HasEditRights(CannotAddMessage) Then
            Return Find(id)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Returns an unsaved blank header with no database access, provided the caller has add rights.
    ''' </summary>
    Public Overrides Function [New]() As CW115ReportHeader
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Return New CW115ReportHeader()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Pre-fills DivisionID so the new header already carries the key that Create and Find use.
    ''' </summary>
    Public Overloads Function [New](divisionID As Integer) As CW115ReportHeader
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Dim newHeader As CW115ReportHeader = New CW115ReportHeader()
            newHeader.DivisionID = divisionID
            Return newHeader
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' The record is not attached here, so SaveChanges only persists it if the context is already
    ''' tracking it, for example from an earlier Edit or Find.
    ''' </summary>
    Public Overrides Function Update(record As CW115ReportHeader) As CW115ReportHeader
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            If CW115ReportHeaderValidations.Validate(record) Then
                SaveChanges()
                Return Find(record.DivisionID)
            Else
                Throw New ModelValidationException("There was a problem trying to add the family.  Please review the errors below:")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Returns Nothing when the division has no header; if several rows share the division,
    ''' FirstOrDefault picks one.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As CW115ReportHeader

        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return Entities.CW115ReportHeaders.Where(Function(c) c.DivisionID = id).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

End Class


''' <summary>
''' Applies phone-format rules to the FaxNumber and PhoneNumber properties of a report header.
''' </summary>
Public Class CW115ReportHeaderValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of CW115ReportHeader)

    Dim repository As CW115ReportHeaderRepository
    Dim entityRecord As CW115ReportHeader


    ''' <summary>
    ''' Both rules are built once per repository and reused on every Validate call.
    ''' </summary>
    Sub New(ByRef repository As CW115ReportHeaderRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)

        Me.repository = repository
        Validations.Add(New ValidatePhone("PhoneNumber", "A valid phone number is required. Please enter a 10-digit phone number starting with area code."))
        Validations.Add(New ValidatePhone("FaxNumber", "A valid fax number is required."))


    End Sub

    ''' <summary>
    ''' IsValid is reset first, and every rule runs even after one fails, so each failing rule can
    ''' record its message; for example, a good phone number with a bad fax number still returns
    ''' False.
    ''' </summary>
    Public Function Validate(ByRef eligibilityToValidate As CW115ReportHeader) As Boolean Implements ICustomEntityValidator(Of CW115ReportHeader).Validate

        IsValid = True
        entityRecord = eligibilityToValidate

        For Each validator As ValidationBase In Validations
            If Not validator.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function
End Class

''' <summary>
''' Repository for compliance checks on a schedule; permission scope comes from the family and
''' provider attached to the schedule.
''' </summary>
Public Class ScheduleComplianceRepository
    Inherits EntityListRepository(Of ScheduleCompliance)

    Public ScheduleComplianceValidator As ScheduleComplianceValidator
    ''' <summary>
    ''' scheduleID defaults to 0, and the scope fields change only when a schedule with that ID
    ''' exists.
    ''' </summary>
    Sub New(ByRef EntityData As CAREEntities, Username As String, Optional scheduleID As Integer = 0)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "ScheduleComplianceForm"

        CannotAddMessage = "You do not have permission to add a new Schedule compliance record."
        CannotDeleteMessage = "You do not have permission to delete Schedule compliance records."
        CannotEditMessage = "You do not have permission to edit Schedule compliance records."
        CannotViewMessage = "You do not have permission to view Schedule compliance records."
        ScheduleComplianceValidator = New ScheduleComplianceValidator(Me)
        ' The entity validator is published as PrimaryValidator, which Create and Update call,
        ' before scope is set and base Initialize runs.
        PrimaryValidator = ScheduleComplianceValidator

        SetFamilyDivisionID(scheduleID)

        Initialize()

    End Sub

    ''' <summary>
    ''' Eager-loads Specialist, Schedule and each task link's ComplianceTask, keeps rows for one
    ''' schedule and sorts newest due date first; the default 0 matches only rows whose ScheduleID
    ''' is 0.
    ''' </summary>
    Public Overrides Function List(Optional ScheduleID As Integer = 0) As List(Of ScheduleCompliance)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return Entities.ScheduleCompliances.Include("Specialist").Include("Schedule").Include("ScheduleComplianceTasks.ComplianceTask").Where(Function(e) e.ScheduleID = ScheduleID).OrderByDescending(Function(e) e.DueDate).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' submitFromAdd chooses whether the compliance-task validator runs: False runs it, True skips
    ''' it. Otherwise the checks run in a fixed order, each with its own error: object add rights,
    ''' then division, family and provider restrictions, custom properties, and finally the entity
    ''' rules.
    ''' </summary>
    Public Function Create(record As ScheduleCompliance, submitFromAdd As Boolean) As ScheduleCompliance
        Dim recordToAdd As Object = New Object
        Dim okToAdd As Boolean
        Dim updateValidator As ValidateComplianceTask
        ' A fresh task validator is created and added to Validators on each call.
        updateValidator = New ValidateComplianceTask(Me)
        Validators.Add(updateValidator)


        ' Typed as Object so the audit properties below can be set by late binding when the entity
        ' has them.
        recordToAdd = record
        okToAdd = True
        ' Scope is taken from the record's own schedule, so a caller cannot borrow another
        ' schedule's division.
        SetFamilyDivisionID(record.ScheduleID)


        ' The division result is computed here but only reported after the add-rights check
        ' passes.
        If Not SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Add") Then
            okToAdd = False
        End If
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            If okToAdd Then
                ' Restriction type 0 is checked against the schedule's family, and type 1 below
                ' against its provider.
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID) Then
                    If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 1, UserProviderID) Then
                        If CustomPropertiesValidations.Validate(recordToAdd) Then
                            If PrimaryValidator.Validate(record) Then
                                If Not submitFromAdd Then
                                    If (updateValidator.Validate(recordToAdd)) Then
                                        ' Entry audit fields are set only if the entity type
                                        ' exposes them, found by reflection.
                                        If Not (recordToAdd.GetType.GetProperty("EntryUserID") Is Nothing) Then
                                            recordToAdd.EntryUserID = UserID
                                        End If
                                        If Not (recordToAdd.GetType.GetProperty("EntryDate") Is Nothing) Then
                                            recordToAdd.EntryDate = Date.Now
                                        End If
                                        Entities.AddToScheduleCompliances(recordToAdd)
                                        SaveChanges()
                                        ' Re-reads the new row by its generated ID, which loads
                                        ' Specialist, instead of returning the raw input.
                                        Return Find(recordToAdd.ID)
                                    Else
                                        Throw New ModelValidationException(updateValidator.Message)
                                    End If
                                Else
                                    ' Same stamping and insert as above, without the task
                                    ' validator.
                                    If Not (recordToAdd.GetType.GetProperty("EntryUserID") Is Nothing) Then
                                        recordToAdd.EntryUserID = UserID
                                    End If
                                    If Not (recordToAdd.GetType.GetProperty("EntryDate") Is Nothing) Then
                                        recordToAdd.EntryDate = Date.Now
                                    End If
                                    Entities.AddToScheduleCompliances(recordToAdd)
                                    SaveChanges()
                                    Return Find(recordToAdd.ID)
                                End If
                            Else
                                Throw New ModelValidationException(CreateExceptionMessage)
                            End If
                        Else
                            Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                        End If
                    Else
                        Throw New ModelValidationException("You do not have permission to add data for this provider.")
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
    ''' Scope is set from the record's schedule before the base delete runs its own checks.
    ''' </summary>
    Public Overrides Function Delete(record As ScheduleCompliance) As Boolean

        SetFamilyDivisionID(record.ScheduleID)

        Return MyBase.Delete(record)
    End Function
    ''' <summary>
    ''' Works like Create but stamps UpdateUserID and UpdateDate and never attaches the record, so
    ''' the context must already track it for SaveChanges to write it.
    ''' </summary>
    Public Function Update(record As ScheduleCompliance, Optional submitFromAdd As Boolean = False) As ScheduleCompliance
        Dim recordToUpdate As Object = New Object
        Dim okToEdit As Boolean
        Dim updateValidator As ValidateComplianceTask
        updateValidator = New ValidateComplianceTask(Me)
        Validators.Add(updateValidator)
        recordToUpdate = record
        okToEdit = True
        SetFamilyDivisionID(record.ScheduleID)
        If Not SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Edit") Then
            okToEdit = False
        End If

        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            If okToEdit Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID) Then
                    If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 1, UserProviderID) Then
                        If CustomPropertiesValidations.Validate(recordToUpdate) Then
                            ' Entity rules run only after all permission and custom-property
                            ' checks have passed.
                            If PrimaryValidator.Validate(record) Then
                                If Not submitFromAdd Then
                                    If (updateValidator.Validate(recordToUpdate)) Then
                                        If Not (recordToUpdate.GetType.GetProperty("UpdateUserID") Is Nothing) Then
                                            recordToUpdate.UpdateUserID = UserID
                                        End If
                                        If Not (recordToUpdate.GetType.GetProperty("UpdateDate") Is Nothing) Then
                                            recordToUpdate.UpdateDate = Date.Now
                                        End If
                                        SaveChanges()
                                        ' Re-reads through Find, which requires view rights.
                                        Return Find(recordToUpdate.ID)
                                    Else
                                        Throw New ModelValidationException(updateValidator.Message)
                                    End If
                                Else
                                    If Not (recordToUpdate.GetType.GetProperty("UpdateUserID") Is Nothing) Then
                                        recordToUpdate.UpdateUserID = UserID
                                    End If
                                    If Not (recordToUpdate.GetType.GetProperty("UpdateDate") Is Nothing) Then
                                        recordToUpdate.UpdateDate = Date.Now
                                    End If
                                    SaveChanges()
                                    Return Find(recordToUpdate.ID)
                                End If
                            Else
                                Throw New ModelValidationException(UpdateExceptionMessage)
                            End If
                        Else
                            Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                        End If
                    Else
                        Throw New ModelValidationException("You do not have permission to edit data for this provider.")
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

    ''' <summary>
    ''' Replaces the whole task list of one compliance record: the same checks as Update, as early
    ''' throws, then every existing link row is deleted and one row per ID is added. For example,
    ''' existing tasks 3 and 5 with taskIDs "5","7" end as 5 and 7.
    ''' </summary>
    Public Function UpdateTasks(ScheduleComplianceID As Integer, taskIDs() As String) As Boolean

        Dim complianceRecord As ScheduleCompliance = Entities.ScheduleCompliances.Where(Function(e) e.ID = ScheduleComplianceID).FirstOrDefault()
        ' If no compliance record has this ID, scope keeps whatever values the fields already
        ' hold.
        If complianceRecord IsNot Nothing Then
            SetFamilyDivisionID(complianceRecord.ScheduleID)
        End If

        If Not SecurityValidations.HasEditRights(CannotEditMessage) Then
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        If Not SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Edit") Then
            Throw New ModelValidationException("You do not have permission to edit data for families outside of your division.")
        End If
        If Not SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID) Then
            Throw New ModelValidationException("You do not have permission to edit data for this family.")
        End If
        If Not SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 1, UserProviderID) Then
            Throw New ModelValidationException("You do not have permission to edit data for this provider.")
        End If

        ' Deletions are only marked in the context here and are committed with the inserts by the
        ' single SaveChanges below.
        For Each entity As ScheduleComplianceTask In Entities.ScheduleComplianceTasks.Where(Function(e) e.ScheduleComplianceID = ScheduleComplianceID)

            Entities.DeleteObject(entity)

        Next

        If taskIDs.Count > 0 Then
            For Each taskID In taskIDs
                ' CInt throws for an ID string that is not numeric, before anything is saved.
                Dim task As ScheduleComplianceTask = New ScheduleComplianceTask() With {.ComplianceTaskID = CInt(taskID),
                                                                                    .ScheduleComplianceID = ScheduleComplianceID}

                Entities.ScheduleComplianceTasks.AddObject(task)
            Next

        End If
        Entities.SaveChanges()
        Return True


    End Function

    ''' <summary>
    ''' An id of 0 returns a new unsaved record for a blank form, without a query; any other id
    ''' loads only Specialist and returns Nothing if no row matches.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As ScheduleCompliance
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            If (id = 0) Then
                Return New ScheduleCompliance
            End If
            Return Entities.ScheduleCompliances.Include("Specialist").Where(Function(pc) pc.ID = id).Select(Function(pc) pc).FirstOrDefault

        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Returns the raw link rows for one compliance record, without loading their ComplianceTask.
    ''' </summary>
    Public Function FindComplianceTasks(id As Integer) As List(Of ScheduleComplianceTask)
        Return Entities.ScheduleComplianceTasks.Where(Function(e) e.ScheduleComplianceID = id).ToList
    End Function
    ''' <summary>
    ''' Loads the schedule with Child and Family so the division can be read through the family, the
    ''' family ID from the child and the provider from the schedule; if no schedule matches, none of
    ''' the three fields change.
    ''' </summary>
    Private Sub SetFamilyDivisionID(scheduleID As Integer)
        Dim scheduleRecord As Schedule
        scheduleRecord = Entities.Schedules.Include("Child.Family").Where(Function(c) c.ID = scheduleID).FirstOrDefault
        If scheduleRecord IsNot Nothing Then
            familyDivisionID = scheduleRecord.Child.Family.DivisionID
            UserFamilyID = scheduleRecord.Child.FamilyID
            UserProviderID = scheduleRecord.ProviderID
        End If

    End Sub
End Class

''' <summary>
''' Checks the required specialist and due date on a compliance record.
''' </summary>
Public Class ScheduleComplianceValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ScheduleCompliance)

    Dim repository As ScheduleComplianceRepository
    Dim recordToValidate As ScheduleCompliance

    Sub New(ByRef repository As ScheduleComplianceRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        ' DueDate gets two rules, so an empty date fails with the required message and a malformed
        ' one with the validity message.
        Validations.Add(New ValidateNotEmptyListItem("SpecialistID", "You must select a specialist."))
        Validations.Add(New ValidateNotEmpty("DueDate", "You must enter a due date."))

        Validations.Add(New ValidateDate("DueDate", "You must enter a valid due date."))
    End Sub

    ''' <summary>
    ''' Resets IsValid and runs all three rules without stopping early, so every failing rule can
    ''' report; a missing specialist with a good date still returns False.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As ScheduleCompliance) As Boolean Implements ICustomEntityValidator(Of ScheduleCompliance).Validate


        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each validation As ValidationBase In Validations
            If Not validation.Validate(Me.recordToValidate) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class

' Data access for provider reminders, which are also provider compliance entries when
' ComplianceEntry is set, together with the validators that guard them. The constructor narrows
' the form's rights by per-provider data restrictions and registers the reminder, security and
' custom-property validators. Create and Update run rights, custom-property and field checks in
' that order, then stamp audit fields and save. For compliance entries,
' ValidateProviderComplianceTask asks the repository through FindComplianceTasks whether linked
' ProviderComplianceTask rows exist, and UpdateTasks replaces those rows. A system option, read
' when the validator is built, decides whether a due date is required.
Imports log4net
Imports System.Web.Configuration
Imports System.Web.Security
Imports System.Linq.Expressions
Imports CAREData.ModelValidation


Public Class ProviderReminderRepository
    Inherits EntityListRepository(Of ProviderReminder)


    Public ProviderReminderValidator As ProviderReminderValidator

    ''' <summary>
    ''' When providerID is 0 the form rights are used unchanged. Any other value also applies the
    ''' user's data restrictions for that provider.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional providerID As Integer = 0)
        MyBase.New(EntityData, Username)
        ObjectName = "ProviderComplianceForm"
        CannotAddMessage = "You do not have permission to add a new provider compliance record."
        CannotDeleteMessage = "You do not have permission to delete provider compliance records."
        CannotEditMessage = "You do not have permission to edit provider compliance records."
        CannotViewMessage = "You do not have permission to view provider compliance records."

        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ' Built with Rights before they are reloaded below, which is why SecurityRights is
        ' reassigned once the final rights are known.
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")

        UserProviderID = providerID

        Rights = SecurityRepository.FindObjectRights(ObjectName)
        If UserProviderID <> 0 Then
            Dim userCanView As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 1, UserProviderID)
            Dim userCanAdd As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 1, UserProviderID)
            Dim userCanEdit As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 1, UserProviderID)
            Dim userCanDelete As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 1, UserProviderID)
            ' Each right survives only if both the form and the provider restriction allow it. For
            ' example, form CanEdit True with restriction Edit False gives CanEdit False.
            Rights.CanView = Rights.CanView And userCanView
            Rights.CanAdd = Rights.CanAdd And userCanAdd
            Rights.CanEdit = Rights.CanEdit And userCanEdit
            Rights.CanDelete = Rights.CanDelete And userCanDelete
            ' One denied action out of the four is enough to set this summary, even when the other
            ' three are allowed.
            If (Not userCanView) Or (Not userCanAdd) Or (Not userCanEdit) Or (Not userCanDelete) Then
                SecurityValidations.ErrorSummary = "Security rights for this form have not been granted."
            End If
        End If
        ' Hands the narrowed rights to the security validator so HasViewRights and the other
        ' rights checks see them.
        SecurityValidations.SecurityRights = Rights


        ProviderReminderValidator = New ProviderReminderValidator(Me)
        PrimaryValidator = ProviderReminderValidator
        Validators.Add(ProviderReminderValidator)
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order: add rights, custom properties, primary field validation, then
    ''' the linked-task check, but only when submitFromAdd is False. The first failure throws a
    ''' ModelValidationException carrying that check's message. On success the record is saved and
    ''' re-read with Find, so the return value includes its Specialist.
    ''' </summary>
    Public Overloads Function Create(ByVal record As ProviderReminder, submitFromAdd As Boolean) As ProviderReminder

        ' The record is held as Object so audit fields can be set by late binding, after a
        ' reflection check that the property exists. Types without EntryUserID or EntryDate are
        ' left unchanged.
        Dim ProviderReminderRecord As New Object

        Dim validateProviderTask As New ValidateProviderComplianceTask(Me)

        Validators.Add(validateProviderTask)
        ProviderReminderRecord = record

        If (SecurityValidations.HasAddRights(CannotAddMessage, 0)) Then
            'Validate custom properties
            If CustomPropertiesValidations.Validate(ProviderReminderRecord) Then
                If PrimaryValidator.Validate(record) Then
                    If Not submitFromAdd Then
                        'when selecting New button - input not yet shown
                        If validateProviderTask.Validate(ProviderReminderRecord) Then
                            If ProviderReminderRecord.GetType().GetProperty("EntryUserID") IsNot Nothing Then
                                ProviderReminderRecord.EntryUserID = UserID
                            End If
                            If ProviderReminderRecord.GetType().GetProperty("EntryDate") IsNot Nothing Then
                                ProviderReminderRecord.EntryDate = DateTime.Now
                            End If

                            ' Compliance entries go into the ScheduleCompliances set instead of
                            ' ProviderReminders. The submitFromAdd branch below always uses
                            ' ProviderReminders.
                            If (record.ComplianceEntry) Then
                                Entities.AddToScheduleCompliances(ProviderReminderRecord)
                            Else
                                Entities.AddToProviderReminders(ProviderReminderRecord)
                            End If

                            SaveChanges()

                            'Load all stuffs from the database
                            Return Find(ProviderReminderRecord.ID)
                        Else
                            Throw New ModelValidationException(validateProviderTask.Message)

                        End If
                    Else
                        'task input should already be shown
                        If ProviderReminderRecord.GetType().GetProperty("EntryUserID") IsNot Nothing Then
                            ProviderReminderRecord.EntryUserID = UserID
                        End If
                        If ProviderReminderRecord.GetType().GetProperty("EntryDate") IsNot Nothing Then
                            ProviderReminderRecord.EntryDate = DateTime.Now
                        End If

                        Entities.AddToProviderReminders(ProviderReminderRecord)

                        SaveChanges()

                        'Load all stuffs from the database
                        Return Find(ProviderReminderRecord.ID)
                    End If
                Else
                    Throw New ModelValidationException(CreateExceptionMessage)
                End If
            Else
                Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    'update: when editing an input
    Public Overloads Function Update(ByVal record As ProviderReminder, submitFromAdd As Boolean) As ProviderReminder
        ' Same order of checks as Create, but it needs edit rights plus an extra check that the
        ' user may add data for UserProviderID. The record is never attached here, so changes
        ' reach the database only if record is already tracked by Entities, for example after a
        ' Find on this repository.
        Dim ProviderReminderRecord As New Object

        Dim validateProviderTask As New ValidateProviderComplianceTask(Me)

        Validators.Add(validateProviderTask)
        ProviderReminderRecord = record

        If (SecurityValidations.HasEditRights(CannotEditMessage, 0)) Then
            'Validate custom properties
            If CustomPropertiesValidations.Validate(ProviderReminderRecord) Then
                ' Editing is gated by the provider's Add restriction, not Edit. For a non-zero
                ' provider this applies on top of the already narrowed CanEdit.
                If (SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 1, UserProviderID)) Then
                    If PrimaryValidator.Validate(record) Then
                        If Not submitFromAdd Then
                            'when selecting edit button on result - input not yet shown
                            If validateProviderTask.Validate(ProviderReminderRecord) Then
                                'record updating user

                                If ProviderReminderRecord.GetType().GetProperty("UpdateUserID") IsNot Nothing Then
                                    ProviderReminderRecord.UpdateUserID = UserID
                                End If
                                If ProviderReminderRecord.GetType().GetProperty("UpdateDate") IsNot Nothing Then
                                    ProviderReminderRecord.UpdateDate = DateTime.Now
                                End If

                                SaveChanges()

                                'Load all stuffs from the database
                                Return Find(ProviderReminderRecord.ID)
                            Else
                                Throw New ModelValidationException(validateProviderTask.Message)
                            End If
                        Else
                            'task input should already be shown
                            'record updating user

                            If ProviderReminderRecord.GetType().GetProperty("UpdateUserID") IsNot Nothing Then
                                ProviderReminderRecord.UpdateUserID = UserID
                            End If
                            If ProviderReminderRecord.GetType().GetProperty("UpdateDate") IsNot Nothing Then
                                ProviderReminderRecord.UpdateDate = DateTime.Now
                            End If

                            SaveChanges()

                            'Load all stuffs from the database
                            Return Find(ProviderReminderRecord.ID)
                        End If
                    Else
                        Throw New ModelValidationException(UpdateExceptionMessage)
                    End If
                Else
                    Throw New ModelValidationException("You do not have permission to add data for this provider.")
                End If
            Else
                Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Filters by ProviderID. Each reminder comes with its Specialist and its compliance tasks with
    ''' their ComplianceTask, latest DueDate first.
    ''' </summary>
    Public Overrides Function List(Optional ProviderID As Integer = 0) As List(Of ProviderReminder)
        If (SecurityValidations.HasViewRights(CannotViewMessage, 0)) Then
            Return Entities.ProviderReminders.Include("Specialist").Include("ProviderComplianceTasks.ComplianceTask").Where(Function(e) e.ProviderID = ProviderID).OrderByDescending(Function(e) e.DueDate).ToList

        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function


    ''' <summary>
    ''' Replaces all task links of one compliance entry: existing rows are marked deleted, one row
    ''' is added per ID, and a single SaveChanges commits both. An empty array clears every link,
    ''' and a repeated ID adds a repeated row. A non-numeric ID string fails the conversion and
    ''' throws before anything is saved. Errors surface only as exceptions, since the result is
    ''' always True.
    ''' </summary>
    Public Function UpdateTasks(ProviderComplianceID As Integer, taskIDs As String()) As Boolean
        'delete ProviderComplianceTasks on updating
        For Each item In Entities.ProviderComplianceTasks.Where(Function(e) e.ProviderComplianceID = ProviderComplianceID)
            Entities.DeleteObject(item)
        Next

        If taskIDs.Count > 0 Then
            Dim pTask As ProviderComplianceTask
            For Each task In taskIDs
                pTask = New ProviderComplianceTask With {.ComplianceTaskID = task, .ProviderComplianceID = ProviderComplianceID}
                Entities.ProviderComplianceTasks.AddObject(pTask)

            Next
        End If

        Entities.SaveChanges()
        Return True
    End Function


    ''' <summary>
    ''' ID 0 means a new record, so a blank ProviderReminder is returned without touching the
    ''' database. Otherwise only Specialist is loaded, and an unknown ID gives Nothing.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As ProviderReminder
        If (SecurityValidations.HasViewRights(CannotViewMessage, 0)) Then
            'New Record
            If id = 0 Then
                Return New ProviderReminder
                'Existing Record
            Else
                Return Entities.ProviderReminders.Include("Specialist").Where(Function(e) e.ID = id).Select(Function(pc) pc).FirstOrDefault()

            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Performs no rights check. ValidateLinkedRecords uses it to count the task rows linked to a
    ''' compliance entry.
    ''' </summary>
    Public Function FindComplianceTasks(id As Integer) As List(Of ProviderComplianceTask)
        Return Entities.ProviderComplianceTasks.Where(Function(e) e.ProviderComplianceID = id).ToList()
    End Function

    Public Function ReminderNotifications() As List(Of DashboardProviderReminderNotification)
        ' Delegates to the Dashboard_Reminders_Provider database function for the current user.
        Return Entities.Dashboard_Reminders_Provider(UserID).ToList
    End Function


    'Returns system option 'RequireReviewDate' as an integer
    Public Function RequireDueDateOpt() As Integer
        ' The option is read on every call, and ProviderReminderValidator calls this once when
        ' built. A change to the option therefore affects only validators created afterwards. A
        ' value that does not convert to an integer makes CInt throw.
        Dim utilities As DatabaseUtilities
        utilities = New DatabaseUtilities(Entities.Connection)

        Return CInt(utilities.GetSystemOption("RequireReviewDate"))

    End Function


End Class


Public Class ProviderReminderValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProviderReminder)

    Private repository As ProviderReminderRepository
    Private recordToValidate As ProviderReminder


    Public Sub New(ByRef repository As ProviderReminderRepository)
        MyBase.new()
        IsValid = True

        'Set up default validations
        Validations = New List(Of ValidationBase)

        Me.repository = repository
        Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("SpecialistID", "You must select a specialist."))
        ' Only the value 1 makes the due date required; 0 or any other number leaves it optional.
        ' A due date that is entered must still be a valid date.
        If repository.RequireDueDateOpt = 1 Then 'if system option = 0 then not required, = 1 required
            Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("DueDate", "You must enter a due date."))
        End If

        Validations.Add(New ModelValidation.Validations.ValidateDate("DueDate", "You must enter a valid due date."))

    End Sub

    ''' <summary>
    ''' Runs every check without stopping at the first failure. IsValid is reset first so the result
    ''' reflects only this record.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As ProviderReminder) As Boolean Implements ICustomEntityValidator(Of ProviderReminder).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each Validation In Validations
            If Not Validation.Validate(Me.recordToValidate) Then
                IsValid = False
            End If
        Next

        Return IsValid

    End Function
End Class
Public Class ValidateProviderComplianceTask
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProviderReminder)
    ''' <summary>
    ''' Set to the failing check's message. Create and Update throw it when Validate returns False.
    ''' </summary>
    Public Message As String
    Private repository As ProviderReminderRepository
    Private recordToValidate As ProviderReminder

    Public Sub New(ByRef repository As ProviderReminderRepository)
        MyBase.New()
        IsValid = True
        Message = ""

        Validations = New List(Of ValidationBase)
        Me.repository = repository
        ' The field name goes to the base class, but the check itself reads ComplianceEntry and ID
        ' directly.
        Validations.Add(New ValidateLinkedRecords("ProviderComplianceID", Me.repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As ProviderReminder) As Boolean Implements ICustomEntityValidator(Of ProviderReminder).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each Validation In Validations
            If Not Validation.Validate(Me.recordToValidate) Then
                Message = Validation.Message
                IsValid = False
            End If
        Next

        Return IsValid

    End Function

    Public Class ValidateLinkedRecords
        Inherits ValidationBase
        Dim repository As ProviderReminderRepository
        Public Sub New(_field As String, ByRef repository As ProviderReminderRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        ''' <summary>
        ''' dataObject is converted to ProviderReminder when passed to CheckComplianceTask. Another
        ''' type fails that conversion, and Nothing throws when ComplianceEntry is read.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            IsValid = CheckComplianceTask(dataObject)
            Return IsValid
        End Function

        ''' <summary>
        ''' Plain reminders always pass. A compliance entry passes only if at least one
        ''' ProviderComplianceTask row already carries its ID. For example, ComplianceEntry True
        ''' with ID 42 and no rows for 42 fails with the select-a-task message.
        ''' </summary>
        Public Function CheckComplianceTask(ByRef providerCompliance As ProviderReminder) As Boolean
            If providerCompliance.ComplianceEntry Then
                If repository.FindComplianceTasks(providerCompliance.ID).Count() <= 0 Then
                    Message = String.Format("Please select at least one compliance task.")
                    Return False

                End If
            End If
            Return True
        End Function
    End Class
End Class

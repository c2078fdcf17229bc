' Provides secured create, read, update and delete operations for family reminder records, where
' each reminder is either a compliance entry or a review. Each write first picks a security object
' name from the record's ComplianceEntry flag, reloads the rights for it and replaces
' SecurityValidations, then checks form rights, then the family's division, then per-family data
' restrictions. Methods that only check SecurityValidations, such as List, Find and Edit,
' therefore use whichever form the most recent write or NewReminder selected, so call order
' matters. The constructor narrows rights for one family, and ReturnSecurityRights reports rights
' for both forms.
Imports System.Data.Entity
Imports CAREData.ModelValidation
Imports System.Data.Entity.Core.Objects
Imports CAREData.Enumerations

Public Class FamilyReminderRepository
    Inherits SecureRecordRepository(Of FamilyReminder)
    ''' <summary>
    ''' Built by the constructor with this repository passed in, and placed first in Validators
    ''' ahead of the security and custom-property validators.
    ''' </summary>
    Public FamilyReminderValidator As FamilyReminderValidator

#Region " Methods "
    ''' <summary>
    ''' Starts with the review form's rights. When familyID names a family with a known division,
    ''' each right is ANDed with that user's data-restriction check for the family. For example, if
    ''' CanEdit is True but the Edit restriction check returns False, CanEdit becomes False and
    ''' ErrorSummary is set.
    ''' </summary>
    Sub New(ByRef EntityData As CAREEntities, Username As String, Optional ByVal familyID As Integer = 0)
        MyBase.New(EntityData, Username)
        ' Replaces the base repository's CAREDataRepository so SecurityValidator and
        ' CustomPropertiesValidator share one repository built on the same EntityData.
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        Me.ObjectName = "FamilyReviewForm"
        Me.CannotAddMessage = "You do not have permission to add a new family reminder record."
        Me.CannotDeleteMessage = "You do not have permission to delete family reminder records."
        Me.CannotEditMessage = "You do not have permission to edit family reminder records."
        Me.CannotViewMessage = "You do not have permission to view family reminder records."
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New SecurityValidator(CAREDataRepository, ObjectName, Rights)

        ' UserFamilyID is kept for later use by ReturnSecurityRights. SetFamilyDivisionID changes
        ' familyDivisionID only when the family exists.
        UserFamilyID = familyID
        SetFamilyDivisionID(familyID)
        ' When the division is 0, the per-family narrowing below is skipped and the form-level
        ' rights are used unchanged.
        If familyDivisionID <> 0 Then
            'determine if the user has rights to this family
            Dim udrResult1, udrResult2, udrResult3, udrResult4 As Boolean
            udrResult1 = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", , UserFamilyID)
            udrResult2 = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", , UserFamilyID)
            udrResult3 = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", , UserFamilyID)
            udrResult4 = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", , UserFamilyID)

            Rights.CanView = Rights.CanView And udrResult1
            Rights.CanAdd = Rights.CanAdd And udrResult2
            Rights.CanEdit = Rights.CanEdit And udrResult3
            Rights.CanDelete = Rights.CanDelete And udrResult4

            ' A single failed restriction is enough to set the summary, even if the other three
            ' pass.
            If Not (udrResult1 And udrResult2 And udrResult3 And udrResult4) Then
                SecurityValidations.ErrorSummary = "Security rights for this form have not been granted."
            End If
        End If
        ' Assigned after the narrowing so the validator sees the final rights.
        SecurityValidations.SecurityRights = Rights

        CustomPropertiesValidations = New CustomPropertiesValidator(CAREDataRepository, ObjectName)

        Me.FamilyReminderValidator = New FamilyReminderValidator(Me)
        Validators.Add(Me.FamilyReminderValidator)
        Validators.Add(Me.SecurityValidations)
        Validators.Add(Me.CustomPropertiesValidations)
    End Sub

    ''' <summary>
    ''' Rights are reloaded for the form matching the record, because compliance entries and reviews
    ''' have separate permissions. These fresh rights do not include the constructor's per-family
    ''' narrowing, so division and data-restriction checks are repeated directly, in that order.
    ''' </summary>
    Overrides Function Create(ByVal [record] As FamilyReminder) As FamilyReminder
        Me.ObjectName = If([record].ComplianceEntry, "FamilyComplianceForm", "FamilyReviewForm")
        Me.Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New CAREData.ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Me.Rights)
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            ' GetFamilyDivisionID returns 0 for an unknown family, and that value is what
            ' CheckDivisionRights receives.
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID([record].FamilyID), "Add") Then
                'check user data restrictions for add
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add",, [record].FamilyID) Then
                    Entities.FamilyReminders.AddObject([record])
                    SaveChanges()
                    ' Reloads the record through Find after the save assigns its ID, so Specialist
                    ' is loaded. Find also requires view rights on the form just selected.
                    Return Find([record].ID)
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
    ''' Like Create, but can also run the compliance task validator. A new
    ''' ValidateFamilyComplianceTask is appended to Validators on every call.
    ''' </summary>
    Function CreateReminder(ByVal FamilyReminder As FamilyReminder, ByVal submitFromAdd As Boolean) As FamilyReminder
        Me.ObjectName = If(FamilyReminder.ComplianceEntry, "FamilyComplianceForm", "FamilyReviewForm")
        Me.Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New CAREData.ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights)
        Dim ComplianceValidator As ValidateFamilyComplianceTask = New ValidateFamilyComplianceTask(Me)
        Validators.Add(ComplianceValidator)
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(FamilyReminder.FamilyID), "Add") Then
                'check user data restrictions for add
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add",, FamilyReminder.FamilyID) Then
                    ' Not binds before And, so validation runs only when submitFromAdd is False
                    ' and ComplianceEntry is True. For example, (False, True) validates, while
                    ' (True, True) and (False, False) save directly.
                    If Not submitFromAdd And FamilyReminder.ComplianceEntry Then
                        'validate permit task when compliance forms are submitted and not from the add form
                        If ComplianceValidator.Validate(FamilyReminder) Then
                            Entities.FamilyReminders.AddObject(FamilyReminder)
                            SaveChanges()
                            Return Find(FamilyReminder.ID)
                        Else
                            ' The validator's own Message becomes the exception text, so the
                            ' caller sees the specific compliance problem.
                            Throw New ModelValidationException(ComplianceValidator.Message)
                        End If
                    Else
                        Entities.FamilyReminders.AddObject(FamilyReminder)
                        SaveChanges()
                        Return Find(FamilyReminder.ID)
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
    ''' The stored record is reloaded by ID, so the division and data-restriction checks use the
    ''' saved FamilyID, not the FamilyID on the passed object. Only the passed ComplianceEntry picks
    ''' the form.
    ''' </summary>
    Overrides Function Delete(ByVal FamilyReminder As FamilyReminder) As Boolean
        Me.ObjectName = If(FamilyReminder.ComplianceEntry, "FamilyComplianceForm", "FamilyReviewForm")
        Me.Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New CAREData.ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Me.Rights)
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            Dim myFamilyReminder As FamilyReminder = Find(FamilyReminder.ID)
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(myFamilyReminder.FamilyID), "Delete") Then
                'check user data restrictions for delete
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete",, myFamilyReminder.FamilyID) Then
                    ' The reloaded entity is deleted, since it is the one tracked by Entities.
                    Entities.DeleteObject(myFamilyReminder)
                    SaveChanges()
                    Return True
                Else
                    Throw New ModelValidationException("You do not have permission to delete data for this family.")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to delete data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Only view rights are checked, under the currently selected form. Ordering by HasValue
    ''' ascending puts reminders with no due date first, then dated ones newest first. For example,
    ''' due dates (none, 1 Mar, 5 Mar) come back as none, 5 Mar, 1 Mar.
    ''' </summary>
    Function List(ByVal FamilyID As Integer) As IQueryable(Of FamilyReminder)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From e In Entities.FamilyReminders.Include("Specialist").Include("FamilyComplianceTasks.ComplianceTask") Where e.FamilyID = FamilyID Order By e.DueDate.HasValue, e.DueDate Descending)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Checks edit rights only. The record is returned through Find, which also needs view rights.
    ''' </summary>
    Overrides Function Edit(ByVal id As Integer) As FamilyReminder
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            'Hook into the entity framework to modify the record
            Return Find(id)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Uses whatever form SecurityValidations currently holds. NewReminder selects the form
    ''' explicitly.
    ''' </summary>
    Overrides Function [New]() As FamilyReminder
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Return New FamilyReminder
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Switches the repository's current form to the requested kind, which later calls such as List
    ''' and Find will also use.
    ''' </summary>
    Function NewReminder(ComplianceEntry As Boolean) As FamilyReminder
        Me.ObjectName = If(ComplianceEntry, "FamilyComplianceForm", "FamilyReviewForm")
        Me.Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New CAREData.ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Me.Rights)
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Return New CAREData.FamilyReminder With {.ComplianceEntry = ComplianceEntry}
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Nothing here attaches the passed entity. SaveChanges writes only changes already tracked by
    ''' Entities, so the record should have been loaded through this repository, for example via
    ''' Edit or Find.
    ''' </summary>
    Overrides Function Update(ByVal FamilyReminder As FamilyReminder) As FamilyReminder
        Me.ObjectName = If(FamilyReminder.ComplianceEntry, "FamilyComplianceForm", "FamilyReviewForm")
        Me.Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New CAREData.ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Me.Rights)
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(FamilyReminder.FamilyID), "Edit") Then
                'check user data restrictions for edit
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit",, FamilyReminder.FamilyID) Then
                    'Hook into the entity framework to modify the record
                    Me.SaveChanges()
                    Return FamilyReminder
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
    ''' The update counterpart of CreateReminder, using edit rights and the same submitFromAdd and
    ''' ComplianceEntry rule for compliance validation. Persistence depends on the entity already
    ''' being tracked.
    ''' </summary>
    Function UpdateReminder(ByVal FamilyReminder As FamilyReminder, ByVal submitFromAdd As Boolean) As FamilyReminder
        Me.ObjectName = If(FamilyReminder.ComplianceEntry, "FamilyComplianceForm", "FamilyReviewForm")
        Me.Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New CAREData.ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Me.Rights)
        Dim ComplianceValidator As ValidateFamilyComplianceTask = New ValidateFamilyComplianceTask(Me)
        Validators.Add(ComplianceValidator)
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(FamilyReminder.FamilyID), "Edit") Then
                'check user data restrictions for edit
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit",, FamilyReminder.FamilyID) Then
                    If Not submitFromAdd And FamilyReminder.ComplianceEntry Then
                        'validate permit task when compliance forms are submitted and not from the add form
                        If ComplianceValidator.Validate(FamilyReminder) Then
                            'Hook into the entity framework to modify the record
                            SaveChanges()
                            ' Reloads by ID so the returned reminder includes Specialist.
                            Return Find(FamilyReminder.ID)
                        Else
                            Throw New ModelValidationException(ComplianceValidator.Message)
                        End If
                    Else
                        'Hook into the entity framework to modify the record
                        SaveChanges()
                        Return Find(FamilyReminder.ID)
                    End If
                Else
                    Throw New ModelValidationException("You do not have permission to edit data forthis family.")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Replaces every task link for the reminder. Existing links are marked deleted, the new ones
    ''' are added, and a single SaveChanges applies both. An empty array leaves no links. Each ID
    ''' must convert with CInt, and taskIDs must not be Nothing. The result is always True when no
    ''' exception occurs. No rights are checked here.
    ''' </summary>
    Function UpdateTasks(familyReminderID As Integer, taskIDs() As String) As Boolean
        Dim deletetasks = Entities.FamilyComplianceTasks.Where(Function(e) e.FamilyComplianceID = familyReminderID)
        For Each task In deletetasks
            Entities.DeleteObject(task)
        Next
        ' Skipping the loop for an empty array still lets the deletions above be saved.
        If taskIDs.Count > 0 Then
            Dim newtask As FamilyComplianceTask
            For Each taskID In taskIDs
                newtask = New FamilyComplianceTask With {.ComplianceTaskID = CInt(taskID), .FamilyComplianceID = familyReminderID}
                Entities.FamilyComplianceTasks.AddObject(newtask)
            Next
        End If
        Entities.SaveChanges()
        Return True
    End Function

    ''' <summary>
    ''' An id of 0 returns an unsaved blank reminder, so callers can use Find for both new and
    ''' existing records. An unknown nonzero id returns Nothing.
    ''' </summary>
    Public Overrides Function Find(ByVal id As Integer) As FamilyReminder
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            'Hook into the entity framework to entities the specified record
            If id = 0 Then
                Return New CAREData.FamilyReminder
            Else
                Return (From fc In Entities.FamilyReminders.Include("Specialist") Where fc.ID = id Select fc).FirstOrDefault
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Returns the task link rows themselves, with no navigation properties loaded and no rights
    ''' checked.
    ''' </summary>
    Function FindComplianceTasks(ByVal id As Integer) As List(Of CAREData.FamilyComplianceTask)
        'Hook into the entity framework to entities the specified record
        Return (From e In Entities.FamilyComplianceTasks Where e.FamilyComplianceID = id).ToList
    End Function

    ''' <summary>
    ''' Loads rights for both reminder forms at once. When the constructor resolved a family
    ''' division, each right is narrowed by division rights and by the data restriction for
    ''' UserFamilyID. For example, CanAdd stays True only if the form, the division and the family
    ''' restriction all allow Add.
    ''' </summary>
    Function ReturnSecurityRights() As Dictionary(Of String, SecurityRight)
        Dim objectList As New List(Of String)
        objectList.Add("FamilyComplianceForm")
        objectList.Add("FamilyReviewForm")
        Dim newSecurityRightsList As Dictionary(Of String, SecurityRight) = SecurityRepository.FindAllObjectRights(objectList)

        ' The narrowing changes the SecurityRight objects returned in the dictionary. When
        ' familyDivisionID is 0, the rights are returned as loaded.
        For Each right As KeyValuePair(Of String, SecurityRight) In newSecurityRightsList
            'ensure the division restrictions are properly set
            If familyDivisionID <> 0 Then
                'ensure the user has rights to complete each form for this family
                right.Value.CanView = right.Value.CanView And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "View") And
                    SecurityValidations.CheckUserDataRestrictionRights(UserID, "View",, UserFamilyID)
                right.Value.CanAdd = right.Value.CanAdd And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Add") And
                    SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add",, UserFamilyID)
                right.Value.CanEdit = right.Value.CanEdit And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Edit") And
                    SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit",, UserFamilyID)
                right.Value.CanDelete = right.Value.CanDelete And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete") And
                    SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete",, UserFamilyID)
            End If
        Next

        Return newSecurityRightsList
    End Function

    ''' <summary>
    ''' Used only by the constructor. It leaves familyDivisionID as it was when no family matches.
    ''' </summary>
    Private Sub SetFamilyDivisionID(ByVal familyID As Integer)
        Dim Family As Family = (From f In Entities.Families Where f.ID = familyID).FirstOrDefault
        If Not Family Is Nothing Then
            Me.familyDivisionID = Family.DivisionID
        End If
    End Sub

    ''' <summary>
    ''' Returns 0 for an unknown family instead of failing, and the caller's division check then
    ''' decides.
    ''' </summary>
    Private Function GetFamilyDivisionID(ByVal familyID As Integer) As Integer
        Dim Family As Family = (From f In Entities.Families Where f.ID = familyID).FirstOrDefault
        If Not Family Is Nothing Then
            Return Family.DivisionID
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Maps a reminder to the shared normalized shape, with Description as Memo and Type set to
    ''' "reminder". An ID of 0 gives a blank reminder through Find. The ID must otherwise exist,
    ''' since the mapping reads properties of the result.
    ''' </summary>
    Function ReturnNormalizedReminder(ByVal FamilyReminderID As Integer) As NormalizedReminder
        Dim myReminder As FamilyReminder = Find(FamilyReminderID)
        Return New NormalizedReminder With {.ID = myReminder.ID, .FamilyID = myReminder.FamilyID, .Family = myReminder.Family,
                                           .Specialist = myReminder.Specialist, .DueDate = myReminder.DueDate,
                                           .CompletionDate = myReminder.CompletionDate, .Memo = myReminder.Description,
                                           .Type = "reminder"}
    End Function

    ''' <summary>
    ''' The projection runs in the query, and the wrapper object is then reduced to just the
    ''' normalized reminder. The result has no defined order and no rights check.
    ''' </summary>
    Function NormalizedList(FamilyID As Integer) As List(Of NormalizedReminder)
        Dim q = From e In Entities.FamilyReminders.Include("Specialist") Where e.FamilyID = FamilyID Select New With {.e = e,
                 .reminder = New NormalizedReminder With {
                    .ID = e.ID,
                    .FamilyID = e.FamilyID,
                    .Family = e.Family,
                    .Specialist = e.Specialist,
                    .DueDate = e.DueDate,
                    .CompletionDate = e.CompletionDate,
                    .Memo = e.Description,
                    .Type = "reminder"
                }}
        Return (From f In q Select f.reminder).ToList
    End Function

    ''' <summary>
    ''' Open means CompletionDate is Nothing. Results are sorted by due date, then the family's
    ''' primary last name, then first name.
    ''' </summary>
    Function OpenReminders(FamilyID As Integer) As List(Of FamilyReminder)
        Return (From r In Entities.FamilyReminders Where (r.FamilyID = FamilyID And r.CompletionDate Is Nothing) Select r).Include("Family").Include("Specialist").Include("FamilyComplianceTasks.ComplianceTask") _
            .OrderBy(Function(e) e.DueDate) _
            .ThenBy(Function(l) l.Family.PrimaryLastName) _
            .ThenBy(Function(f) f.Family.PrimaryFirstName) _
            .ToList
    End Function

    ''' <summary>
    ''' Joins to the specialist links of the current user, so only that user's specialists'
    ''' reminders appear. A reminder qualifies if it is incomplete and due before today plus the
    ''' link's ExpirationNotice days. For example, with a notice of 7, anything due before a week
    ''' from today is included, including past-due items. A null DueDate fails the comparison in SQL
    ''' and is excluded.
    ''' </summary>
    Function CurrentAndOverdueReminders() As List(Of FamilyReminder)
        Return (From r In Entities.FamilyReminders Join su In Entities.SpecialistUsers On r.SpecialistID Equals su.SpecialistID Where su.UserID = UserID And r.CompletionDate Is Nothing And (r.DueDate < System.Data.Entity.DbFunctions.AddDays(Today, su.ExpirationNotice)) Select r) _
            .Include("Family").Include("Specialist").Include("FamilyComplianceTasks.ComplianceTask") _
            .OrderBy(Function(e) e.DueDate) _
            .ThenBy(Function(l) l.Family.PrimaryLastName) _
            .ThenBy(Function(f) f.Family.PrimaryFirstName) _
            .ToList
    End Function

    Function ReminderNotifications() As List(Of DashboardReminderNotification)
        ' Returns the rows from Entities.DashboardReminders for the current user.
        Return Entities.DashboardReminders(UserID).ToList
    End Function

    ''' <summary>
    ''' Converts the "RequireReviewDate" system option with CInt, so the stored value must be
    ''' numeric.
    ''' </summary>
    Function RequireDueDateOpt() As Integer
        'check the required option is set in system options
        Dim DBUtility As New DatabaseUtilities(Entities.Connection)
        Return CInt(DBUtility.GetSystemOption("RequireReviewDate"))
    End Function

    ''' <summary>
    ''' Orders every family's reminders by due date, newest first, and keeps the first Range items.
    ''' All rows are loaded before Take runs. A Range of 0 or less gives an empty list.
    ''' </summary>
    Public Function NormalizedListForAllFamilies(Range As Integer) As List(Of NormalizedReminder)
        Dim qReminders = From e In Entities.FamilyReminders.Include("Specialist") Select e
        Dim q = (From e In qReminders Select New With {.e = e,
                 .reminder = New NormalizedReminder With {
                    .ID = e.ID,
                    .FamilyID = e.FamilyID,
                    .Family = e.Family,
                    .Specialist = e.Specialist,
                    .DueDate = e.DueDate,
                    .CompletionDate = e.CompletionDate,
                    .Memo = e.Description,
                    .Type = "reminder"
                }}) _
            .OrderByDescending(Function(e) e.e.DueDate)
        Return (From r In q Select r.reminder).ToList.Take(Range).ToList
    End Function

    Public Function GetFamilySpecialistID(familyID As Integer) As Integer
        ' FirstOrDefault on an Integer gives 0 when the family has no primary specialist.
        Return (From f In Entities.FamilySpecialists Where (f.FamilyID = familyID) And (f.PrimarySpecialist = True) Select f.SpecialistID).FirstOrDefault
    End Function

    ''' <summary>
    ''' Returns 1 when the RequireReviewDate option is 1 and the family has no reminder due after
    ''' CertStartDate, and returns 0 otherwise. For example, with the option at 1 and the only
    ''' reminder due before the start date, the result is 1. Completion is not considered in the
    ''' lookup.
    ''' </summary>
    Function RequireReminder(familyID As Integer, CertStartDate As Date) As Integer
        Dim DueDateOptRequired = Me.RequireDueDateOpt
        Dim openReminder = (From e In Entities.FamilyReminders Where e.FamilyID = familyID And e.DueDate > CertStartDate).FirstOrDefault
        Dim displayDueDate As Integer = 0 'do not display the duedate prompt
        If DueDateOptRequired = 1 And openReminder Is Nothing Then
            displayDueDate = 1 'display the duedate prompt
        End If
        Return displayDueDate
    End Function
#End Region

End Class

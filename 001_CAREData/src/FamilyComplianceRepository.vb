''' <summary>
''' Wraps the family compliance entity set in permission-checked operations for creating, reading,
''' editing and deleting records, and builds reminder lists from those records. The constructor sets
''' the object name and denial messages, loads the rights for that name and builds the security
''' validator from them. Every standard operation asks that validator first and throws a
''' ModelValidationException with its error summary when the right is missing. The reminder builders
''' project each record into a NormalizedReminder, then fill its Compliances from a task repository
''' obtained at construction. The task helpers at the end work on the same entity context and save
''' through it.
''' </summary>
Public Class FamilyComplianceRepository
    Inherits SecureRecordRepository(Of FamilyCompliance)

    Private FamilyComplianceTaskRepository As FamilyComplianceTaskRepository

    Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        ' Set before the rights lookup and the validator on the next lines, because the
        ' SecurityValidator is built from this repository and the rights it returns.
        MyBase.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        MyBase.ObjectName = "FamilyReviewForm"
        MyBase.CannotAddMessage = "You do not have permission to add a new family compliance record."
        MyBase.CannotDeleteMessage = "You do not have permission to delete family compliance records."
        MyBase.CannotEditMessage = "You do not have permission to edit family compliance records."
        MyBase.CannotViewMessage = "You do not have permission to view family compliance records."
        ' Rights must be loaded before the validator is created, since the validator receives them
        ' as an argument.
        MyBase.Rights = Me.SecurityRepository.FindObjectRights(ObjectName)
        MyBase.SecurityValidations = New ModelValidation.SecurityValidator(MyBase.CAREDataRepository, ObjectName, MyBase.Rights, "")
        ' The task repository comes from the same CAREDataRepository, so the reminder methods
        ' below fill their task lists through it.
        Me.FamilyComplianceTaskRepository = MyBase.CAREDataRepository.FamilyComplianceTaskRepository()
        MyBase.Validators.Add(MyBase.SecurityValidations)
        MyBase.Validators.Add(MyBase.CustomPropertiesValidations)
    End Sub

    ''' <summary>
    ''' Creates a new record in the EF record repository.
    ''' </summary>
    Public Overrides Function Create(ByVal familyCompliance As FamilyCompliance) As FamilyCompliance
        ' After SaveChanges the entity carries its generated ID, and the record is re-read through
        ' Find so Specialist is loaded. That re-read also checks view rights, so a caller with add
        ' rights but no view rights gets an exception after the save has happened.
        If MyBase.SecurityValidations.HasAddRights(Me.CannotAddMessage, 0) Then
            MyBase.Entities.FamilyCompliances.AddObject(familyCompliance)
            MyBase.Entities.SaveChanges()
            Return Find(familyCompliance.ID)
        Else
            Throw New ModelValidation.ModelValidationException(MyBase.SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete(ByVal familyCompliance As FamilyCompliance) As Boolean
        If MyBase.SecurityValidations.HasDeleteRights(Me.CannotDeleteMessage, 0) Then
            ' The record is looked up again by ID, so the object that is deleted is the one loaded
            ' through this context, not the caller's instance.
            Dim deleteFamilyCompliance = Find(familyCompliance.ID)
            MyBase.Entities.DeleteObject(deleteFamilyCompliance)
            ' SaveChanges returns the number of affected entries, so any nonzero count is reported
            ' as True.
            Return MyBase.Entities.SaveChanges <> 0
        Else
            Throw New ModelValidation.ModelValidationException(MyBase.SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function List(ByVal FamilyID As Integer) As IQueryable(Of FamilyCompliance)
        If MyBase.SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            ' The query is returned unexecuted, so filtering and loading happen when the caller
            ' enumerates it.
            Return MyBase.Entities.FamilyCompliances.Include("Specialist").Where(Function(e) e.FamilyID = FamilyID)
        Else
            Throw New ModelValidation.ModelValidationException(MyBase.SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function [New]() As FamilyCompliance
        If MyBase.SecurityValidations.HasAddRights(Me.CannotAddMessage, 0) Then
            Return New FamilyCompliance
        Else
            Throw New ModelValidation.ModelValidationException(MyBase.SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Edit(ByVal id As Integer) As FamilyCompliance
        If MyBase.SecurityValidations.HasEditRights(Me.CannotEditMessage, 0) Then
            Return Find(id)
        Else
            Throw New ModelValidation.ModelValidationException(MyBase.SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Update(ByVal familyCompliance As FamilyCompliance) As FamilyCompliance
        If MyBase.SecurityValidations.HasEditRights(Me.CannotEditMessage, 0) Then
            ' Nothing is attached here; the save only picks up changes the shared context is
            ' already tracking. The argument should therefore be an instance loaded through this
            ' context, such as one returned by Edit.
            MyBase.Entities.SaveChanges()
            Return familyCompliance
        Else
            Throw New ModelValidation.ModelValidationException(MyBase.SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Find(ByVal id As Integer) As FamilyCompliance
        If MyBase.SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            ' An ID of 0 gives a blank, unsaved record instead of a query, which lets callers
            ' treat "new" and "existing" the same way.
            If id = 0 Then
                Return New FamilyCompliance
            Else
                Return MyBase.Entities.FamilyCompliances.Include("Specialist").Where(Function(fc) fc.ID = id).Select(Function(fc) fc).FirstOrDefault
            End If
        Else
            Throw New ModelValidation.ModelValidationException(MyBase.SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Retrieves a list of all current and overdue reminders for the user.
    ''' </summary>
    ''' <returns>List(Of NormalizedReminder)</returns>
    Public Function CurrentAndOverdueReminders() As List(Of NormalizedReminder)
        ' The reminder list is empty when the current user has no specialist link.
        Dim specialistUser As SpecialistUser = MyBase.Entities.SpecialistUsers.Include("Specialist").Where(Function(su) su.User.ID = MyBase.UserID).FirstOrDefault
        If IsNothing(specialistUser) Then Return New List(Of NormalizedReminder)
        ' ExpirationNotice is a day count. With 14, expireDate is now plus 14 days, so records due
        ' in the next two weeks are included, and so are overdue ones.
        Dim expireDate As Date = Date.Now.AddDays(specialistUser.ExpirationNotice)
        ' The two-argument If turns a Nothing comparison, as from a null SpecialistID, into False.
        ' CompletionDate is the latest completion date among the record's tasks. It is Nothing
        ' when no task has one, and only those records are kept, newest due date first.
        Dim familyCurrentAndOverdueCompliance As List(Of NormalizedReminder) = MyBase.Entities.FamilyCompliances.Include("Specialist").Where(Function(e) If(e.SpecialistID = specialistUser.Specialist.ID, False)).Select(Function(c) New With {.c = c, .reminder = New NormalizedReminder With {.ID = c.ID, .FamilyID = c.FamilyID, .Family = c.Family, .Specialist = c.Specialist, .DueDate = c.DueDate, .CompletionDate = c.FamilyComplianceTasks.Select(Function(ct) ct.CompletionDate).Max, .Type = "compliance"}}).Where(Function(t) t.reminder.CompletionDate Is Nothing AndAlso t.c.DueDate < expireDate).OrderByDescending(Function(c) c.c.DueDate).Select(Function(r) r.reminder).ToList
        ' Each reminder gets its task list through a separate call, so one query runs per returned
        ' row.
        For Each fc In familyCurrentAndOverdueCompliance
            fc.Compliances = Me.FamilyComplianceTaskRepository.List(fc.ID)
        Next
        Return familyCurrentAndOverdueCompliance
    End Function

    Public Function NormalizedListForAllFamilies(ByVal Range As Integer) As List(Of NormalizedReminder)
        Dim entities As IQueryable(Of FamilyCompliance) = (From e In MyBase.Entities.FamilyCompliances.Include("Specialist") Select e)
        ' ToList runs before Take, so every record is loaded and ordered in memory before the
        ' first Range are kept. A Range of 0 returns an empty list.
        Dim familyCompliance As List(Of NormalizedReminder) = (From c In entities Select New With {.c = c, .reminder = New NormalizedReminder With {.ID = c.ID, .FamilyID = c.FamilyID, .Family = c.Family, .Specialist = c.Specialist, .DueDate = c.DueDate, .CompletionDate = c.FamilyComplianceTasks.Select(Function(ct) ct.CompletionDate).Max, .Type = "compliance"}}).OrderByDescending(Function(c) c.c.DueDate).Select(Function(r) r.reminder).ToList.Take(Range).ToList
        For Each fc In familyCompliance
            fc.Compliances = Me.FamilyComplianceTaskRepository.List(fc.ID)
        Next
        Return familyCompliance
    End Function

    Public Function NormalizedList(ByVal FamilyID As Integer) As List(Of NormalizedReminder)
        ' Same projection as the other lists, limited to one family and ordered newest due date
        ' first, with no filter on completion.
        Dim familyCompliance As List(Of NormalizedReminder) = MyBase.Entities.FamilyCompliances.Include("Specialist").Where(Function(e) e.FamilyID = FamilyID).Select(Function(c) New With {.c = c, .reminder = New NormalizedReminder With {.ID = c.ID, .FamilyID = c.FamilyID, .Family = c.Family, .Specialist = c.Specialist, .DueDate = c.DueDate, .CompletionDate = c.FamilyComplianceTasks.Select(Function(ct) ct.CompletionDate).Max, .Type = "compliance"}}).OrderByDescending(Function(c) c.c.DueDate).Select(Function(r) r.reminder).ToList
        For Each fc In familyCompliance
            fc.Compliances = Me.FamilyComplianceTaskRepository.List(fc.ID)
        Next
        Return familyCompliance
    End Function

    Public Function ReturnNormalizedReminder(ByVal FamilyComplianceID As Integer) As NormalizedReminder
        ' Because Find returns a blank record for ID 0, an ID of 0 produces a reminder built from
        ' default values.
        Dim familyCompliance As FamilyCompliance = Me.Find(FamilyComplianceID)
        ' CompletionDate and Compliances are left unset here, unlike in the list methods.
        Return New NormalizedReminder With {.ID = familyCompliance.ID, .FamilyID = familyCompliance.FamilyID, .Family = familyCompliance.Family, .Specialist = familyCompliance.Specialist, .DueDate = familyCompliance.DueDate, .Type = "compliance"}
    End Function

    ''' <summary>
    ''' The filter keeps a row only when CInt of its Family value is -1, which the negation turns
    ''' into 1.
    ''' </summary>
    Public Function GetCompliancesTasks() As List(Of ComplianceTask)
        ''' THIS METHOD IS TO BE USED FOR DIRECT INSERTS OF TASKS ONLY. 
        ''' New family compliance tasks should be added to the collection in family compliance record.
        Return MyBase.Entities.ComplianceTasks.Where(Function(ct) -CInt(ct.Family) = 1).OrderBy(Function(ct) ct.Name).Select(Function(ct) ct).ToList
    End Function

    Public Function FamilyComplianceTask(ByVal FamilyComplianceTaskID As Integer) As FamilyComplianceTask
        ' Includes ComplianceTask so the returned task carries its definition.
        Return MyBase.Entities.FamilyComplianceTasks.Include("ComplianceTask").Where(Function(fct) fct.ID = FamilyComplianceTaskID).FirstOrDefault
    End Function

    Public Function FamilyComplianceTasks(ByVal FamilyComplianceID As Integer) As List(Of FamilyComplianceTask)
        Return MyBase.Entities.FamilyComplianceTasks.Where(Function(fct) fct.FamilyComplianceID = FamilyComplianceID).ToList
    End Function

    Public Function AddFamilyComplianceTask(ByVal familyCompliance As FamilyCompliance, ByVal familyComplianceTask As FamilyComplianceTask) As FamilyComplianceTask
        ' Adding to the parent's collection makes the context track the new task. The save then
        ' assigns its ID, which the re-read on the next lines depends on.
        familyCompliance.FamilyComplianceTasks.Add(familyComplianceTask)
        SaveChanges()
        Return Me.FamilyComplianceTask(familyComplianceTask.ID)
    End Function

    Public Function UpdateFamilyComplianceTask(ByVal familyComplianceTask As FamilyComplianceTask) As FamilyComplianceTask
        SaveChanges()
        Return Me.FamilyComplianceTask(familyComplianceTask.ID)
    End Function

    Public Sub RemoveFamilyComplianceTask(ByVal familyComplianceTask As FamilyComplianceTask)
        ' The task is removed from the shared context and the change is saved right away.
        Entities.DeleteObject(familyComplianceTask)
        SaveChanges()
    End Sub

End Class

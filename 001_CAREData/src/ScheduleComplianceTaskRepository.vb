' Guards and performs data access for ScheduleComplianceTask records, checking view, edit and
' division rights before reading or saving. Each write path first resolves the family's division
' into the shared familyDivisionID field by walking from the parent ScheduleCompliance through
' Schedule, Child and Family. It then either hands off to the base repository or, for Update and
' MarkComplete, checks rights itself and saves. Reads eagerly load the parent ScheduleCompliance
' and ComplianceTask, and successful writes in this class return the record reloaded through Find.
Imports CAREData.ModelValidation
Imports System.Data.Entity
Imports CAREData.CAREDataRepository

Partial Public Class ScheduleComplianceTaskRepository : Inherits EntityListRepository(Of ScheduleComplianceTask)
    ''' <summary>
    ''' A typed reference to the same validator object that the constructor also installs as
    ''' PrimaryValidator.
    ''' </summary>
    Public ScheduleComplianceTaskValidator As ScheduleComplianceTaskValidator
    ''' <summary>
    ''' Creates a new instance of the ScheduleComplianceTask repository.
    ''' </summary>
    ''' <param name="EntityData">Instance of the CAREData entities.</param>
    ''' <param name="Username">The active username instantiating this object.</param>
    ''' <remarks></remarks>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "ScheduleComplianceForm"
        CannotAddMessage = "You do not have permission to add a new Schedule status entry record."
        CannotDeleteMessage = "You do not have permission to delete Schedule status entry records."
        CannotEditMessage = "You do not have permission to edit Schedule status entry records."
        CannotViewMessage = "You do not have permission to view Schedule status entry records."
        ' The validator is given this repository, and Initialize runs only after the messages and
        ' validator have been set.
        ScheduleComplianceTaskValidator = New ScheduleComplianceTaskValidator(Me)
        PrimaryValidator = ScheduleComplianceTaskValidator
        Initialize()
    End Sub

    Public Overrides Function Create(record As ScheduleComplianceTask) As ScheduleComplianceTask
        ' familyDivisionID is set to this task's family division before the base call runs, and it
        ' is reached through the parent ScheduleCompliance.
        SetFamilyDivisionID(record.ScheduleComplianceID)
        Return MyBase.Create(record)
    End Function

    Public Overrides Function Delete(record As ScheduleComplianceTask) As Boolean
        SetFamilyDivisionID(record.ScheduleComplianceID)
        Return MyBase.Delete(record)
    End Function

    Public Overrides Function Find(id As Integer) As ScheduleComplianceTask
        ' Returns Nothing when no task has that ID, while a user without view rights gets an
        ' exception instead.
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return Entities.ScheduleComplianceTasks _
                .Include("ScheduleCompliance") _
                .Include("ComplianceTask") _
                .Where(Function(e) e.ScheduleComplianceTaskID = id) _
                .Select(Function(e) e).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' An omitted ScheduleComplianceID defaults to 0, so the filter then matches only tasks whose
    ''' parent ID is 0. Results are ordered newest CompletionDate first.
    ''' </summary>
    Public Overrides Function List(Optional ScheduleComplianceID As Integer = Nothing) As List(Of ScheduleComplianceTask)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Dim _list = Entities.ScheduleComplianceTasks _
                .Include("ScheduleCompliance") _
                .Include("ComplianceTask") _
                .Where(Function(e) e.ScheduleComplianceID = ScheduleComplianceID) _
                .OrderByDescending(Function(e) e.CompletionDate) _
                .ToList

            Return _list
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Overrides Function Update(record As ScheduleComplianceTask) As ScheduleComplianceTask
        ' Held as Object so that UpdateUserID and UpdateDate can be set below by late binding,
        ' after a reflection check confirms the property exists.
        Dim _object As New Object
        _object = record
        Dim _isValid As Boolean = True
        'Security validations
        SetFamilyDivisionID(record.ScheduleComplianceID)
        ' This line only records the division result. Edit rights are checked first, so a user
        ' lacking both rights sees the edit-rights summary rather than the division message.
        If Not SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Edit") Then _isValid = False
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            If _isValid Then
                'Check for Custom Validations
                If CustomPropertiesValidations.Validate(_object) Then
                    If PrimaryValidator.Validate(record) Then
                        If _object.GetType.GetProperty("UpdateUserID") IsNot Nothing Then _object.UpdateUserID = UserID
                        If _object.GetType.GetProperty("UpdateDate") IsNot Nothing Then _object.UpdateDate = DateTime.Now
                        SaveChanges()
                        ' Reloads through Find so the caller gets the saved row with
                        ' ScheduleCompliance and ComplianceTask loaded.
                        Return Find(_object.ScheduleComplianceTaskID)
                    Else
                        Throw New ModelValidationException(UpdateExceptionMessage)
                    End If
                Else
                    Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                End If
            Else
                Throw New ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' If no ScheduleCompliance has that ID, familyDivisionID keeps whatever value an earlier call
    ''' left in it.
    ''' </summary>
    Private Sub SetFamilyDivisionID(scheduleComplianceID As Integer)
        Dim _schedule_compliance = Entities.ScheduleCompliances.Include("Schedule.Child.Family").FirstOrDefault(Function(c) c.ID = scheduleComplianceID)
        If _schedule_compliance IsNot Nothing Then
            familyDivisionID = _schedule_compliance.Schedule.Child.Family.DivisionID
        End If
    End Sub

    ''' <summary>
    ''' Sets CompletionDate to today's date with no time part and returns the reloaded value. Any
    ''' exception, including a missing task or a refused division or edit right, is caught and
    ''' returned as Nothing, so callers cannot tell one failure from another.
    ''' </summary>
    Public Function MarkComplete(scheduleComplianceTaskID As Integer?) As Date?

        Try
            Dim _task = Find(scheduleComplianceTaskID)
            SetFamilyDivisionID(_task.ScheduleComplianceID)
            ' Here the division check runs before the edit-rights check, which is the reverse of
            ' the order in Update.
            If Not SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Edit") Then
                Throw New ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
            If Not SecurityValidations.HasEditRights(CannotEditMessage) Then
                Throw New ModelValidationException(SecurityValidations.ErrorSummary)
            End If
            _task.CompletionDate = Date.Today
            SaveChanges()
            Return Find(scheduleComplianceTaskID).CompletionDate

        Catch ex As Exception
            Return Nothing
        End Try
    End Function
End Class

' Reads and deletes compliance tasks, gating every operation on the user's rights. The constructor
' sets the permission messages, makes the name-required validator primary and calls Initialize
' last. Delete checks delete rights before building and running a deletion validator, which calls
' back into the three Has…WithComplianceTask queries. The record is removed and saved only if no
' family, provider or schedule row links to it.
Imports CAREData.ModelValidation

Public Class ComplianceTaskRepository
    Inherits EntityListRepository(Of ComplianceTask)

    Public ComplianceTaskValidator As ComplianceTaskValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupComplianceTaskForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        ComplianceTaskValidator = New ComplianceTaskValidator(Me)
        PrimaryValidator = ComplianceTaskValidator
        EntityGroup = "ComplianceTasks"

        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As ComplianceTask
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Nothing is returned when no task has the id.
            Return Entities.ComplianceTasks.FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of ComplianceTask)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The id argument is ignored; the full list comes back sorted by Name.
            Return Entities.ComplianceTasks.OrderBy(Function(n) n.Name).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete([record] As ComplianceTask) As Boolean
        Dim cssdv As New ComplianceTaskDeletionValidator(Me)

        Validators.Add(cssdv)
        ' Rights are checked before the linked-record queries, so a user without delete rights
        ' gets the security summary instead.
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            If cssdv.Validate([record]) Then
                Entities.DeleteObject([record])

                ' SaveChanges returns the count of changed objects; zero makes Delete return
                ' False.
                Return (Entities.SaveChanges() <> 0)
            Else
                Throw New ModelValidationException(cssdv.Message)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Function HasFamilyWithComplianceTask(ID As Integer) As Boolean
        ' Each query loads the matching rows and reports True when at least one references the
        ' task id.
        Dim ct = Entities.FamilyComplianceTasks.Where(Function(e) e.ComplianceTaskID = ID).ToList
        Return ct.Count > 0
    End Function

    Public Function HasProviderWithComplianceTask(ID As Integer) As Boolean
        Dim ct = Entities.ProviderComplianceTasks.Where(Function(e) e.ComplianceTaskID = ID).ToList
        Return ct.Count > 0
    End Function

    Public Function HasScheduleWithComplianceTask(ID As Integer) As Boolean
        Dim ct = Entities.ScheduleComplianceTasks.Where(Function(e) e.ComplianceTaskID = ID).ToList
        Return ct.Count > 0
    End Function

End Class

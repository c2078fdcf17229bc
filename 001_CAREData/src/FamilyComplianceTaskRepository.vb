' Reads the tasks of a family compliance record and marks them complete, checking view rights on
' every read; a companion validator checks CompletionDate. MarkComplete uses Find, then the base
' SaveChanges, then Find again to read back the date that was saved.
Imports CAREData.ModelValidation

Public Class FamilyComplianceTaskRepository
    Inherits EntityListRepository(Of FamilyComplianceTask)

    Public FamilyComplianceTaskValidator As FamilyComplianceTaskValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        ObjectName = "FamilyComplianceForm"
        CannotAddMessage = "You do not have permission to add a new family compliance task record."
        CannotDeleteMessage = "You do not have permission to delete family compliance task records."
        CannotEditMessage = "You do not have permission to edit family compliance task records."
        CannotViewMessage = "You do not have permission to view family compliance task records."
        FamilyComplianceTaskValidator = New FamilyComplianceTaskValidator(Me)
        PrimaryValidator = FamilyComplianceTaskValidator
        EntityGroup = "FamilyComplianceTask"
        Initialize()
    End Sub

    Public Overrides Function Find(ByVal id As Integer) As FamilyComplianceTask
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From fct In Entities.FamilyComplianceTasks.Include("ComplianceTask").Include("FamilyReminder")
                    Where fct.ID = id
                    Select
                        fct).FirstOrDefault

        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional ByVal FamilyComplianceID As Integer = 0) As System.Collections.Generic.List(Of FamilyComplianceTask)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Returns the tasks for the given compliance record, each with its compliance task and
            ' reminder loaded, in no set order.
            Return (From fct In Entities.FamilyComplianceTasks.Include("ComplianceTask").Include("FamilyReminder")
                    Where (fct.FamilyComplianceID = FamilyComplianceID)
                    Select fct).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Sets CompletionDate to today's date with no time part, saves, then finds the task again to
    ''' return the stored date. Any exception yields Nothing, for example a null ID, an ID that
    ''' matches no task (Find returns Nothing), missing view rights, or a failed save.
    ''' </summary>
    Public Function MarkComplete(ByVal familyComplianceTaskID As Integer?) As Date?
        Dim completionDate As DateTime?
        Try
            Me.Find(familyComplianceTaskID.Value).CompletionDate = DateTime.Today
            Me.SaveChanges()
            completionDate = Me.Find(familyComplianceTaskID.Value).CompletionDate
        Catch e As Exception
            completionDate = Nothing
        End Try
        Return completionDate
    End Function

End Class

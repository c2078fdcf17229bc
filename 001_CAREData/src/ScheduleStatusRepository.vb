' Gives permission-checked access to the ScheduleStatuses entity set, registered under the object
' name SetupScheduleStatusForm, with a non-empty Name validator as primary. Find and List require
' view rights. Delete requires delete rights and then asks a ScheduleStatusDeletionValidator,
' which calls back into HasProviderPaymentWithScheduleStatus to refuse statuses still referenced
' by payment history. Every refusal is raised as a ModelValidationException.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Security.Principal

Public Class ScheduleStatusRepository
    Inherits EntityListRepository(Of ScheduleStatus)


    Public ScheduleStatusValidator As ScheduleStatusValidator


    ''' <summary>
    ''' Initialize is called last, after every base setting has been assigned.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupScheduleStatusForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        ScheduleStatusValidator = New ScheduleStatusValidator(Me)
        PrimaryValidator = ScheduleStatusValidator
        EntityGroup = "ScheduleStatuses"

        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As ScheduleStatus
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        Else
            ' Returns Nothing when no status has the given ID.
            Return Entities.ScheduleStatuses.FirstOrDefault(Function(i) i.ID = id)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of ScheduleStatus)
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        Else
            ' Returns every schedule status ordered by Name.
            Return Entities.ScheduleStatuses.OrderBy(Function(n) n.Name).ToList
        End If
    End Function


    ''' <summary>
    ''' A new deletion validator is created on each call and appended to Validators. Rights are
    ''' checked first, so an unauthorised caller never triggers the linked-payment query. On
    ''' success, the row count from SaveChanges becomes the Boolean result: 1 deleted row gives
    ''' True, 0 gives False.
    ''' </summary>
    Public Overrides Function Delete(record As ScheduleStatus) As Boolean
        Dim DeletionValidator As New ScheduleStatusDeletionValidator(Me)
        Validators.Add(DeletionValidator)
        If Not SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        ElseIf DeletionValidator.Validate(record) Then
            Entities.DeleteObject(record)
            Return Entities.SaveChanges()
        Else
            ' The exception carries the deletion validator's message explaining why the status
            ' cannot be removed.
            Throw New ModelValidation.ModelValidationException(DeletionValidator.Message)
        End If

    End Function

    Public Function HasProviderPaymentWithScheduleStatus(ByVal ScheduleStatusID As Integer) As Boolean
        ' A payment history item matches through its related Schedule's status ID. For example, a
        ' status with ID 2 is found when any item's schedule has ScheduleStatusID 2.
        Dim resultRecord = Entities.ProviderPaymentHistoryItems.FirstOrDefault(Function(e) e.Schedule.ScheduleStatusID = ScheduleStatusID)
        Return resultRecord IsNot Nothing
    End Function
End Class

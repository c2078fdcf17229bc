''' <summary>
''' Gives view, list and delete access to provider statuses. Each operation first asks
''' SecurityValidations for the matching right and throws ModelValidationException with its
''' ErrorSummary when refused. The constructor sets the form name, permission messages and entity
''' group, wires ProviderStatusValidator as the primary validator and calls Initialize last. Find
''' returns Nothing for an unknown ID, and List sorts by Name. Delete checks delete rights, then
''' asks a ProviderStatusDeletionValidator, which calls HasProviderwithProviderStatus. If, say, one
''' ProviderStatusEntries row has StatusID 3 and status 3 is being deleted, that validator's message
''' is thrown and nothing is removed.
''' </summary>
Public Class ProviderStatusRepository
    Inherits EntityListRepository(Of ProviderStatus)

    Public ProviderStatusValidator As ProviderStatusValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupProviderStatusForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        ProviderStatusValidator = New ProviderStatusValidator(Me)
        PrimaryValidator = ProviderStatusValidator
        EntityGroup = "ProviderStatuses"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As ProviderStatus
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From i In Entities.ProviderStatuses Where i.ID = id).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of ProviderStatus)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From n In Entities.ProviderStatuses Order By n.Name).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete(record As ProviderStatus) As Boolean
        Dim deleteStatus As Boolean
        Dim deletionValidator = New ProviderStatusDeletionValidator(Me)
        Validators.Add(deletionValidator)

        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then

            If deletionValidator.Validate(record) Then
                Entities.DeleteObject(record)
                deleteStatus = Entities.SaveChanges
            Else
                Throw New ModelValidation.ModelValidationException(deletionValidator.Message)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return deleteStatus
    End Function


    Public Function HasProviderwithProviderStatus(ProviderStatusID As Integer) As Boolean
        Dim ProviderStatusEntry = (From e In Entities.ProviderStatusEntries Where e.StatusID = ProviderStatusID).ToList
        Return ProviderStatusEntry.Count > 0
    End Function

End Class

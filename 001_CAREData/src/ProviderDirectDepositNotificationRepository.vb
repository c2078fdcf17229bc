' Provides data access for provider direct-deposit notification records on the shared
' EntityListRepository base. The constructor sets permission messages, the entity group and
' provider ID, attaches a validator built from this repository, then calls Initialize. Find checks
' view rights before a single-record lookup. List and ListBydateRange return a provider's records,
' and ListSummary returns summary items from the context.
Imports CAREData.Model
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.Entity
Imports System.Linq.Expressions
Public Class ProviderDirectDepositNotificationRepository
    Inherits EntityListRepository(Of ProviderDirectDepositNotification)

    Public ProviderDirectDepositNotificationValidations As ProviderDirectDepositNotificationValidator

    ''' <summary>
    ''' Optional providerID defaults to 0 and is stored as UserProviderID. The validator receives
    ''' this instance and also becomes PrimaryValidator. Initialize is called only after all of
    ''' these settings are assigned.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional providerID As Integer = 0)
        MyBase.New(EntityData, Username)
        Me.ObjectName = "ProviderDirectDepositNotificationForm"
        Me.CannotAddMessage = "You do not have permission to add a new alert record."
        Me.CannotDeleteMessage = "You do not have permission to delete alert records."
        Me.CannotEditMessage = "You do not have permission to edit alert records."
        Me.CannotViewMessage = "You do not have permission to view alert records."
        Me.ProviderDirectDepositNotificationValidations = New ProviderDirectDepositNotificationValidator(Me)
        Me.PrimaryValidator = ProviderDirectDepositNotificationValidations
        Me.EntityGroup = "ProviderDirectDepositNotifications"
        Me.UserProviderID = providerID
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As ProviderDirectDepositNotification
        ' The second argument to HasViewRights is 0 here. Without view rights the query is skipped
        ' and a ModelValidationException carrying SecurityValidations.ErrorSummary is thrown. With
        ' rights, FirstOrDefault yields Nothing when no row has the ID.
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            Return ((From e In Entities.ProviderDirectDepositNotifications
                    Where e.ID = id
                    Select e).FirstOrDefault)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of ProviderDirectDepositNotification)

        ' ProviderID is matched exactly, so the default id of 0 returns only rows whose ProviderID
        ' is 0, not every row.
        Return (From e In Entities.ProviderDirectDepositNotifications
                Where e.ProviderID = id
                Select e).ToList
    End Function

    Public Function ListSummary(Optional id As Integer = 0) As List(Of ProviderDirectDepositNotificationItem)

        ' Passes the id to the context's ProviderDirectDepositNotification member and materializes
        ' its ProviderDirectDepositNotificationItem results into a list.
        Return Entities.ProviderDirectDepositNotification(id).ToList
    End Function

    Public Function ListBydateRange(id As Integer?, startDate As Date?, stopDate As Date?, ShowInactive As Integer?) As List(Of ProviderDirectDepositNotification)
        Dim blnShowInactive As Boolean? = (ShowInactive = 1)


        If blnShowInactive Then
            stopDate = New Date(Date.Now.Year, Date.Now.Month, 1).AddDays(-1).AddMonths(-1)
        End If

        Return (From e In Entities.ProviderDirectDepositNotifications
                Where e.ProviderID = id
                Select e).ToList
    End Function
End Class

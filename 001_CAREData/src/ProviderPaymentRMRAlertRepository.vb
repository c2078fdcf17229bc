' Provides data access for a provider's RMR payment alerts on the shared EntityListRepository
' base. The constructor sets permission messages, the entity group and provider ID, attaches a
' validator and then calls Initialize. Find checks view rights before a single-record lookup, and
' List filters by provider. The two child methods filter by provider and child with the newest
' EntryDate first, and ListBydateRange also keeps only alerts whose period overlaps a requested
' window.
Imports CAREData.Model
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.Entity
Imports System.Linq.Expressions
Public Class ProviderPaymentRMRAlertRepository
    Inherits EntityListRepository(Of ProviderPaymentRMRAlert)

    Public ProviderPaymentRMRAlertValidations As ProviderPaymentRMRAlertValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional providerID As Integer = 0)
        MyBase.New(EntityData, Username)
        Me.ObjectName = "ProviderPaymentRMRAlerts"
        Me.CannotAddMessage = "You do not have permission to add a new alert record."
        Me.CannotDeleteMessage = "You do not have permission to delete alert records."
        Me.CannotEditMessage = "You do not have permission to edit alert records."
        Me.CannotViewMessage = "You do not have permission to view alert records."
        Me.ProviderPaymentRMRAlertValidations = New ProviderPaymentRMRAlertValidator(Me)
        Me.PrimaryValidator = ProviderPaymentRMRAlertValidations
        Me.EntityGroup = "ProviderPaymentRMRAlerts"
        Me.UserProviderID = providerID
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As ProviderPaymentRMRAlert
        ' Without view rights, a ModelValidationException with the security error summary is
        ' thrown instead of a result. Otherwise a return of Nothing means no alert has the ID.
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            Return ((From e In Entities.ProviderPaymentRMRAlerts
                    Where e.ID = id
                    Select e).FirstOrDefault)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of ProviderPaymentRMRAlert)

        Return (From e In Entities.ProviderPaymentRMRAlerts
                Where e.ProviderID = id
                Select e).ToList
    End Function

    Public Function ListByChildProvider(childID As Integer?, providerID As Integer?, startDate As Date?, stopDate As Date?) As List(Of ProviderPaymentRMRAlert)
        Dim x = startDate?.ToString.Replace("12:00:00 AM", "")
        Dim y = stopDate?.ToString.Replace("12:00:00 AM", "")
        ' Sorting by EntryDate descending puts the most recently entered alert first.
        Return (From e In Entities.ProviderPaymentRMRAlerts
                Where e.ProviderID = providerID And e.ChildID = childID
                Order By e.EntryDate Descending
                Select e).ToList
    End Function
    Public Function ListBydateRange(childID As Integer?, providerID As Integer?, startDate As Date?, stopDate As Date?) As List(Of ProviderPaymentRMRAlert)

        ' The provider and child filter and the sort run in the query. ToList then materializes
        ' the rows, so the date checks below run in memory on the list.
        Dim lst = (From e In Entities.ProviderPaymentRMRAlerts
                   Where e.ProviderID = providerID And e.ChildID = childID
                   Order By e.EntryDate Descending
                   Select e).ToList
        If startDate IsNot Nothing Then
            ' Keeps alerts whose StopDate is on or after startDate. If(..., True) makes an alert
            ' with no StopDate count as a match. For example, with startDate 3/1 an alert stopping
            ' 3/15 or with no stop date is kept, while one stopping 2/28 is dropped.
            lst = lst.Where(Function(e) If(e.StopDate >= startDate, True)).ToList
        End If
        If stopDate IsNot Nothing Then
            ' Likewise keeps alerts that start on or before stopDate, or that have no StartDate.
            ' Together the two filters keep any alert overlapping the window, and either bound may
            ' be left as Nothing.
            lst = lst.Where(Function(e) If(e.StartDate <= stopDate, True)).ToList
        End If
        Return lst
    End Function
End Class

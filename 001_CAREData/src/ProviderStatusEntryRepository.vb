' Reads provider status entries together with their ProviderStatus record, under the rights for
' the "ProviderStatusForm" object. The constructor sets the messages, builds a CAREDataRepository,
' installs a validator for status and date rules as PrimaryValidator, stores the provider ID and
' calls Initialize. Find returns one entry by ID, and List returns a provider's entries newest
' first. Both throw a ModelValidationException when view rights are missing.
Imports System.Data.Entity.Core.Objects
Imports System.Linq.Dynamic

Public Class ProviderStatusEntryRepository
    Inherits EntityListRepository(Of ProviderStatusEntry)

#Region "Validator"

    Public ProviderStatusEntryValidator As ProviderStatusEntryValidator

#End Region

#Region "Initialize"

    ''' <summary>
    ''' Requires providerID if security is set up for criteria based on provider
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional providerID As Integer = 0)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "ProviderStatusForm"
        CannotAddMessage = "You do not have permission to add a new provider status entry record."
        CannotDeleteMessage = "You do not have permission to delete provider status entry records."
        CannotEditMessage = "You do not have permission to edit provider status entry records."
        CannotViewMessage = "You do not have permission to view provider status entry records."

        ProviderStatusEntryValidator = New ProviderStatusEntryValidator(Me)

        PrimaryValidator = ProviderStatusEntryValidator

        EntityGroup = "ProviderStatusEntries"

        ' Stored before Initialize is called.
        UserProviderID = providerID
        Initialize()
    End Sub

#End Region

#Region "Required Methods"

    Public Overrides Function Find(id As Integer) As ProviderStatusEntry

        If SecurityValidations.HasViewRights(CannotViewMessage) Then

            ' Include loads the related ProviderStatus with the entry; Nothing is returned when no
            ' entry has this ID.
            Dim PSE As ProviderStatusEntry = (From e In Entities.ProviderStatusEntries.Include("ProviderStatus")
                                              Where e.ID = id
                                              Select e).FirstOrDefault
            Return PSE

        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function List(Optional providerID As Integer = 0) As List(Of ProviderStatusEntry)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Dim theDate As Date = Date.Now.ToString("d")
            ' Entries are sorted by start date, then stop date, then ID, all descending, which
            ' puts the latest entry first. Two entries with the same start and stop dates come out
            ' with the higher ID first, so the order is fixed. With providerID 0, only entries
            ' whose ProviderID is 0 match.
            Return (From e In Entities.ProviderStatusEntries.Include("ProviderStatus")
                    Where e.ProviderID = providerID
                    Order By e.StatusStartDate Descending, e.StatusStopDate Descending, e.ID Descending
                    Select e).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

#End Region

End Class

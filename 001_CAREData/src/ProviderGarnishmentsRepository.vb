' Provides access to provider garnishment records behind permission checks. The constructor sets
' the denial messages, the validator, the entity group and the provider ID, then calls Initialize.
' Find and List each check view rights before querying, and throw a ModelValidationException built
' from the security error summary when those rights are refused.
Imports System.Data.Entity.Core.Objects
Imports CAREData.ModelValidation

''' <summary>
''' Garnishment records, guarded by view rights.
''' </summary>
Public Class ProviderGarnishmentsRepository
    Inherits EntityListRepository(Of ProviderGarnishment)

    ''' <summary>
    ''' The same instance also becomes PrimaryValidator in the constructor.
    ''' </summary>
    Public ProviderGarnishmentsValidator As ProviderGarnishmentsValidator

    ''' <summary>
    ''' When providerID is omitted, it is stored as 0 in UserProviderID.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional providerID As Integer = 0)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        Me.ObjectName = "ProviderGarnishmentForm"
        Me.CannotAddMessage = "You do not have permission to add a new provider status entry record."
        Me.CannotDeleteMessage = "You do not have permission to delete provider status entry records."
        Me.CannotEditMessage = "You do not have permission to edit provider status entry records."
        Me.CannotViewMessage = "You do not have permission to view provider status entry records."
        ' The validator must be created before the next line, which assigns this field to
        ' PrimaryValidator.
        ProviderGarnishmentsValidator = New ProviderGarnishmentsValidator(Me)
        Me.PrimaryValidator = Me.ProviderGarnishmentsValidator
        Me.EntityGroup = "ProviderGarnishments"
        Me.UserProviderID = providerID

        ' Called only after every setting above has been assigned.
        Initialize()
    End Sub

    ''' <summary>
    ''' Loads both Provider and PayToProvider. Returns Nothing when no record matches.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As ProviderGarnishment
        ' Denial throws instead of returning Nothing, so callers can tell a refused request from a
        ' missing record.
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From e In Entities.ProviderGarnishments.Include("Provider").Include("PayToProvider")
                    Where e.ID = id Select e).FirstOrDefault()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function


    ''' <summary>
    ''' familyID is matched against Provider.ID. Only Provider is included here; PayToProvider is
    ''' not loaded eagerly in this list.
    ''' </summary>
    Public Overrides Function List(Optional familyID As Integer = 0) As List(Of ProviderGarnishment)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' There is no "all rows" case: with the default familyID of 0, only rows whose
            ' Provider.ID equals 0 are returned.
            Return (From e In Entities.ProviderGarnishments.Include("Provider") Where e.Provider.ID = familyID Select e).ToList()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

End Class

' Repository for provider types that allows find, list and delete only when the caller has the
' matching rights, and blocks deletion of types still in use. The constructor sets the permission
' messages and attaches ProviderTypeValidator as the primary validator before calling Initialize.
' Delete builds a ProviderTypeDeletionValidator, which calls back into HasPoviderwithProviderType
' and HasRMRwithProviderType to look for providers and regional market rates that point at the
' record.
Imports CAREData.ModelValidation
Imports log4net
Public Class ProviderTypeRepository
    Inherits EntityListRepository(Of ProviderType)

    Public ProviderTypeValidator As ProviderTypeValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupProviderTypeForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        ProviderTypeValidator = New ProviderTypeValidator(Me)

        Me.PrimaryValidator = ProviderTypeValidator
        EntityGroup = "ProviderTypes"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As ProviderType
        Dim Provider As ProviderType
        ' Without view rights this throws instead of returning, so a denied request never yields
        ' Nothing; Nothing still comes back when no ID matches.
        If (SecurityValidations.HasViewRights(CannotViewMessage)) Then
            Provider = Me.Entities.ProviderTypes.Where(Function(i) i.ID = id).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return Provider
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of ProviderType)
        Dim ProviderList As List(Of ProviderType)
        ' The id argument is not used, and every provider type is returned.
        If (SecurityValidations.HasViewRights(CannotViewMessage, 0)) Then
            ProviderList = Me.Entities.ProviderTypes.ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return ProviderList
    End Function

    Public Overrides Function Delete(record As ProviderType) As Boolean
        Dim Result As Boolean
        Dim ProviderTypeDeletionValidator As ProviderTypeDeletionValidator
        ProviderTypeDeletionValidator = New ProviderTypeDeletionValidator(Me)
        Validators.Add(ProviderTypeDeletionValidator)
        ' Rights are checked before any linked-record lookup, so a caller without delete rights
        ' gets the security summary rather than the in-use message.
        If (SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0)) Then
            If (ProviderTypeDeletionValidator.Validate(record)) Then
                Me.Entities.DeleteObject(record)
                ' True when SaveChanges reports at least one affected entry.
                Result = Me.Entities.SaveChanges() <> 0
            Else
                Throw New ModelValidationException(ProviderTypeDeletionValidator.Message)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return Result

    End Function

    Public Function HasPoviderwithProviderType(ProviderTypeID As Integer) As Boolean

        ' Loads every matching provider before counting them; the result is True when at least one
        ' exists.
        Return Me.Entities.Providers.Where(Function(e) e.ProviderTypeID = CType(ProviderTypeID, Integer?)).ToList().Count() > 0


    End Function
    Public Function HasRMRwithProviderType(ProviderTypeID As Integer) As Boolean

        Return Me.Entities.RegionalMarketRates.Where(Function(e) e.ProviderTypeID = ProviderTypeID).ToList().Count() > 0


    End Function


End Class

' Repository for rate types that allows find, list and delete only when the caller has the
' matching rights, and refuses to delete rate types still used by fee or payment history. The
' constructor sets the permission messages, registers RateTypeValidator as the primary validator
' and calls Initialize last. Delete runs a RateTypeDeletionValidator, whose checks call back into
' the four Has... lookups below.
Imports CAREData.ModelValidation
Imports log4net
Public Class RateTypeRepository
    Inherits EntityListRepository(Of RateType)

    Public RateTypeValidator As RateTypeValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupRateTypeForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        RateTypeValidator = New RateTypeValidator(Me)

        Me.PrimaryValidator = RateTypeValidator
        EntityGroup = "RateTypes"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As RateType
        Dim Provider As RateType
        If (SecurityValidations.HasViewRights(CannotViewMessage)) Then
            ' FirstOrDefault yields Nothing when no rate type has this ID.
            Provider = Me.Entities.RateTypes.Where(Function(i) i.ID = id).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return Provider
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of RateType)
        Dim ProviderList As List(Of RateType)
        If (SecurityValidations.HasViewRights(CannotViewMessage, 0)) Then
            ' The list is sorted by Name, and the id argument plays no part in the query.
            ProviderList = Me.Entities.RateTypes.OrderBy(Function(n) n.Name).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return ProviderList
    End Function

    Public Overrides Function Delete(record As RateType) As Boolean
        Dim Result As Boolean
        Dim RateTypeDeletionValidator As RateTypeDeletionValidator
        RateTypeDeletionValidator = New RateTypeDeletionValidator(Me)
        Validators.Add(RateTypeDeletionValidator)
        ' Delete rights are checked first; only then does the deletion validator run, and its
        ' message is thrown if a linked entry exists.
        If (SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0)) Then
            If (RateTypeDeletionValidator.Validate(record)) Then
                Me.Entities.DeleteObject(record)
                ' Result is True only when SaveChanges reports a nonzero count of affected
                ' entries.
                Result = Me.Entities.SaveChanges() <> 0
            Else
                Throw New ModelValidationException(RateTypeDeletionValidator.Message)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return Result

    End Function

    Public Function HasFamFeeWithRateType(RateTypeID As Integer) As Boolean

        ' FirstOrDefault stops at the first match, and IsNot Nothing turns that match, if there is
        ' one, into True.
        Return Me.Entities.FamilyFeeHistoryItems.FirstOrDefault(Function(e) e.RateTypeID = CType(RateTypeID, Integer?)) IsNot Nothing

    End Function

    Public Function HasPVPaymentWithRateType(RateTypeID As Integer) As Boolean

        Return Me.Entities.ProviderPaymentHistoryItems.FirstOrDefault(Function(e) e.RateTypeID = RateTypeID) IsNot Nothing

    End Function

    Public Function HasArchievedFamFeeWithRateType(RateTypeID As Integer) As Boolean

        ' Same test against archived family fee entries, with the ID cast to Integer? as in the
        ' check on current entries.
        Return Me.Entities.FamilyFeeHistoryArchiveItems.FirstOrDefault(Function(e) e.RateTypeID = CType(RateTypeID, Integer?)) IsNot Nothing

    End Function
    Public Function HasArchievedPVPaymentWithRateType(RateTypeID As Integer) As Boolean

        ' Archived payment entries compare RateTypeID directly, as the check on current payments
        ' does.
        Return Me.Entities.ProviderPaymentHistoryArchiveItems.FirstOrDefault(Function(e) e.RateTypeID = RateTypeID) IsNot Nothing

    End Function


End Class

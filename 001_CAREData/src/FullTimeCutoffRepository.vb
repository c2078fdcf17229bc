' Gives view-checked read access to full-time cutoff rows, with no related entities loaded. The
' constructor sets the form name and denial messages and installs a FullTimeCutoffValidator tied
' to this repository as the primary validator, calling Initialize after the rest. A failed
' view-rights check in either read throws ModelValidationException with the security error
' summary.
Imports CAREData.ModelValidation

Public Class FullTimeCutoffRepository
    Inherits EntityListRepository(Of FullTimeCutoff)
    Public FullTimeCutoffValidator As FullTimeCutoffValidator


    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupFTCutoffForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        FullTimeCutoffValidator = New FullTimeCutoffValidator(Me)
        PrimaryValidator = FullTimeCutoffValidator

        EntityGroup = "FullTimeCutoffs"
        Initialize()
    End Sub

    Public Overrides Function Find(ByVal id As Integer) As FullTimeCutoff
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Returns Nothing when no row matches the ID.
            Return (From i In Entities.FullTimeCutoffs Where i.ID = id).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function List(Optional ByVal id As Integer = 0) As List(Of FullTimeCutoff)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The id argument is ignored. All rows come back newest effective date first, then by
            ' rate type code, so rows of one date stay together.
            Return (From n In Entities.FullTimeCutoffs Order By n.EffectiveDate Descending, n.RateTypeCode).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function
End Class

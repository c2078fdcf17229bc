''' <summary>
''' Serves RMR multiplier records from the entity context, each read carrying its RMRDescription,
''' behind a view-permission check. The constructor sets the form name, the four permission
''' messages, the validator and the entity group before calling Initialize. Find and List both call
''' HasViewRights with the view message; when it fails they throw a ModelValidationException
''' carrying the error summary instead of returning data.
''' </summary>
Public Class RMRMultiplierRepository
    Inherits EntityListRepository(Of RMRMultiplier)

    Public RMRMultiplierValidator As RMRMultiplierValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        ' A second CAREDataRepository is built over the same entity context and username.
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupRMRMultiplierForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        ' The validator is handed this repository, and the same instance is exposed as
        ' PrimaryValidator.
        RMRMultiplierValidator = New RMRMultiplierValidator(Me)
        PrimaryValidator = RMRMultiplierValidator
        EntityGroup = "RMRMultipliers"
        ' Initialize runs last, once the name, messages, validator and group are all set.
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As RMRMultiplier
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' RMRDescription is loaded in the same query as the multiplier. Nothing is returned
            ' when the ID is unknown.
            Return Entities.RMRMultipliers.Include("RMRDescription").FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of RMRMultiplier)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Ordered by effective date, with Code breaking ties between multipliers that share a
            ' date.
            Return Entities.RMRMultipliers.Include("RMRDescription").OrderBy(Function(n) n.EffectiveDate).ThenBy(Function(c) c.Code).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
End Class

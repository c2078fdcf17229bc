''' <summary>
''' Provides RMRDescription records behind view-permission checks, built on EntityListRepository.
''' The constructor assigns the setup form name, the four denial messages, the "RMRDescriptions"
''' group and an RMRDescriptionValidator as the primary validator before calling Initialize. Both
''' read methods refuse with a ModelValidationException when view rights are missing.
''' </summary>
Public Class RMRDescriptionRepository
    Inherits EntityListRepository(Of RMRDescription)

    Public RMRDescriptionValidator As RMRDescriptionValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupRMRDescriptionForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        RMRDescriptionValidator = New RMRDescriptionValidator(Me)

        PrimaryValidator = RMRDescriptionValidator
        EntityGroup = "RMRDescriptions"

        Initialize()
    End Sub

    Public Overrides Function Find(ByVal id As Integer) As RMRDescription
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        ' FirstOrDefault yields Nothing rather than throwing for an unknown ID.
        Return Entities.RMRDescriptions.FirstOrDefault(Function(i) i.ID = id)
    End Function

    Public Overrides Function List(Optional ByVal id As Integer = Nothing) As List(Of RMRDescription)
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        ' List disregards id and returns the whole table ordered by Name.
        Return Entities.RMRDescriptions.OrderBy(Function(n) n.Name).ToList
    End Function

End Class

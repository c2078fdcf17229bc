''' <summary>
''' Serves intake transaction type records, with view-permission checks layered over
''' EntityListRepository. The constructor fills in the form name, the denial messages, the entity
''' group and an IntakeTransactionTypeValidator as the primary validator, then calls Initialize once
''' those are set. Find and List each test view rights first and throw a ModelValidationException
''' carrying the security error summary when rights are denied.
''' </summary>
Public Class IntakeTransactionTypeRepository
    Inherits EntityListRepository(Of IntakeTransactionType)

    Public IntakeTransactionTypeValidator As IntakeTransactionTypeValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupIntakeTransactionTypeForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        ' The validator is given this repository instance so its rules can reach back to it.
        IntakeTransactionTypeValidator = New IntakeTransactionTypeValidator(Me)

        PrimaryValidator = IntakeTransactionTypeValidator
        EntityGroup = "IntakeTransactionTypes"

        Initialize()
    End Sub

    Public Overrides Function Find(ByVal id As Integer) As IntakeTransactionType
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        ' Returns Nothing when no row has this ID.
        Return Entities.IntakeTransactionTypes.FirstOrDefault(Function(i) i.ID = id)
    End Function

    Public Overrides Function List(Optional ByVal id As Integer = Nothing) As List(Of IntakeTransactionType)
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        ' The id argument is ignored; every row is returned, sorted by Name.
        Return Entities.IntakeTransactionTypes.OrderBy(Function(n) n.Name).ToList
    End Function

End Class

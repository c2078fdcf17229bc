' Gives view-guarded access to direct deposit account types and checks them before they are saved.
' The constructor sets the permission messages, creates the validator and hands it to the base
' class as PrimaryValidator, then calls Initialize. Find and List check view rights first and
' throw a ModelValidationException carrying the security error summary when those rights are
' missing. The validator requires Name, Code and ExportCode to be non-empty.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Public Class DirectDepositAccountTypeRepository
    Inherits EntityListRepository(Of DirectDepositAccountType)

    Public DirectDepositAccountTypeValidator As DirectDepositAccountTypeValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupDirectDepositAccountTypeForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        DirectDepositAccountTypeValidator = New DirectDepositAccountTypeValidator(Me)
        PrimaryValidator = DirectDepositAccountTypeValidator
        EntityGroup = "DirectDepositAccountTypes"
        ' Initialize runs last, so ObjectName, the permission messages, PrimaryValidator and
        ' EntityGroup are already set whenever it runs.
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As DirectDepositAccountType
        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        ' FirstOrDefault returns Nothing when no row has the given ID.
        Return Entities.DirectDepositAccountTypes.FirstOrDefault(Function(i) i.ID = id)
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of DirectDepositAccountType)
        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        ' The id argument is not used: every account type is returned, sorted by Name.
        Return Entities.DirectDepositAccountTypes.OrderBy(Function(n) n.Name).ToList
    End Function


End Class

Public Class DirectDepositAccountTypeValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of DirectDepositAccountType)

    Private repository As DirectDepositAccountTypeRepository
    Private entityRecord As DirectDepositAccountType

    Public Sub New(ByRef repository As DirectDepositAccountTypeRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
        Validations.Add(New ValidateNotEmpty("Code", "You must enter a code."))
        Validations.Add(New ValidateNotEmpty("ExportCode", "You must enter an export code."))
    End Sub

    Public Function Validate(ByRef recordToValidate As DirectDepositAccountType) As Boolean Implements ICustomEntityValidator(Of DirectDepositAccountType).Validate
        Me.entityRecord = recordToValidate
        ' Reset on each call so that a failure on an earlier record does not carry over.
        Me.IsValid = True
        ' Every rule runs with no early exit, and one failing rule is enough to return False. For
        ' example, a record with Name and Code filled but an empty ExportCode fails.
        For Each validation As ValidationBase In Validations
            If Not validation.Validate(entityRecord) Then Me.IsValid = False
        Next
        Return Me.IsValid
    End Function

End Class

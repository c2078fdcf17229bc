' Manages transaction types. It offers listing and lookup behind a view-rights check, and a
' name-required validator registered as PrimaryValidator. Delete is refused when the user lacks
' delete rights or any family fee history item still uses the type. Delete creates a
' TransactionTypeDeletionValidator whose ValidateLinkedRecords check calls back into
' HasFamilyFeeWithTransactionType on the same repository. Refusals are thrown as a
' ModelValidationException carrying either the security error summary or the linked-record
' message.
Imports CAREData.ModelValidation

Public Class TransactionTypeRepository
    Inherits EntityListRepository(Of TransactionType)

    Public TransactionTypeValidator As TransactionTypeValidator

    Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupTransactionTypeForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        TransactionTypeValidator = New TransactionTypeValidator(Me)
        PrimaryValidator = TransactionTypeValidator
        EntityGroup = "TransactionTypes"
        ' Initialize is called only after the object name, messages, validator and group are set.
        Initialize()
    End Sub

    Public Overrides Function Find(ByVal id As Integer) As TransactionType
        If SecurityValidations.HasViewRights(Me.CannotViewMessage) Then
            ' Yields Nothing when no transaction type matches the ID.
            Return Entities.TransactionTypes.FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional ByVal id As Integer = 0) As List(Of TransactionType)
        If SecurityValidations.HasViewRights(Me.CannotViewMessage) Then
            ' Sorted ascending by Name before materialising, so the list order does not depend on
            ' the store.
            Return (From i In Entities.TransactionTypes
                    Order By i.Name
                    Select i).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete(ByVal record As TransactionType) As Boolean
        ' A fresh validator is built per call, so no message from an earlier delete attempt is
        ' reused.
        Dim TransactionTypeValidator As New TransactionTypeDeletionValidator(Me)
        Me.Validators.Add(TransactionTypeValidator)
        If SecurityValidations.HasDeleteRights(Me.CannotDeleteMessage) Then
            ' Runs only once delete rights are confirmed. A type referenced by fee history stops
            ' here with that message, and nothing is marked deleted.
            If TransactionTypeValidator.Validate(record) Then
                Entities.DeleteObject(record)
                ' The record is marked deleted just above and removed from the store by this save;
                ' the result of SaveChanges is returned as the Boolean.
                Return Entities.SaveChanges
            Else
                Throw New ModelValidation.ModelValidationException(TransactionTypeValidator.Message)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function HasFamilyFeeWithTransactionType(ByVal TransactionTypeID As Integer) As Boolean
        ' True when one or more FamilyFeeHistoryItems reference the ID. With none, the count is 0
        ' and the delete may proceed.
        Return (From e In Entities.FamilyFeeHistoryItems
                Where e.TransactionTypeID = TransactionTypeID).ToList().Count > 0
    End Function

End Class


Public Class TransactionTypeValidator
        Inherits ValidatorBase
        Implements ICustomEntityValidator(Of TransactionType)

    Dim repository As TransactionTypeRepository
    Private entityRecord As TransactionType

    Public Sub New(ByRef repository As TransactionTypeRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Public Function Validate(ByRef recordToValidate As CAREData.TransactionType) As Boolean Implements ICustomEntityValidator(Of CAREData.TransactionType).Validate
        ' Reset at the start so a previous failing record does not make this one invalid; every
        ' check runs, and any one failing gives False.
        IsValid = True
        entityRecord = recordToValidate
        For Each vb As ModelValidation.ValidationBase In Me.Validations
            If Not vb.Validate(entityRecord) Then
                Me.IsValid = False
            End If
        Next
        Return Me.IsValid
    End Function

End Class

Public Class TransactionTypeDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of TransactionType)

    Dim repository As TransactionTypeRepository
    Private recordToValidate As TransactionType
    Public Message As String = ""
    Public Sub New(ByRef repository As TransactionTypeRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository
        Me.Validations.Add(New ValidateLinkedRecords("TransactionTypeID", Me.repository))
    End Sub
    Public Function Validate(ByRef recordToValidate As TransactionType) As Boolean Implements ICustomEntityValidator(Of TransactionType).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate
        For Each vb As ValidationBase In Me.Validations
            If Not vb.Validate(Me.recordToValidate) Then
                ' Message takes the text of the failing check, which Delete then uses as the
                ' exception message.
                Me.Message = vb.Message
                Me.IsValid = False
            End If
        Next
        Return Me.IsValid
    End Function
    Public Class ValidateLinkedRecords
        Inherits ValidationBase
        Private repository As TransactionTypeRepository

        Public Sub New(ByVal _field As String, ByRef repository As TransactionTypeRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' A type with, say, three fee entries makes the check True, so this returns False with
            ' the fee-entry message. With no entries it returns True and leaves the message
            ' unchanged.
            If CheckTransactionTypes(dataObject) Then
                Me.Message = "This Transaction Type has been assigned to one or more Family Fee Entries. The transaction type cannot be deleted."
                Return False
            Else
                Return True
            End If
        End Function

        Public Function CheckTransactionTypes(ByRef record As TransactionType) As Boolean
            Return repository.HasFamilyFeeWithTransactionType(record.ID)
        End Function
    End Class
End Class

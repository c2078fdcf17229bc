' Manages payment types, with view-guarded lookups and a delete that refuses any type used by
' provider payment history. Delete builds a PaymentTypeDeletionValidator, whose
' ValidateLinkedRecords rule calls back into HasProviderPaymentWithPaymentType on this repository.
' The rule's message becomes the text of the ModelValidationException. PaymentTypeValidator is the
' primary validator and requires both a name and a code.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class PaymentTypeRepository
    Inherits EntityListRepository(Of PaymentType)

    Public PaymentTypeValidator As PaymentTypeValidator

    ''' <summary>
    ''' Sets the permission messages and PrimaryValidator, and calls Initialize only after every
    ''' field above is assigned.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupPaymentTypeForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        PaymentTypeValidator = New PaymentTypeValidator(Me)
        PrimaryValidator = PaymentTypeValidator
        EntityGroup = "PaymentTypes"
        Initialize()
    End Sub

    ''' <summary>
    ''' Returns Nothing when no payment type has this ID.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As PaymentType
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From i In Entities.PaymentTypes
                    Where i.ID = id).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The id argument is ignored; every payment type is returned, sorted by name.
    ''' </summary>
    Public Overrides Function List(Optional id As Integer = 0) As List(Of PaymentType)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From n In Entities.PaymentTypes
                    Order By n.Name).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' A new deletion validator is added to Validators on every call, before the rights check runs.
    ''' A type that any provider payment uses is refused with the validator's message. Otherwise it
    ''' is deleted, and the result is True when SaveChanges reports at least one entry written.
    ''' </summary>
    Public Overrides Function Delete([type] As PaymentType) As Boolean
        Dim validator = New PaymentTypeDeletionValidator(Me)
        Validators.Add(validator)
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            If validator.Validate([type]) Then
                Entities.DeleteObject([type])
                Return Entities.SaveChanges <> 0
            Else
                Throw New ModelValidationException(validator.Message)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Stops at the first payment history item that uses this type, so it returns True for one or
    ''' more uses without loading them all; this method does no rights check.
    ''' </summary>
    Public Function HasProviderPaymentWithPaymentType(PaymentTypeID As Integer) As Boolean
        Dim ProviderPaymentHistoryItem = (From e In Entities.ProviderPaymentHistoryItems
                                          Where e.PaymentTypeID = PaymentTypeID).FirstOrDefault
        If ProviderPaymentHistoryItem IsNot Nothing Then Return True
        Return False
    End Function


End Class

Public Class PaymentTypeValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of PaymentType)

    Private repository As PaymentTypeRepository
    Private entityRecord As PaymentType

    ''' <summary>
    ''' A payment type needs both a Name and a Code to pass.
    ''' </summary>
    Public Sub New(ByRef repository As PaymentTypeRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
        Validations.Add(New ValidateNotEmpty("Code", "You must enter a code."))
    End Sub

    ''' <summary>
    ''' IsValid is reset on each call, and both rules run even when the first one fails.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As PaymentType) As Boolean Implements ICustomEntityValidator(Of PaymentType).Validate
        IsValid = True
        entityRecord = recordToValidate
        For Each validation In Validations
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function
End Class

''' <summary>
''' Blocks deleting a payment type that provider payments still use, and keeps the failing rule's
''' text in Message for Delete to throw.
''' </summary>
Public Class PaymentTypeDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of PaymentType)

    Public Message As String
    Private repository As PaymentTypeRepository
    Private recordToValidate As PaymentType

    Public Sub New(ByRef repository As PaymentTypeRepository)
        IsValid = True
        Message = ""
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateLinkedRecords("PaymentTypeID", Me.repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As PaymentType) As Boolean Implements ICustomEntityValidator(Of PaymentType).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate
        For Each validation In Validations
            If Not validation.Validate(Me.recordToValidate) Then
                ' Message holds the text of the last rule that failed.
                Message = validation.Message
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

    ''' <summary>
    ''' Holds the repository so it can query payment history; it starts with an empty message and
    ''' runs with server scope.
    ''' </summary>
    Public Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As PaymentTypeRepository

        Public Sub New(_field As String, ByRef repository As PaymentTypeRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        ''' <summary>
        ''' Returns False and sets Message when any provider payment uses this type; dataObject must
        ''' be a PaymentType.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            If CheckPaymentTypes(dataObject) Then
                Message = "A provider payment in the system is assigned this payment type. The payment type cannot be deleted."
                Return False
            Else
                Return True
            End If
        End Function

        Public Function CheckPaymentTypes(ByRef [type] As PaymentType) As Boolean
            Return repository.HasProviderPaymentWithPaymentType([type].ID)
        End Function
    End Class
End Class

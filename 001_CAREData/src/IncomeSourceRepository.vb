' Manages income sources, with view-guarded lookups and a delete that refuses any source still
' referenced by family income rows. Delete builds an IncomeSourceDeletionValidator, whose
' ValidateLinkedRecords rule calls back into HasFamilywithIncomeSource on the same repository.
' That rule's message becomes the text of the ModelValidationException thrown to the caller.
' IncomeSourceValidator is the primary validator, and its only rule is that Name is not empty.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class IncomeSourceRepository
    Inherits EntityListRepository(Of IncomeSource)

    Public IncomeSourceValidator As IncomeSourceValidator

    ''' <summary>
    ''' Sets the required-name validator as PrimaryValidator and sets the permission messages;
    ''' Initialize is called last.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupIncomeSourceForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        IncomeSourceValidator = New IncomeSourceValidator(Me)
        PrimaryValidator = IncomeSourceValidator
        EntityGroup = "IncomeSources"
        Initialize()
    End Sub

        ''' <summary>
        ''' Returns Nothing when no income source has this ID.
        ''' </summary>
        Public Overrides Function Find(id As Integer) As IncomeSource
            If SecurityValidations.HasViewRights(CannotViewMessage) Then
                Return (From i In Entities.IncomeSources
                        Where i.ID = id).FirstOrDefault
            Else
                Throw New ModelValidationException(SecurityValidations.ErrorSummary)
            End If
        End Function

        ''' <summary>
        ''' The id argument is ignored; every income source is returned, sorted by name.
        ''' </summary>
        Public Overrides Function List(Optional id As Integer = 0) As List(Of IncomeSource)
            If SecurityValidations.HasViewRights(CannotViewMessage) Then
                Return (From n In Entities.IncomeSources
                        Order By n.Name).ToList
            Else
                Throw New ModelValidationException(SecurityValidations.ErrorSummary)
            End If
        End Function

    ''' <summary>
    ''' A new deletion validator is added to Validators on every call, before the rights check runs.
    ''' A source linked to any FamilyIncome row is refused with that validator's message. Otherwise
    ''' it is deleted, and the result is True when SaveChanges reports at least one entry written.
    ''' </summary>
    Public Overrides Function Delete([record] As IncomeSource) As Boolean
        Dim validator = New IncomeSourceDeletionValidator(Me)
            Validators.Add(validator)
            If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
                If validator.Validate([record]) Then
                    Entities.DeleteObject([record])
                    Return Entities.SaveChanges() <> 0
                Else
                    Throw New ModelValidationException(validator.Message)
                End If
            Else
                Throw New ModelValidationException(SecurityValidations.ErrorSummary)
            End If
    End Function

    ''' <summary>
    ''' Loads every FamilyIncome row for this source and then checks the count, so a single link is
    ''' enough to return True; this method does no rights check.
    ''' </summary>
    Public Function HasFamilywithIncomeSource(IncomeSourceID As Integer) As Boolean
        Dim FamilyIncome = (From e In Entities.FamilyIncomes
                            Where e.IncomeSourceID = IncomeSourceID).ToList
        Return FamilyIncome.Count > 0
    End Function


End Class

Public Class IncomeSourceValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of IncomeSource)

    Private repository As IncomeSourceRepository
    Private entityRecord As IncomeSource

    Public Sub New(ByRef repository As IncomeSourceRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    ''' <summary>
    ''' IsValid is reset on each call, and every rule runs even after one fails, so a failure from
    ''' an earlier record never carries over.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As IncomeSource) As Boolean Implements ICustomEntityValidator(Of IncomeSource).Validate
        entityRecord = recordToValidate
        IsValid = True
        For Each validation In Validations
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function
End Class

''' <summary>
''' Blocks deleting an income source that families still use, and keeps the failing rule's text in
''' Message for Delete to throw.
''' </summary>
Public Class IncomeSourceDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of IncomeSource)

    Public Message As String
    Private repository As IncomeSourceRepository
    Private recordToValidate As IncomeSource

    Public Sub New(ByRef repository As IncomeSourceRepository)
        IsValid = True
        Message = ""
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateLinkedRecords("IncomeSourceID", Me.repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As IncomeSource) As Boolean Implements ICustomEntityValidator(Of IncomeSource).Validate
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
    ''' Holds the repository so it can query family incomes; it starts with an empty message and
    ''' runs with server scope.
    ''' </summary>
    Public Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As IncomeSourceRepository

        Public Sub New(_field As String, ByRef repository As IncomeSourceRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        ''' <summary>
        ''' Returns False and sets Message when the record is linked to a family; dataObject must be
        ''' an IncomeSource.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            If CheckIncomeSources(dataObject) Then
                Message = "This Income Source is assigned to one or more families. The Income Source cannot be deleted."
                Return False
            Else
                Return True
            End If
        End Function

        Public Function CheckIncomeSources(ByRef [record] As IncomeSource) As Boolean
            Return repository.HasFamilywithIncomeSource([record].ID)
        End Function
    End Class
End Class

' Manages family statuses and refuses to delete a status that is still in use. The repository
' offers a view-guarded Find and a name-sorted List. Its Delete checks delete rights, then runs a
' FamilyStatusDeletionValidator before removing the row and saving. That validator wraps one
' nested ValidateLinkedRecords rule, which asks the repository's HasFamilywithFamilyStatus whether
' any FamilyStatusEntries row uses the status ID. A match fails the rule, and the rule's message
' becomes the text of the exception that Delete throws. FamilyStatusValidator separately requires
' a non-empty Name.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Public Class FamilyStatusRepository
    Inherits EntityListRepository(Of FamilyStatus)

    Public FamilyStatusValidator As FamilyStatusValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupFamilyStatusForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        FamilyStatusValidator = New FamilyStatusValidator(Me)
        PrimaryValidator = FamilyStatusValidator
        EntityGroup = "FamilyStatuses"
        ' Initialize is called only after the messages, the validator and EntityGroup are
        ' assigned.
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As FamilyStatus
        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        Return Entities.FamilyStatuses.FirstOrDefault(Function(i) i.ID = id)
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of FamilyStatus)
        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        ' id is unused, and all statuses are returned ordered by Name.
        Return Entities.FamilyStatuses.OrderBy(Function(n) n.Name).ToList
    End Function

    Public Overrides Function Delete(ByVal record As FamilyStatus) As Boolean
        ' A new validator is built on every Delete and added to the base Validators collection.
        Dim FamilyStatusDeletionValidator As New FamilyStatusDeletionValidator(Me)
        Validators.Add(FamilyStatusDeletionValidator)
        Dim result As Boolean = False
        ' Rights are checked before the in-use check, so a user without delete rights gets the
        ' security summary rather than the in-use message.
        If Not SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        If FamilyStatusDeletionValidator.Validate(record) Then
            Entities.DeleteObject(record)
            result = Entities.SaveChanges() <> 0
        Else
            ' Carries the linked-record message set by the failing rule.
            Throw New ModelValidation.ModelValidationException(FamilyStatusDeletionValidator.Message)
        End If
        Return result
    End Function


    ''' <summary>
    ''' Matches FamilyStatusEntries on StatusID, so True means at least one entry references the
    ''' status. An ID with no entries gives False.
    ''' </summary>
    Public Function HasFamilywithFamilyStatus(ByVal FamilyStatusID As Integer) As Boolean
        Return (From e In Entities.FamilyStatusEntries
                Where e.StatusID = FamilyStatusID
                Select e).ToList().Count > 0
    End Function

End Class

Public Class FamilyStatusValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilyStatus)

    Private repository As FamilyStatusRepository
    Private entityRecord As FamilyStatus

    Public Sub New(ByRef repository As FamilyStatusRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Public Function Validate(ByRef recordToValidate As FamilyStatus) As Boolean Implements ICustomEntityValidator(Of FamilyStatus).Validate
        Me.entityRecord = recordToValidate
        ' Reset on each call. Every rule runs, and any single failure returns False.
        Me.IsValid = True
        For Each validation As ValidationBase In Validations
            If Not validation.Validate(entityRecord) Then Me.IsValid = False
        Next
        Return Me.IsValid
    End Function

End Class


Public Class FamilyStatusDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilyStatus)

    ''' <summary>
    ''' Holds the message of the last failing rule. Delete reads it when Validate returns False.
    ''' </summary>
    Public Message As String = ""
    Private repository As FamilyStatusRepository
    Private recordToValidate As FamilyStatus

    Public Sub New(ByRef repository As FamilyStatusRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateLinkedRecords("FamilyStatusID", Me.repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As FamilyStatus) As Boolean Implements ICustomEntityValidator(Of FamilyStatus).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate
        ' Rules are not short-circuited, so if several fail, Message keeps the text of the last
        ' one.
        For Each validation As ValidationBase In Validations
            If Not validation.Validate(Me.recordToValidate) Then
                Message = validation.Message
                Me.IsValid = False
            End If
        Next
        Return Me.IsValid
    End Function

    Public Class ValidateLinkedRecords
        Inherits ValidationBase
        Private repository As FamilyStatusRepository


        Public Sub New(_field As String, ByRef repository As FamilyStatusRepository)
            ' An empty message goes to the base class. Validate sets Message itself, and only when
            ' the status is in use.
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim deletedRecord As FamilyStatus = dataObject
            ' CheckFamilyStatuss returns True when the status is in use, so the sense flips below:
            ' in use means the rule fails.
            Dim result As Boolean = CheckFamilyStatuss(deletedRecord)
            dataObject = deletedRecord
            ' Example: status 3 referenced by two entries gives result True, so Message is set and
            ' False is returned. Delete then throws with that message.
            If result Then
                Message = "This Family Status is assigned to one or more families. The Family Status cannot be deleted."
                Return False
            Else
                Return True
            End If
        End Function

        Public Function CheckFamilyStatuss(ByRef record As FamilyStatus) As Boolean
            ' Looks up by record.ID, not by the field name given to the constructor.
            Return repository.HasFamilywithFamilyStatus(record.ID)
        End Function

    End Class
End Class

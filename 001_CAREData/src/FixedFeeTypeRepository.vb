' Manages fixed fee types and refuses to delete one that any schedule still uses. Find and the
' name-sorted List require view rights and throw a ModelValidationException with the security
' summary without them. Delete checks delete rights, then runs a FixedFeeTypeDeletionValidator
' whose single nested ValidateLinkedRecords rule calls the repository's HasChildwithFixedFeeType
' on the record's ID. A match in ScheduleFixedFees fails the rule, and Delete throws with the
' rule's message. Otherwise the row is deleted and saved. FixedFeeTypeValidator only requires a
' non-empty Name.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Public Class FixedFeeTypeRepository
    Inherits EntityListRepository(Of FixedFeeType)

    Public FixedFeeTypeValidator As FixedFeeTypeValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupFixedFeeTypeForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        FixedFeeTypeValidator = New FixedFeeTypeValidator(Me)
        PrimaryValidator = FixedFeeTypeValidator
        EntityGroup = "FixedFeeTypes"
        ' Runs after every setting above, so these values are present when Initialize executes.
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As FixedFeeType
        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        ' An unknown ID yields Nothing from FirstOrDefault.
        Return Entities.FixedFeeTypes.FirstOrDefault(Function(i) i.ID = id)
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of FixedFeeType)
        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        ' Whatever id is passed, the full set is returned, sorted by Name.
        Return Entities.FixedFeeTypes.OrderBy(Function(n) n.Name).ToList
    End Function

    Public Overrides Function Delete(ByVal record As FixedFeeType) As Boolean
        Dim FixedFeeTypeDeletionValidator As New FixedFeeTypeDeletionValidator(Me)
        ' A new deletion validator is created per call and added to the base Validators
        ' collection.
        Validators.Add(FixedFeeTypeDeletionValidator)
        Dim result As Boolean = False
        ' The rights check comes first, so without delete rights the in-use check never runs.
        If Not SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        If FixedFeeTypeDeletionValidator.Validate(record) Then
            Entities.DeleteObject(record)
            ' Returns True when at least one row was written. A blocked delete never gets here
            ' because it throws above.
            result = Entities.SaveChanges() <> 0
        Else
            Throw New ModelValidation.ModelValidationException(FixedFeeTypeDeletionValidator.Message)
        End If
        Return result
    End Function


    ''' <summary>
    ''' Looks for ScheduleFixedFees rows with this FixedFeeTypeID. For example, type 2 used by one
    ''' schedule fee gives a count of 1 and returns True.
    ''' </summary>
    Public Function HasChildwithFixedFeeType(ByVal FixedFeeTypeID As Integer) As Boolean
        Return (From e In Entities.ScheduleFixedFees
                Where e.FixedFeeTypeID = FixedFeeTypeID
                Select e).ToList().Count > 0
    End Function

End Class

Public Class FixedFeeTypeValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FixedFeeType)

    Private repository As FixedFeeTypeRepository
    Private entityRecord As FixedFeeType

    Public Sub New(ByRef repository As FixedFeeTypeRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Public Function Validate(ByRef recordToValidate As FixedFeeType) As Boolean Implements ICustomEntityValidator(Of FixedFeeType).Validate
        Me.entityRecord = recordToValidate
        ' Cleared on each call so that earlier results do not leak in. All rules are evaluated,
        ' and one failure is enough for False.
        Me.IsValid = True
        For Each validation As ValidationBase In Validations
            If Not validation.Validate(entityRecord) Then Me.IsValid = False
        Next
        Return Me.IsValid
    End Function

End Class


Public Class FixedFeeTypeDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FixedFeeType)

    ''' <summary>
    ''' Text from the last failing rule. Delete passes it into the exception it throws.
    ''' </summary>
    Public Message As String = ""
    Private repository As FixedFeeTypeRepository
    Private recordToValidate As FixedFeeType

    Public Sub New(ByRef repository As FixedFeeTypeRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateLinkedRecords("FixedFeeTypeID", Me.repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As FixedFeeType) As Boolean Implements ICustomEntityValidator(Of FixedFeeType).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate
        ' Each rule is evaluated even after a failure, and Message ends up with the last failure's
        ' text.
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
        Private repository As FixedFeeTypeRepository


        Public Sub New(_field As String, ByRef repository As FixedFeeTypeRepository)
            ' The base gets an empty message, and Validate fills Message in only when the type is
            ' in use.
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim deletedRecord As FixedFeeType = dataObject
            ' True here means the type is referenced, which is why the branch below turns it into
            ' a failed validation.
            Dim result As Boolean = CheckFixedFeeTypes(deletedRecord)
            dataObject = deletedRecord
            ' Example: type 7 with a ScheduleFixedFees row gives True, so the message is set and
            ' False is returned. A type with no rows returns True.
            If result Then
                Message = "This Fixed Fee Type is assigned to one or more schedules. The Fixed Fee Type cannot be deleted."
                Return False
            Else
                Return True
            End If
        End Function

        Public Function CheckFixedFeeTypes(ByRef record As FixedFeeType) As Boolean
            ' Uses the record's ID. The field name passed to the constructor plays no part in this
            ' lookup.
            Return repository.HasChildwithFixedFeeType(record.ID)
        End Function

    End Class
End Class

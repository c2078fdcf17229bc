' Manages divisions through lookup, a name-sorted list, a Name check and guarded deletion. The
' constructor sets the permission messages, installs DivisionValidator as the primary validator
' and then calls Initialize. Delete needs delete rights and a passing DivisionDeletionValidator
' before it removes the row and saves. HasFamilywithDivision reports whether any family still
' points at a division.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Public Class DivisionRepository
    Inherits EntityListRepository(Of Division)

    Public DivisionValidator As DivisionValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupDivisionForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        DivisionValidator = New DivisionValidator(Me)
        PrimaryValidator = DivisionValidator
        EntityGroup = "Divisions"
        ' Called after all of the settings above, so they are in place when it runs.
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As Division
        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        ' Gives Nothing for an unknown ID rather than throwing.
        Return Entities.Divisions.FirstOrDefault(Function(i) i.ID = id)
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of Division)
        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        ' The optional id is ignored, and all divisions come back ordered by Name.
        Return Entities.Divisions.OrderBy(Function(n) n.Name).ToList
    End Function

    Public Overrides Function Delete(ByVal record As Division) As Boolean
        ' A new deletion validator is built on each call and registered in the base Validators
        ' collection.
        Dim DivisionDeletionValidator As New DivisionDeletionValidator(Me)
        Validators.Add(DivisionDeletionValidator)
        Dim result As Boolean = False
        ' Missing delete rights throw before the record is checked or touched.
        If Not SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        If DivisionDeletionValidator.Validate(record) Then
            Entities.DeleteObject(record)
            ' True when SaveChanges reports at least one affected row. A failed validation never
            ' reaches this line because it throws instead.
            result = Entities.SaveChanges() <> 0
        Else
            Throw New ModelValidation.ModelValidationException(DivisionDeletionValidator.Message)
        End If
        Return result
    End Function


    ''' <summary>
    ''' True when at least one Family row has this DivisionID. For example, division 4 with two
    ''' families gives a count of 2 and returns True, and a division with no families returns False.
    ''' </summary>
    Public Function HasFamilywithDivision(ByVal DivisionID As Integer) As Boolean
        Return (From e In Entities.Families
                Where e.DivisionID = DivisionID
                Select e).ToList().Count > 0
    End Function

End Class

Public Class DivisionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Division)

    Private repository As DivisionRepository
    Private entityRecord As Division

    Public Sub New(ByRef repository As DivisionRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Public Function Validate(ByRef recordToValidate As Division) As Boolean Implements ICustomEntityValidator(Of Division).Validate
        Me.entityRecord = recordToValidate
        ' Reset per call. All rules run, and any failure makes the result False.
        Me.IsValid = True
        For Each validation As ValidationBase In Validations
            If Not validation.Validate(entityRecord) Then Me.IsValid = False
        Next
        Return Me.IsValid
    End Function

End Class

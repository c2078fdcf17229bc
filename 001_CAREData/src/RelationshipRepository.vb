' Gives the Relationships list a repository that checks view rights before each lookup, and a
' validator that requires a name. The constructor links the repository and its validator to each
' other, sets the permission messages and entity group, and calls Initialize last. Find and List
' check view rights first. When that check fails, they throw a ModelValidationException carrying
' SecurityValidations.ErrorSummary.
Imports CAREData.ModelValidation

Public Class RelationshipRepository
    Inherits EntityListRepository(Of Relationship)

    Public RelationshipValidator As RelationshipValidator

    Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupRelationshipForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        ' The validator receives this repository and is then registered as PrimaryValidator, so
        ' each object holds a reference to the other.
        RelationshipValidator = New RelationshipValidator(Me)
        PrimaryValidator = RelationshipValidator
        EntityGroup = "Relationships"
        ' Runs after every setting above is assigned, so whatever Initialize reads of them is
        ' already in place.
        Initialize()
    End Sub

    Public Overrides Function Find(ByVal id As Integer) As Relationship
        If SecurityValidations.HasViewRights(Me.CannotViewMessage) Then
            ' FirstOrDefault yields Nothing when no Relationship has the ID, so callers get a null
            ' result rather than an exception.
            Return Entities.Relationships.FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional ByVal id As Integer = 0) As List(Of Relationship)
        If SecurityValidations.HasViewRights(Me.CannotViewMessage) Then
            ' Results are sorted ascending by Name before being materialised, so the order does
            ' not depend on the store.
            Return (From i In Entities.Relationships
                Order By i.Name
                Select i).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

End Class


Public Class RelationshipValidator
        Inherits ValidatorBase
        Implements ICustomEntityValidator(Of Relationship)

    Dim repository As RelationshipRepository
    Private entityRecord As Relationship

    Public Sub New(ByRef repository As RelationshipRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    ''' <summary>
    ''' Every check runs, even after one fails. A single failing check makes the result False.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As CAREData.Relationship) As Boolean Implements ICustomEntityValidator(Of CAREData.Relationship).Validate
        ' Reset first, so a failure from an earlier call does not carry into this one.
        IsValid = True
        ' The record is kept in a field, so it stays available after Validate returns.
        entityRecord = recordToValidate
        For Each vb As ModelValidation.ValidationBase In Me.Validations
            If Not vb.Validate(entityRecord) Then
                Me.IsValid = False
            End If
        Next
        Return Me.IsValid
    End Function

End Class

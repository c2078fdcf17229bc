' Manages the race records attached to a child, adding view checks and a division lookup on top of
' the generic list repository. The child's family is looked up once in the constructor and again
' before each create, update or delete. This lets the base class's security checks see that
' family's division and family ID. Reads eagerly load the linked Race. Writes are checked by
' ChildRaceValidator, which the constructor installs as the primary validator before Initialize
' runs.
Imports System.Data.Entity
Imports System.Web
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class ChildRaceRepository
    Inherits EntityListRepository(Of ChildRace)

    Public ChildRaceValidations As ChildRaceValidator
    ''' <summary>
    ''' childID defaults to 0. If no child has that ID, the division and family fields are not
    ''' assigned here, and they stay unset until a write supplies a ChildID.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional childID As Integer = 0)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ' Define the text objects that will display in the UI.
        ObjectName = "Child_subRaceForm"
        CannotAddMessage = "You do not have permission to add a new child race record."
        CannotDeleteMessage = "You do not have permission to delete child race records."
        CannotEditMessage = "You do not have permission to edit child race records."
        CannotViewMessage = "You do not have permission to view child race records."

        ' Set the Primary Validator for the Child Race Repository.
        ChildRaceValidations = New ChildRaceValidator(Me)
        PrimaryValidator = ChildRaceValidations

        ' Set the Group for the list.
        EntityGroup = "ChildRaces"

        ' Set the Division ID to enforce security.
        SetFamilyDivisionID(childID)

        Initialize()
    End Sub

    ''' <summary>
    ''' Create, Delete and Update each refresh the division from the record's own ChildID. A
    ''' repository built for one child therefore checks rights against the child each record
    ''' actually belongs to.
    ''' </summary>
    Public Overrides Function Create(record As ChildRace) As ChildRace

        ' Set the Division ID to enforce security.
        SetFamilyDivisionID(record.ChildID)

        Return MyBase.Create(record)

    End Function

    Public Overrides Function Delete(record As ChildRace) As Boolean

        ' Set the Division ID to enforce security.
        SetFamilyDivisionID(record.ChildID)

        Return MyBase.Delete(record)

    End Function

    ''' <summary>
    ''' Returns Nothing when no record has this ID. Throws rather than returning when the user lacks
    ''' view rights.
    ''' </summary>
    Public Overrides Function Find(ID As Integer) As ChildRace

        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From e In Entities.ChildRaces.Include("Race")
                    Where e.ID = ID
                    Select e).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' parentId is a child ID. Left at its default of 0, it returns only records whose ChildID is
    ''' 0.
    ''' </summary>
    Public Overrides Function List(Optional parentId As Integer = 0) As List(Of ChildRace)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From e In Entities.ChildRaces.Include("Race")
                    Where e.ChildID = parentId
                    Select e).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function Update(record As ChildRace) As ChildRace

        ' Set the Division ID to enforce security.
        SetFamilyDivisionID(record.ChildID)

        Return MyBase.Update(record)

    End Function

    ''' <summary>
    ''' When no child matches, familyDivisionID and UserFamilyID are not cleared. The values from
    ''' the last successful lookup stay in force for the checks that follow.
    ''' </summary>
    Private Sub SetFamilyDivisionID(childID As Integer)
        ' Get a child object so we can get the DivisionID.
        Dim child As Child = (From c In Entities.Children.Include("Family") Where c.ID = childID).FirstOrDefault

        If child IsNot Nothing Then
            ' Found child, so assign the DivisionID to a global variable.
            Me.familyDivisionID = child.Family.DivisionID
            Me.UserFamilyID = child.FamilyID
        End If

    End Sub

    ''' <summary>
    ''' Returns 0 when the child already has at least one race, because Return Nothing in an Integer
    ''' function yields 0. Otherwise it returns the RequireChildRace system option read through
    ''' DatabaseUtilities. For example, a child with no races and the option at 1 gives 1, while a
    ''' child with one race gives 0 whatever the option is.
    ''' </summary>
    Public Function RequireChildRace(childId As Integer) As Integer
        Dim option_value As Integer
        Dim _SupportingFunctions As DatabaseUtilities

        option_value = 0
        If Not (From e In Entities.ChildRaces Where e.ChildID = childId).FirstOrDefault Is Nothing Then
            Return Nothing
        End If

        _SupportingFunctions = New DatabaseUtilities(Entities.Connection)

        option_value = _SupportingFunctions.GetSystemOption("RequireChildRace")
        Return option_value
    End Function


End Class

''' <summary>
''' Checks a ChildRace against a list holding a single rule: RaceID must be a selected list item, or
''' the message asks the user to select a race.
''' </summary>
Public Class ChildRaceValidator
    Inherits ValidatorBase

    Implements ICustomEntityValidator(Of ChildRace)

    Private repository As ChildRaceRepository
    Private race As ChildRace

    Public Sub New(ByRef repository As ChildRaceRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)

        Me.repository = repository

        Validations.Add(New ValidateNotEmptyListItem("RaceID", "You must select a race."))

    End Sub

    ''' <summary>
    ''' IsValid is reset first, so a failure from an earlier call does not carry over. Every rule
    ''' runs even after one fails rather than stopping at the first.
    ''' </summary>
    Public Shadows Function Validate(ByRef eligibilityToValidate As ChildRace) As Boolean Implements ICustomEntityValidator(Of ChildRace).Validate
        race = eligibilityToValidate
        IsValid = True

        For Each v In Validations

            If Not v.Validate(race) Then
                IsValid = False
            End If

        Next

        Return IsValid
    End Function

End Class

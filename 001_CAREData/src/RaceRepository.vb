Imports CAREData.ModelValidation
''' <summary>
''' Data access for the race list. The permissions come from the SetupRaceForm security object.
''' </summary>
Public Class RaceRepository
    Inherits EntityListRepository(Of Race)

    Public RaceValidator As RaceValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        'set the form name for the security check
        Me.ObjectName = "SetupRaceForm"

        'set the security messages
        Me.CannotAddMessage = "You do not have permission to add a new entry."
        Me.CannotDeleteMessage = "You do not have permission to delete entries."
        Me.CannotEditMessage = "You do not have permission to edit entries."
        Me.CannotViewMessage = "You do not have permission to view entries."

        'create the validator
        RaceValidator = New RaceValidator(Me)

        'set the primary validator for the repository
        Me.PrimaryValidator = RaceValidator

        'set the entity group name
        Me.EntityGroup = "Races"

        ' Called last, so every setting assigned above is already in place when it runs.
        Initialize()
    End Sub


    Public Overrides Function Find(id As Integer) As Race
        ' Returns Nothing when no race has this ID. A user without view rights gets an exception
        ' instead, never Nothing.
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From i In Entities.Races
                    Where i.ID = id).FirstOrDefault
        Else
            'if the user does not have view rights then throw an error so the UI knows something went wrong
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The id argument is not used here. All races are returned, sorted by name.
    ''' </summary>
    Public Overrides Function List(Optional id As Integer = 0) As List(Of Race)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From n In Entities.Races
                    Order By n.Name).ToList
        Else
            'if the user does not have view rights then throw an error so the UI knows something went wrong
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete(ByVal record As Race) As Boolean
        Dim validator As New RaceDeletionValidator(Me)

        'add validtors to be run in the base delete method
        Validators.Add(validator)

        ' Rights are checked before the linked-child check. A user without delete rights gets the
        ' permission message even when the race is in use.
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            If validator.Validate(record) Then
                'if validations pass, Then perform the delete
                Entities.DeleteObject(record)

                ' SaveChanges returns a count of changed rows. Any non-zero count converts to
                ' True, and 0 converts to False.
                Return Entities.SaveChanges
            Else
                'if the validations fail, throw an error and inform the user of the errors
                Throw New ModelValidationException(validator.Message)
            End If
        Else
            'if the user does not have delete permission then throw an error so the UI knows something went wrong
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Looks in the ChildRaces link rows. True when any child has this race among its races.
    ''' </summary>
    Public Function HasChildWithRace(ByVal RaceID As Integer) As Boolean
        Return (From e In Entities.ChildRaces
                Where e.RaceID = RaceID).ToList.Count > 0
    End Function


End Class

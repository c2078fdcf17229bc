' Decides whether a race may be deleted. RaceRepository.Delete creates one per call, runs
' Validate, and throws a ModelValidationException with Message when it returns False. The nested
' ValidateLinkedRecords rule refuses the delete while any ChildRaces row refers to the race's ID.
Imports CAREData.ModelValidation


Public Class RaceDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Race)

    Public Message As String = ""
    Private repository As RaceRepository
    Private recordToValidate As Race

    Public Sub New(ByRef repository As RaceRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)

        Me.repository = repository

        Validations.Add(New ValidateLinkedRecords("RaceID", Me.repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As Race) As Boolean Implements ICustomEntityValidator(Of Race).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each validation As ValidationBase In Validations
            If validation.Validate(Me.recordToValidate) = False Then
                ' Message holds the last failing rule's text; the constructor adds one rule, so
                ' this is the linked-child message.
                Message = validation.Message
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

    Public Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As RaceRepository

        Public Sub New(ByVal _field As String, ByRef repository As RaceRepository)
            ' The base message is empty because Validate assigns Message itself on failure.
            MyBase.New(_field, "", ValidationScope.Server)

            Me.repository = repository
        End Sub

        ''' <summary>
        ''' A Nothing argument casts to Nothing, and record.ID in CheckRaces then throws a
        ''' NullReferenceException.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            'cast the data object
            Dim record As Race = dataObject

            'validate the field
            If CheckRaces(record) Then
                Message = "This race is assigned to on or more child(ren). The race cannot be deleted."
                Return False
            End If

            Return True
        End Function

        Public Function CheckRaces(ByRef record As Race) As Boolean
            ' True when ChildRaces has at least one row with this RaceID; for example, race 2
            ' linked to one child gives True and blocks the delete.
            Return repository.HasChildWithRace(record.ID)
        End Function
    End Class
End Class

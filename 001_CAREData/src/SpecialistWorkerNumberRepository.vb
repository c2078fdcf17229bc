''' <summary>
''' Holds each specialist's worker numbers, which carry optional start and stop dates. Setup mirrors
''' the other list repositories: form name, denial messages, entity group and a
''' SpecialistWorkerNumberValidator, then Initialize. Find and List check view rights and throw a
''' ModelValidationException when denied. List narrows rows to one specialist, and
''' GetActiveWorkNumber picks the number in force today.
''' </summary>
Public Class SpecialistWorkerNumberRepository
    Inherits EntityListRepository(Of SpecialistWorkerNumber)

    Public SpecialistWorkerNumberValidator As SpecialistWorkerNumberValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupSpecialistWorkerNumberForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        SpecialistWorkerNumberValidator = New SpecialistWorkerNumberValidator(Me)

        PrimaryValidator = SpecialistWorkerNumberValidator
        EntityGroup = "SpecialistWorkerNumber"

        Initialize()
    End Sub

    Public Overrides Function Find(ByVal id As Integer) As SpecialistWorkerNumber
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        Return Entities.SpecialistWorkerNumbers.FirstOrDefault(Function(i) i.ID = id)
    End Function

    Public Overrides Function List(Optional ByVal id As Integer = Nothing) As List(Of SpecialistWorkerNumber)
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        ' When called with no argument, id is 0, so only rows whose SpecialistID is 0 come back.
        Return Entities.SpecialistWorkerNumbers.Where(Function(e) e.SpecialistID = id).ToList
    End Function

	Function GetActiveWorkNumber(SpecialistID As Integer) As SpecialistWorkerNumber
		' A missing date counts as open-ended. A number that started last month with no stop date
		' is active; one whose stop date was yesterday is not. If several qualify, FirstOrDefault
		' returns one in no defined order, and it returns Nothing if none qualify.
		Return Entities.SpecialistWorkerNumbers.FirstOrDefault(Function(e) e.SpecialistID = SpecialistID And (e.StartDate <= Date.Today Or e.StartDate = Nothing) And (e.StopDate >= Date.Today Or e.StopDate = Nothing))
	End Function

	Public Overrides Function [New]() As SpecialistWorkerNumber
		Return MyBase.[New]()
	End Function

End Class

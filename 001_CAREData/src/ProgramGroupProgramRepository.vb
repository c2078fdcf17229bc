''' <summary>
''' Gives view access to program group program links. Each read first checks view rights and throws
''' ModelValidationException with SecurityValidations.ErrorSummary when refused. Find and List both
''' eager-load the linked ProgramGroup and Program, so callers can read their names without further
''' queries. List sorts by group name, then by program name, and Find returns Nothing for an unknown
''' ID. The constructor sets the form name, permission messages and entity group, wires
''' ProgramGroupProgramValidator as the primary validator and calls Initialize last.
''' </summary>
Public Class ProgramGroupProgramRepository
    Inherits EntityListRepository(Of ProgramGroupProgram)

    Public ProgramGroupProgramValidator As ProgramGroupProgramValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupProgramGroupProgramForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        ProgramGroupProgramValidator = New ProgramGroupProgramValidator(Me)
        PrimaryValidator = ProgramGroupProgramValidator
        EntityGroup = "ProgramGroupPrograms"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As ProgramGroupProgram
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From i In Entities.ProgramGroupPrograms.Include("ProgramGroup").Include("Program") Where i.ID = id).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of ProgramGroupProgram)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From n In Entities.ProgramGroupPrograms.Include("ProgramGroup").Include("Program") Order By n.ProgramGroup.Name, n.Program.Name).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function


End Class

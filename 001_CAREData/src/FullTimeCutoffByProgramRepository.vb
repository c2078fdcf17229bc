' Gives view-checked read access to full-time cutoff rows per program, each loaded with its
' related Program. The constructor assigns the form name, the denial messages and a
' FullTimeCutoffByProgramValidator built around this repository, then calls Initialize last. When
' the view-rights check fails, both reads throw ModelValidationException carrying the security
' error summary.
Imports CAREData.ModelValidation

Public Class FullTimeCutoffByProgramRepository
    Inherits EntityListRepository(Of FullTimeCutoffByProgram)
    Public FullTimeCutoffByProgramValidator As FullTimeCutoffByProgramValidator


    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupFTCutoffProgramForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        FullTimeCutoffByProgramValidator = New FullTimeCutoffByProgramValidator(Me)
        PrimaryValidator = FullTimeCutoffByProgramValidator

        EntityGroup = "FullTimeCutoffsByProgram"
        Initialize()
    End Sub

    Public Overrides Function Find(ByVal id As Integer) As FullTimeCutoffByProgram
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Returns Nothing when no row has the given ID.
            Return (From i In Entities.FullTimeCutoffsByProgram.Include("Program") Where i.ID = id).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function List(Optional ByVal id As Integer = 0) As List(Of FullTimeCutoffByProgram)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The id argument is ignored. Rows are ordered newest effective date first, then by
            ' program name, and each result carries its Program from the Include.
            Return (From n In Entities.FullTimeCutoffsByProgram.Include("Program") Order By n.EffectiveDate Descending, n.Program.Name).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function
End Class

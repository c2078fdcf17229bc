' Reads and lists the links between attendance sheet status groups and programs. Each read is
' gated by a view-rights check that throws ModelValidationException with the security error
' summary when refused. The constructor sets the permission messages and builds a validator around
' this repository, which becomes the primary validator before Initialize runs.
Imports CAREData.ModelValidation
Public Class AttendanceSheetStatusGroupProgramRepository
    Inherits EntityListRepository(Of AttendanceSheetStatusGroupProgram)

    Public AttendanceSheetStatusGroupProgramValidator As AttendanceSheetStatusGroupProgramValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupAttendanceSheetStatusGroupProgramForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        AttendanceSheetStatusGroupProgramValidator = New AttendanceSheetStatusGroupProgramValidator(Me)
        Me.PrimaryValidator = AttendanceSheetStatusGroupProgramValidator

        EntityGroup = "AttendanceSheetStatusGroupPrograms"
        Initialize()
    End Sub

    ''' <summary>
    ''' Eager-loads the group and the program so callers can read their names, and returns Nothing
    ''' when no row has the given ID.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As AttendanceSheetStatusGroupProgram
        ' The view check runs before any query, so a refused caller gets an exception and no data
        ' is read.
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            Find = Entities.AttendanceSheetStatusGroupPrograms.
                Include("AttendanceSheetStatusGroup").
                Include("Program").
                FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Sorted by group name, then by program name within a group, so (Group A, Program Z) comes
    ''' before (Group B, Program A).
    ''' </summary>
    Public Overrides Function List(Optional ByVal id As Integer = 0) As System.Collections.Generic.List(Of AttendanceSheetStatusGroupProgram)
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            Return Entities.AttendanceSheetStatusGroupPrograms.
               Include("AttendanceSheetStatusGroup").
               Include("Program").
               OrderBy(Function(n) n.AttendanceSheetStatusGroup.Name).
               ThenBy(Function(p) p.Program.Name).ToList

        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

End Class

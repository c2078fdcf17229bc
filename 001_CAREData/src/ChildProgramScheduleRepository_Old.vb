''' <summary>
''' Repository for child program data, working on ScheduleDetail rows rather than
''' ChildProgramSchedule. Find and List each check view rights and throw a ModelValidationException
''' with the security summary when the check fails. Otherwise they query ScheduleDetails with the
''' Program navigation loaded: Find by detail ID, and List by the child of the owning schedule. The
''' constructor sets the object name, messages and entity group before calling Initialize.
''' </summary>
Public Class ChildProgramScheduleRepository_Old
    Inherits EntityListRepository(Of ScheduleDetail)

    Public ChildProgramScheduleValidations As ChildProgramScheduleValidator

    Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        ObjectName = "ChildForm"

        CannotAddMessage = "You do not have permission to add child programs."
        CannotDeleteMessage = "You do not have permission to remove child programs."
        CannotEditMessage = "You do not have permission to edit child programs."
        CannotViewMessage = "You do not have permission to view child programs."

        Me.PrimaryValidator = ChildProgramScheduleValidations
        EntityGroup = "ChildPrograms"
        Me.Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As ScheduleDetail
        'Add any joins to support read projections - 
        If SecurityValidations.HasViewRights(Me.CannotViewMessage) Then

            ' Returns Nothing when no detail has the given ID.
            Find = Entities.ScheduleDetails.Include("Program").Where(Function(detail) detail.ID = id).Select(Function(detail) detail).FirstOrDefault
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function List(Optional childID As Integer = 0) As List(Of ScheduleDetail)
        'Add any joins to support read projections 
        If SecurityValidations.HasViewRights(Me.CannotViewMessage) Then
            ' Filters on the child of the detail's schedule. With the default of 0, only details
            ' whose schedule has ChildID 0 are returned.
            List = Entities.ScheduleDetails.Include("Program").Where(Function(e) e.Schedule.ChildID = childID).Select(Function(e) e).ToList
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

End Class

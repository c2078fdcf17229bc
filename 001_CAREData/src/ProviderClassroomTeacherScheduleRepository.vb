Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREData.CustomValidations

''' <summary>
''' Teacher schedules, one row per weekday. Rights checks use the "TeacherScheduleForm" object
''' name.
''' </summary>
Public Class ProviderClassroomTeacherScheduleRepository
    Inherits EntityListRepository(Of TeacherSchedule)

    Public TeacherScheduleValidator As TeacherScheduleValidator

    Sub New(ByRef EntityData As CAREEntities, Username As String,
        Optional providerID As Integer = Nothing)
        MyBase.New(EntityData, Username)

        MyBase.ObjectName = "TeacherScheduleForm"

        CannotAddMessage = "You do not have permission to add a new teacher schedule record."
        CannotDeleteMessage = "You do not have permission to delete teacher schedule records."
        CannotEditMessage = "You do not have permission to edit teacher schedule records."
        CannotViewMessage = "You do not have permission to view teacher schedule records."

        TeacherScheduleValidator = New CAREData.TeacherScheduleValidator(Me)

        MyBase.PrimaryValidator = TeacherScheduleValidator

        EntityGroup = "TeacherScheduleForm"

        MyBase.UserProviderID = providerID
        ' Initialize runs last, after ObjectName, the validator, EntityGroup and
        ' UserProviderID are all set.
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As TeacherSchedule
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return (From e In Me.Entities.TeacherSchedules
                    Where e.ID = id).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional parentID As Integer = 0) As List(Of TeacherSchedule)
        ' Without view rights this throws rather than returning an empty list. Rows come back
        ' ordered by Day.
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return (From e In Me.Entities.TeacherSchedules
                    Where e.TeacherID = parentID
                    Order By e.Day).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Copies one day's times and hours to every other weekday, into the weekday's row where it has
    ''' one, then returns the total hours of the schedules that existed before the copy, as they stand after it.
    ''' </summary>
    Public Function CopyDay(ByVal TeacherID As Integer, ByVal StartTime As Nullable(Of DateTime), ByVal StopTime As Nullable(Of DateTime),
                     Day As Byte, Hours As Nullable(Of Decimal)) As Decimal
        ' This is read before the inserts below, so the new rows are not part of the returned
        ' total, while the rows updated below are, with their copied hours.
        Dim TeacherSchedules As List(Of TeacherSchedule) = Me.List(TeacherID)
        Dim newTeacherSchedule As TeacherSchedule

        CopyDay = 0

        ' Days 2 through 6 are the weekday range, and the source day is skipped. For example,
        ' Day = 3 fills rows for 2, 4, 5 and 6, while a Day outside 2–6 fills all five.
        For DayNumber As Integer = 2 To 6
            If DayNumber <> Day Then
                newTeacherSchedule = If(TeacherSchedules.FirstOrDefault(Function(s) s.Day = DayNumber), New TeacherSchedule())
                newTeacherSchedule.TeacherID = TeacherID
                newTeacherSchedule.StartTime = StartTime
                newTeacherSchedule.StopTime = StopTime
                newTeacherSchedule.Hours = Hours
                newTeacherSchedule.Day = DayNumber
                If newTeacherSchedule.ID = 0 Then Me.Create(newTeacherSchedule) Else Me.Update(newTeacherSchedule)
            End If
        Next

        For Each FacilitySchedule As TeacherSchedule In TeacherSchedules
            CopyDay = CopyDay + FacilitySchedule.Hours.GetValueOrDefault()
        Next

    End Function

End Class

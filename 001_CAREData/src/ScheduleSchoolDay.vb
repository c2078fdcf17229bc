''' <summary>
''' Pairs an integer ID with a text value, the same shape as ScheduleDay.
''' </summary>
Public Class ScheduleSchoolDay
    Public Property ID As Integer
    Public Property Text As String
End Class

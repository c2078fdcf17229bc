''' <summary>
''' Bundles an attendance entry, its detail rows and an absence type ID. The constructors chain down
''' to the last one, filling whatever is not passed with a new AttendanceEntry, an empty detail list
''' and an absence type ID of 0.
''' </summary>
Public Class AttendanceEntryDisplay

    Public Property Attendance As AttendanceEntry

    Public Property AttendanceDetailList As List(Of AttendanceEntryDetail)

    Public Property AbsenceTypeID As Integer

    Public Sub New()
        Me.New(New AttendanceEntry())
    End Sub

    Public Sub New(attendance As AttendanceEntry)
        Me.New(attendance, New List(Of AttendanceEntryDetail))
    End Sub

    Public Sub New(attendance As AttendanceEntry, attendanceDetailList As List(Of AttendanceEntryDetail))
        Me.New(attendance, attendanceDetailList, 0)
    End Sub

    Public Sub New(attendance As AttendanceEntry, attendanceDetailList As List(Of AttendanceEntryDetail), absenceTypeID As Integer)
        Me.Attendance = attendance
        Me.AttendanceDetailList = attendanceDetailList
        Me.AbsenceTypeID = absenceTypeID
    End Sub

End Class

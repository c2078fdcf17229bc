' Holds the data for one attendance history display, either an attendance history item with its
' detail list and absence type, or a timesheet-entry attendance with its temporary detail list.
' The first four constructors chain down to the full one and fill in defaults: a new item, an
' empty detail list, absence type ID 0 and an empty name. The timesheet constructor sets only its
' own two properties and leaves the others unset.
Imports System
Imports System.Collections.Generic
Public Class AttendanceHistoryDisplay

    Sub New()
        MyClass.New(New AttendanceHistoryItem)
    End Sub

    Sub New(attendance As AttendanceHistoryItem)
        MyClass.New(attendance, New List(Of AttendanceHistoryDetailItem))
    End Sub

    Sub New(attendance As AttendanceHistoryItem, attendanceDetailList As List(Of AttendanceHistoryDetailItem))
        ' Defaults to absence type ID 0 and an empty name.
        MyClass.New(attendance, attendanceDetailList, 0, "")
    End Sub

    Sub New(attendance As AttendanceHistoryItem, attendanceDetailList As List(Of AttendanceHistoryDetailItem), absenceTypeID As Integer, absenceTypeName As String)
        Me.Attendance = attendance
        Me.AttendanceDetailList = attendanceDetailList
        Me.AbsenceTypeID = absenceTypeID
        Me.AbsenceTypeName = absenceTypeName
    End Sub

    ''' <summary>
    ''' Sets only the timesheet pair, so Attendance, AttendanceDetailList and AbsenceTypeName stay
    ''' Nothing and AbsenceTypeID stays 0.
    ''' </summary>
    Sub New(attendance As TimeSheetEntry_subAttendance_Item, attendanceDetailList As List(Of tmpAttendanceHistoryDetail))
        Me.TimeSheetEntryAttendance = attendance
        Me.tmpAttendanceDetailList = attendanceDetailList
    End Sub

    Public Property Attendance As AttendanceHistoryItem
    Public Property TimeSheetEntryAttendance As TimeSheetEntry_subAttendance_Item
    Public Property AttendanceDetailList As List(Of AttendanceHistoryDetailItem)
    Public Property tmpAttendanceDetailList As List(Of tmpAttendanceHistoryDetail)
    Public Property AbsenceTypeID As Integer
    Public Property AbsenceTypeName As String

End Class

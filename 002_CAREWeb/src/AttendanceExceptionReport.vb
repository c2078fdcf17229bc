' Builds combined child, family and specialist names for each record of the attendance exception
' report from separate first and last name fields, and clears the printer name when the report
' starts.
Option Strict On
Option Explicit On
Imports CAREWeb.Utilities
Imports DDCssLib
Imports GrapeCity.ActiveReports.Core.Styler
Imports GrapeCity.ActiveReports.Data


Public Class AttendanceExceptionReport

    ''' <summary>
    ''' The three calculated fields must exist before any data is fetched, so that FetchData below
    ''' can set them on each record.
    ''' </summary>
    Private Sub AttendanceExceptionReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("ChildName")
        Fields.Add("FamilyName")
        Fields.Add("SpecialistName")
    End Sub
    ''' <summary>
    ''' Runs once per record and rebuilds every combined name from that record's own first and last
    ''' name fields through FixName.
    ''' </summary>
    Private Sub AttendanceExceptionReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Fields("ChildName").Value = FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 2)
        Fields("FamilyName").Value = FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, 2)
        Fields("SpecialistName").Value = FixName(Fields("SpecialistFirstName").Value, Fields("SpecialistLastName").Value, 2)
    End Sub
    Private Sub AttendanceExceptionReport_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        Document.Printer.PrinterName = ""
    End Sub
End Class

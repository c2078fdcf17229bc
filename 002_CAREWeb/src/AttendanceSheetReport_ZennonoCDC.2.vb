' Holds the control fields and event handlers of a section report that prints an attendance sheet.
' At data initialization it registers three calculated name fields, and on each fetched record it
' fills them from first and last name columns through Utilities.FixName. At report start a
' parameter decides whether the provider header prints, and while each detail row is formatted the
' row is shaded on its service value and sized from the schedule month value. The calculated
' fields must be added before FetchData writes them. Option Strict Off lets the handlers compare
' and assign Object values from fields, parameters and text boxes without explicit casts.
Option Strict Off

Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports CAREWeb.Reports

Partial Public Class AttendanceSheetReport_ZennonoCDC
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Controls placed on the report's sections; of these, only txtHasService, ScheduleMonth and
    ''' DetailSched are read or changed by the handlers below, and the rest only fix the printed
    ''' layout.
    ''' </summary>
    Private WithEvents Line617 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line618 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line622 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label623 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label624 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label625 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label626 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label627 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Its height is set together with the Detail height in Detail_Format, so the shape always
    ''' spans the whole row.
    ''' </summary>
    Private WithEvents DetailSched As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line414 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line415 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line416 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line419 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line420 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line421 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line422 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtDayOfWeek As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCalendarDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Read in Detail_Format, where a value of zero turns the row gray.
    ''' </summary>
    Private WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label531 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label536 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line537 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line538 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label539 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label540 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label541 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label542 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box544 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line546 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line548 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line549 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label550 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label551 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label553 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label554 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label555 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label557 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line571 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line572 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text580 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label614 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtClassroomName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Compared with 2 in Detail_Format to choose the row height.
    ''' </summary>
    Private WithEvents ScheduleMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line

#Region "Event Handlers"

    ''' <summary>
    ''' Runs before any records are fetched, so the three names exist as calculated fields when
    ''' FetchData assigns to them.
    ''' </summary>
    Private Sub AttendanceSheetReport_ZennonoCDC_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("SpecialistName")

    End Sub

    ''' <summary>
    ''' Runs once per record; the data source must supply the six first and last name columns read
    ''' here.
    ''' </summary>
    Private Sub AttendanceSheetReport_ZennonoCDC_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        Fields("FamilyName").Value = Utilities.FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, 2)
        Fields("ChildName").Value = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 2)
        ' Passes 0 as the last argument, where the family and child names pass 2, so the
        ' specialist name may be formatted differently by FixName.
        Fields("SpecialistName").Value = Utilities.FixName(Fields("SpecialistFirstName").Value, Fields("SpecialistLastName").Value, 0)

    End Sub

    Private Sub AttendanceSheetReport_ZennonoCDC_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' Under late binding the Object parameter value is converted to Boolean, so the value must
        ' be convertible, such as True or False.
        ProviderIDHeader.Visible = Parameters("_PrintSlipSheet").Value

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' The same Detail section is formatted again for every row, so the Else branch must reset
        ' the color; without it, one gray row would leave all later rows gray.
        If txtHasService.Value = 0 Then ' Blackout date
            Detail.BackColor = Color.LightGray
        Else
            Detail.BackColor = Color.White
        End If
        ' A value of 2 makes each row 0.217 tall instead of 0.2, so 28 rows take 6.076 rather than
        ' 5.6; DetailSched gets the same height so its outline matches the row.
        If ScheduleMonth.Value = 2 Then
            Detail.Height = 0.217
            DetailSched.Height = 0.217
        Else
            Detail.Height = 0.2
            DetailSched.Height = 0.2
        End If
    End Sub

#End Region

End Class

' Lays out a printed monthly attendance sheet as an ActiveReports section report, filling
' calculated fields per record and shading a 31-slot day grid. DataInitialize registers the
' calculated fields before any record is read, and FetchData then fills them from the raw name,
' address and phone columns of each row. ReportStart decides whether the provider slip-sheet
' header prints, based on a report parameter. Each detail row rewrites its day slots, and each
' schedule-month footer attaches a freshly loaded text subreport.
Imports System.Drawing
Imports System.Data.SqlClient
Imports CAREData

Partial Public Class AttendanceSheetReport_Lordavel
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box_31 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box_30 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box_29 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box_28 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box_27 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box_26 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box_25 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box_24 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box_23 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box_22 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box_21 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box_20 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box_19 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box_18 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box_17 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line194 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line195 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line196 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line197 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line198 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line199 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line200 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line201 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line203 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line204 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line205 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TimesheetIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents attendanceSheetTextSubreport As GrapeCity.ActiveReports.SectionReport
    Private WithEvents splitMonthReport As GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' The added names are calculated fields with no source column, so they must exist here before
    ''' FetchData assigns to them.
    ''' </summary>
    Private Sub AttendanceSheetReport_Lordavel_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("DayOfMonth")
        Me.Fields.Add("DayOfMonthName")
        Me.Fields.Add("AgencyCityStateZip")
        Me.Fields.Add("AgencyUse")

        splitMonthDataSource = New Dictionary(Of String, String)

    End Sub

    ''' <summary>
    ''' Runs once per source row and overwrites raw values in place, so the bound text boxes show
    ''' the formatted text.
    ''' </summary>
    Private Sub AttendanceSheetReport_Lordavel_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("FamilyPhone").Value = Utilities.FormatField(Fields("FamilyPhone").Value, "PhoneNumber")
        Fields("ProviderPhone").Value = Utilities.FormatField(Fields("ProviderPhone").Value, "PhoneNumber")

        ' Family and child names pass 2 as the third argument while the specialist name passes 0.
        Fields("FamilyName").Value = Utilities.FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, 2)
        Fields("ChildName").Value = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 2)
        Fields("SpecialistName").Value = Utilities.FixName(Fields("SpecialistFirstName").Value, Fields("SpecialistLastName").Value, 0)

        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)

        ' When AgencyName is null, AgencyUse is set to an empty string.
        If Fields("AgencyName").Value IsNot DBNull.Value Then Fields("AgencyUse").Value = "FOR " & UCase(Fields("AgencyName").Value) & " USE ONLY" Else Fields("AgencyUse").Value = String.Empty

        Fields("ProviderZipCode").Value = Utilities.FormatField(Fields("ProviderZipCode").Value, "ZipCode")

    End Sub

    ''' <summary>
    ''' The parameter value is assigned straight to Visible, so it must be convertible to Boolean.
    ''' </summary>
    Private Sub AttendanceSheetReport_Lordavel_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Me.ProviderIDHeader.Visible = Parameters("_PrintSlipSheet").Value
    End Sub

    ''' <summary>
    ''' The detail section holds one set of controls per day slot, named with suffixes 1 to 31, and
    ''' each Format pass rewrites them from the bound values.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        For i As Integer = 1 To 31 ' MaxDays

            ' Controls are found by name, so every slot needs a Box, txtCalendarDate, txtDay and
            ' txtHasService control with the same suffix.
            Dim Box As GrapeCity.ActiveReports.SectionReportModel.Shape = Me.Detail.Controls("Box_" & i)
            Dim txtCalendarDate As GrapeCity.ActiveReports.SectionReportModel.TextBox = Me.Detail.Controls("txtCalendarDate_" & i)
            Dim txtDay As GrapeCity.ActiveReports.SectionReportModel.TextBox = Me.Detail.Controls("txtDay_" & i)
            Dim txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox = Me.Detail.Controls("txtHasService_" & i)

            ' The slot's date text box is reused for display: a date that is a Tuesday and the
            ' fifth of the month becomes "Tue" in txtCalendarDate and 5 in txtDay. Null slots,
            ' such as days past the month's end, are left untouched.
            If txtCalendarDate.Value IsNot DBNull.Value Then
                Dim dayOfTheMonth As Integer = DatePart(DateInterval.Day, CDate(txtCalendarDate.Value))
                ' DayOfWeek.ToString gives the English enum name, so the abbreviation does not
                ' depend on the current culture.
                Dim dayAbbreviation As String = Left(Convert.ToDateTime(txtCalendarDate.Value.ToString()).DayOfWeek.ToString(), 3)

                txtCalendarDate.Value = dayAbbreviation
                txtDay.Value = dayOfTheMonth
            End If

            ' A service value of 0 shades the box gray and any other value turns it white. A null
            ' value leaves the box with whatever color it already has.
            If txtHasService.Value IsNot DBNull.Value Then
                If txtHasService.Value = 0 Then
                    Box.BackColor = Color.LightGray
                Else
                    Box.BackColor = Color.White
                End If
            End If

        Next

    End Sub

    Private Sub ScheduleMonthFooter_Format(sender As Object, e As EventArgs) Handles ScheduleMonthFooter.Format

        ' A new subreport instance is built each time a month footer formats, so each footer gets
        ' its own text subreport.
        attendanceSheetTextSubreport = New AttendanceSheetReport_Text()

        Dim db As DatabaseUtilities = New DatabaseUtilities()

        ' The stored procedure is called with an empty parameter list, so every footer shows the
        ' same text.
        attendanceSheetTextSubreport.DataSource = db.ExecuteProcedureReturnDataSet("srptTimeSheet_Text",
            New List(Of SqlParameter)().ToArray())
        ' The returned DataSet must contain a table named "TableName", or the subreport binds no
        ' rows.
        attendanceSheetTextSubreport.DataMember = "TableName"

        Me.subText.Report = attendanceSheetTextSubreport

    End Sub

End Class

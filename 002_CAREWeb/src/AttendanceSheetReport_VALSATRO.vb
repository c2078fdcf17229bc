' Builds a printed attendance sheet as an ActiveReports section report. DataInitialize registers
' extra calculated fields. FetchData then fills those fields for each source record from the raw
' columns, formatting phones, names, addresses and the service month. ReportStart sets header
' visibility from a report parameter before any data is read. Detail.Format shades each row by
' whether the txtHasService box holds 0.
Imports System.Drawing
Imports CAREData

Partial Public Class AttendanceSheetReport_VALSATRO
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Declared WithEvents so that Detail_Format can attach to this section's Format event through
    ''' its Handles clause.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtTotalVacTueHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalVacThuHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalVacSatHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalVacMonHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalVacWedHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalVacFriHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label750 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label751 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents SortByLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SortByFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents YearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents YearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line675 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents FamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ScheduleID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ChildAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box593 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents txtMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label481 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label684 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' FetchData writes to these field names, so they must be added here first. DataInitialize runs
    ''' once, before any FetchData call.
    ''' </summary>
    Private Sub AttendanceSheetReport_VALSATRO_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("DayOfMonth")
        Fields.Add("AgencyCityStateZip")
        Fields.Add("ProviderAddress")
        Fields.Add("ProviderCityStateZip")
        Fields.Add("ServiceMonth")

    End Sub

    ''' <summary>
    ''' Runs once for each source record, before its values reach the bound controls. Any field
    ''' assigned here is what those controls print for that record.
    ''' </summary>
    Private Sub AttendanceSheetReport_VALSATRO_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' Each phone field is overwritten in place with its formatted form, so controls bound to
        ' AgencyPhone or ProviderPhone show the formatted number rather than the raw one.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("ProviderPhone").Value = Utilities.FormatField(Fields("ProviderPhone").Value, "PhoneNumber")

        ' Both names are built with the same FixName option, 2, so family and child names print in
        ' one style.
        Fields("FamilyName").Value = Utilities.FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, 2)
        Fields("ChildName").Value = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 2)

        ' DatePart with DateInterval.Day yields the day of the month, 1 to 31, and the week
        ' arguments have no effect on it. A CalendarDate on the 15th gives 15. CDate throws if
        ' CalendarDate cannot be converted to a date.
        Fields("DayOfMonth").Value = DatePart(DateInterval.Day, CDate(Fields("CalendarDate").Value), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)

        ' The two address lines are joined with one space. If ProviderAddress2 is empty, a
        ' trailing space remains.
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value
        Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)

        ' A Month of "March" and a Year of 2024 give "March 2024".
        Fields("ServiceMonth").Value = Fields("Month").Value & " " & Fields("Year").Value

    End Sub

    ''' <summary>
    ''' Runs once before data is processed, so the visibility chosen here holds for the whole run.
    ''' </summary>
    Private Sub AttendanceSheetReport_VALSATRO_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' CBool throws if the _PrintSlipSheet parameter value cannot be converted to a Boolean.
        ProviderIDHeader.Visible = CBool(Me.Parameters("_PrintSlipSheet").Value)
        Document.Printer.PrinterName = ""

    End Sub

    ''' <summary>
    ''' Fires for each detail row before it is rendered. Both branches set BackColor because the
    ''' section's properties persist from row to row. Without the White branch, every row after the
    ''' first gray one would stay gray.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        ' A txtHasService value of 0 marks the row gray. Any other value restores white.
        If txtHasService.Value = 0 Then
            Detail.BackColor = Color.LightGray
        Else
            Detail.BackColor = Color.White
        End If

    End Sub

End Class

' Builds a printable attendance sheet, one detail row per calendar date. DataInitialize registers
' extra calculated fields. FetchData fills those fields for each record from the raw name,
' address, phone and CalendarDate columns. Detail_Format shades each row from the service flag
' bound to txtHasService. ReportStart decides, from a report parameter, whether the provider
' header is printed.
Imports System.Drawing

Partial Public Class AttendanceSheetReport_ICES
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Report controls placed on the layout; WithEvents lets handlers in this class, such as
    ''' Detail_Format reading txtHasService, refer to them directly.
    ''' </summary>
    Private WithEvents Label614 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label615 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line620 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line623 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line625 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line626 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label670 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text671 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text672 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label679 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label681 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label682 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text684 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label685 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line686 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line687 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label690 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line708 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line711 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line714 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtDayOfMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box325 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line414 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line415 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line419 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line420 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line422 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtCalendarDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line631 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line632 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line712 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line715 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Registers calculated fields before any record is read, so FetchData can assign them and
    ''' bound controls can show them like ordinary data columns.
    ''' </summary>
    Private Sub AttendanceSheetReport_ICES_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("SpecialistName")
        Fields.Add("DayOfMonth")
        Fields.Add("DayOfMonthName")
        Fields.Add("AgencyCityStateZip")
        Fields.Add("ProviderAddress")
        Fields.Add("dddDate")
        Fields.Add("dDate")
    End Sub
    ''' <summary>
    ''' Runs once per fetched record and overwrites or derives field values before that record's
    ''' sections are formatted, so every value set here is per row.
    ''' </summary>
    Private Sub AttendanceSheetReport_ICES_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("ProviderPhone").Value = Utilities.FormatField(Fields("ProviderPhone").Value, "PhoneNumber")
        ' Family and child names use the same mode argument (2) while the specialist name uses 0,
        ' so the three names may be built differently.
        Fields("FamilyName").Value = Utilities.FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, 2)
        Fields("ChildName").Value = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 2)
        Fields("SpecialistName").Value = Utilities.FixName(Fields("SpecialistFirstName").Value, Fields("SpecialistLastName").Value, 0)
        ' Takes the day number from CalendarDate, so a date on the 5th of a month yields 5.
        Fields("DayOfMonth").Value = DatePart(DateInterval.Day, CDate(Fields("CalendarDate").Value))

        ' DayOfWeek.ToString returns the English enum name, so Wednesday becomes "Wed" whatever
        ' the current culture is.
        Fields("DayOfMonthName").Value = Left(Convert.ToDateTime(Fields("CalendarDate").Value.ToString()).DayOfWeek.ToString(), 3)
        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)
        Fields("ProviderZipCode").Value = Utilities.FormatField(Fields("ProviderZipCode").Value, "ZipCode")
        Fields("ProviderAddress").Value = Utilities.DefaultIfEmpty(Fields("ProviderAddress1").Value, "") & " " &
                                          Utilities.DefaultIfEmpty(Fields("ProviderAddress2").Value, "") & " " &
                                          Utilities.DefaultIfEmpty(Fields("ProviderCity").Value, "") & " " &
                                         Utilities.FormatField(Fields("ProviderZipCode").Value, "ZipCode")
        ' Format with "ddd" gives the abbreviated day name of the current culture, which can
        ' differ from the English name in DayOfMonthName.
        Fields("dddDate").Value = Format(Fields("CalendarDate").Value, "ddd")
        ' Holds the same day-of-month number as DayOfMonth, read through the string form of
        ' DatePart.
        Fields("dDate").Value = DatePart("d", Fields("CalendarDate").Value)
    End Sub

    ''' <summary>
    ''' Both colours are set explicitly because the Detail section is reused for every record, and a
    ''' grey set for one row would otherwise carry over to later rows.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        ' A service flag of zero marks a date with no service, and that row is shaded light grey.
        If txtHasService.Value = 0 Then
            Detail.BackColor = Color.LightGray
        Else
            Detail.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Runs once before any data is processed, so the header's visibility applies to the whole
    ''' report; the parameter value is converted to Boolean implicitly.
    ''' </summary>
    Private Sub AttendanceSheetReport_ICES_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ProviderIDHeader.Visible = Parameters("_PrintSlipSheet").Value
    End Sub

End Class

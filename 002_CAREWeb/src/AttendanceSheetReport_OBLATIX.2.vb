' Lays out an attendance-sheet section report. Calculated fields are registered once when data
' initializes. They are then filled from each fetched record's raw name, phone and address
' columns. At report start, a parameter shows or hides a provider-level header. As each detail row
' is formatted, its background is shaded by the value in txtHasService.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing
Partial Public Class AttendanceSheetReport_OBLATIX
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses can subscribe to the events of these controls
    ''' and sections, as Detail_Format does for Detail.
    ''' </summary>
    Private WithEvents Label698 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label699 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label700 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label701 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label702 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line703 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line704 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents chkPayActual As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkPayEnrolled As GrapeCity.ActiveReports.SectionReportModel.CheckBox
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
    Private WithEvents ProgramDisplayHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramDisplayFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode

    ''' <summary>
    ''' Registers unbound calculated fields. FetchData assigns values to these fields, so they must
    ''' exist first; DataInitialize fires before any record is fetched.
    ''' </summary>
    Private Sub AttendanceSheetReport_OBLATIX_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("SpecialistName")
        Fields.Add("AgencyCityStateZip")

    End Sub

    ''' <summary>
    ''' Runs once per fetched record. AgencyPhone is overwritten in place with its
    ''' PhoneNumber-formatted value. The four calculated fields are built from paired first/last or
    ''' city/state/zip columns. Family and child names pass 2 to FixName, but the specialist name
    ''' passes 0, so they may be formatted differently.
    ''' </summary>
    Private Sub AttendanceSheetReport_OBLATIX_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Fields.Item("AgencyPhone").Value = Utilities.FormatField(Fields.Item("AgencyPhone").Value, "PhoneNumber")
        Fields.Item("FamilyName").Value = Utilities.FixName(Fields.Item("FamilyFirstName").Value, Fields.Item("FamilyLastName").Value, 2)
        Fields.Item("ChildName").Value = Utilities.FixName(Fields.Item("ChildFirstName").Value, Fields.Item("ChildLastName").Value, 2)
        Fields.Item("SpecialistName").Value = Utilities.FixName(Fields.Item("SpecialistFirstName").Value, Fields.Item("SpecialistLastName").Value, 0)
        Fields.Item("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields.Item("AgencyCity").Value, Fields.Item("AgencyState").Value, Fields.Item("AgencyZipCode").Value, False)

    End Sub

    ''' <summary>
    ''' CBool converts the _PrintSlipSheet parameter value; a value it cannot convert raises an
    ''' error before any rendering.
    ''' </summary>
    Private Sub AttendanceSheetReport_OBLATIX_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Me.ProviderIDHeader.Visible = CBool(Parameters("_PrintSlipSheet").Value)

    End Sub

    ''' <summary>
    ''' Detail keeps its BackColor from one record to the next. The White branch resets a gray left
    ''' by an earlier row, so only rows whose txtHasService is 0 stay LightGray.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        If txtHasService.Value = 0 Then
            Detail.BackColor = Color.LightGray
        Else
            Detail.BackColor = Color.White
        End If
    End Sub

End Class

' Builds an ActiveReports section report that turns each fetched record into display-ready values
' and shades detail rows. DataInitialize registers the calculated fields once. FetchData then
' fills them for every record from raw columns, the shared FormatField, FixName and
' FixCityStateZip helpers, and the _DueDate parameter. ReportStart reads _PrintSlipSheet to set
' the provider header's visibility before any rows render. Detail_Format colors each detail band
' from the txtHasService value, so the fields must be registered before FetchData writes to them.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports CAREWeb.Utilities

Partial Public Class AttendanceSheetReport_DorreRix
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Declaring the controls WithEvents lets the Handles clauses below attach to their events,
    ''' such as Detail.Format.
    ''' </summary>
    Private WithEvents Label695 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label696 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text697 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label698 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text700 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text701 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label702 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label703 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line706 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line707 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line710 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text592 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label719 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtScheduleID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label721 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text722 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents chkVariable As GrapeCity.ActiveReports.SectionReportModel.CheckBox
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
    Private WithEvents ScheduleMonthHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleMonthFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents brbBarcode As GrapeCity.ActiveReports.SectionReportModel.Barcode

    ''' <summary>
    ''' These six names are added as calculated fields because no data column supplies them; adding
    ''' them here, before the first FetchData, is what lets FetchData assign their values without
    ''' the lookup failing.
    ''' </summary>
    Private Sub AttendanceSheetReport_DorreRix_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("SpecialistName")
        Fields.Add("AgencyCityStateZip")
        Fields.Add("ReceivedBy")
        Fields.Add("ProviderAddress")
    End Sub

    ''' <summary>
    ''' Runs once per record, after the row's column values are loaded and before its sections are
    ''' formatted, so every value written here is what the bound controls display for that row.
    ''' </summary>
    Private Sub AttendanceSheetReport_DorreRix_FetchData(ByVal sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        'Format fields - these rules may be specific to this report
        Fields("AgencyPhone").Value = FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        ' The phone columns are read and overwritten in place, so any control bound to them shows
        ' only the formatted text.
        Fields("SpecialistPhone").Value = FormatField(Fields("SpecialistPhone").Value, "PhoneNumber")
        Fields("ProviderPhone").Value = FormatField(Fields("ProviderPhone").Value, "PhoneNumber")


        ' Each combined name is built from separate first and last columns with the
        ' last-name-comma-first option of FixName.
        Fields("FamilyName").Value = FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, NameOptions.ReturnLastNameCommaFirst)
        Fields("ChildName").Value = FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, NameOptions.ReturnLastNameCommaFirst)
        Fields("SpecialistName").Value = FixName(Fields("SpecialistFirstName").Value, Fields("SpecialistLastName").Value, NameOptions.ReturnLastNameCommaFirst)
        Fields("AgencyCityStateZip").Value = FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)
        ' ProviderAddress receives only the provider's city, state and zip combined by
        ' FixCityStateZip, not a street line.
        Fields("ProviderAddress").Value = FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)

        ' The date text stays empty unless _DueDate holds a value, so without one the label below
        ' reads only its fixed prefix.
        Dim dueDateTest As String = ""
        If Not Parameters("_DueDate").Value Is Nothing And Parameters("_DueDate").Value <> "" Then
            ' Convert.ToDateTime throws on text it cannot parse as a date. ToShortDateString then
            ' renders the date in the current culture's short pattern, dropping any time part.
            dueDateTest = Convert.ToDateTime(Parameters("_DueDate").Value.ToString()).ToShortDateString
        End If

        ' The prefix and the formatted date are stored together, so a control bound to ReceivedBy
        ' needs no label of its own.
        Fields("ReceivedBy").Value = "Must Be Received by: " + dueDateTest
    End Sub

    ''' <summary>
    ''' ReportStart fires once, before any data is fetched. The _PrintSlipSheet value is an Object
    ''' that VB converts to Boolean when assigned to Visible.
    ''' </summary>
    Private Sub AttendanceSheetReport_DorreRix_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Show/hide prov header on first provider slip sheet
        ProviderIDHeader.Visible = Parameters("_PrintSlipSheet").Value

        Document.Printer.PrinterName = ""
    End Sub

    ''' <summary>
    ''' Fires for every detail row just before it renders. The detail section object is reused for
    ''' all rows, so both branches must set BackColor; otherwise a gray row would leave the
    ''' following rows gray.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' A service value of exactly zero marks the row gray; any other value turns it white.
        If txtHasService.Value = 0 Then
            Detail.BackColor = System.Drawing.Color.LightGray
        Else
            Detail.BackColor = System.Drawing.Color.White
        End If
    End Sub

    Private Sub FamilyFeeFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles FamilyFeeFooter.Format
    End Sub
End Class

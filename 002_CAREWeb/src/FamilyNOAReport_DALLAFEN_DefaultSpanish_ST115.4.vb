' Code for a Spanish-language section report that prepares its data-bound fields. When data
' initializes, it registers three calculated address fields. Each fetched record then has its
' phone, county and address fields normalized and the calculated fields filled, so registration
' must come before any fetch. At report start, a parameter can hide the group footer.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Graphics.Bitmap
Imports System.Drawing.Imaging

Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Controls are declared WithEvents so that handlers in this class can bind to their events
    ''' through Handles clauses.
    ''' </summary>
    Private WithEvents txtLocalLegalAidCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox20 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox21 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox22 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox23 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line114 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line113 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line111 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line115 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line117 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label304 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' These three fields are added as calculated fields rather than read from the data source, so
    ''' they exist before FetchData writes into them for each record.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_DefaultSpanish_ST115_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Fields.Add("CityStateZip")
        Fields.Add("LocalAgencyCityStateZip")
        Fields.Add("HearingAgencyCityStateZip")

    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_DefaultSpanish_ST115_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData


        ' The extension is appended after one space with no check. An empty extension therefore
        ' leaves the formatted number followed by a trailing space.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber") & " " & Fields("AgencyExtension").Value
        ' County is stored upper-cased so that it prints in capitals on every record.
        Fields("County").Value = Fields("County").Value.ToString().ToUpper()
        ' The family, legal-aid and hearing addresses pass False as the last argument, while the
        ' agency address below passes True.
        Fields("CityStateZip").Value = Utilities.FixCityStateZip(Fields("FamCity").Value, Fields("FamState").Value, Fields("ZipCode").Value, False)
        Fields("LocalAgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)
        ' HearingZipCode is rewritten in place with an empty-string default before the next line
        ' reads it. Reordering these two lines would build the hearing address from the
        ' unprocessed zip.
        Fields("HearingZipCode").Value = Utilities.StripChar("-", Utilities.DefaultIfEmpty(Fields("HearingZipCode").Value, ""))
        Fields("HearingAgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)
        ' AgencyCityStateZip is not among the fields added at initialization, so this overwrites a
        ' field that already exists.
        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, True)

    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_DefaultSpanish_ST115_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' ReportStart runs once per run, so when this parameter is true, GroupFooter1 stays hidden
        ' for the whole report.
        If CBool(Parameters("_FirstPageOnly").Value) Then
            GroupFooter1.Visible = False
        End If
    End Sub

End Class

' Builds per-record immunization totals for an ActiveReports section report. DataInitialize first
' registers nine calculated field names. FetchData then fills them for each record by adding
' per-dose and per-category count columns from the data source, with each empty count taken as
' zero. It also rewrites the provider zip code and phone fields in place with formatted text.
' ReportStart sets the printer name once, before any record is processed.
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AnnualImmunizationReport_Copy
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Layout controls of the report; WithEvents lets any of them take event handlers through
    ''' Handles clauses.
    ''' </summary>
    Private WithEvents Label220 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line221 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line222 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line223 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line224 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label226 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label227 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label228 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label229 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label230 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line231 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line232 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line234 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label236 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label238 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label239 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label240 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label242 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text243 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text245 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text246 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text247 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text248 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text249 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label250 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text251 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text252 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text253 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text254 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text255 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text256 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text258 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text259 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text260 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line261 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line262 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line263 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label265 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' DataInitialize runs before the first record is fetched. Each name added here becomes a field
    ''' that is not a data-source column, so FetchData can write its totals into it. Source columns
    ''' such as Varicella0 or FollowUpA are not added here and must come from the data source.
    ''' </summary>
    Private Sub AnnualImmunizationReport_Copy_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("FollowUpTotal")
        Fields.Add("Part2B")
        Fields.Add("Varicella")
        Fields.Add("HEB")
        Fields.Add("HiB")
        Fields.Add("MMR")
        Fields.Add("DTD")
        Fields.Add("Polio")
        Fields.Add("FollowUp")
    End Sub

    ''' <summary>
    ''' FetchData runs once per record, so every total is recomputed from that record's own columns
    ''' and no sum carries over between rows.
    ''' </summary>
    Private Sub AnnualImmunizationReport_Copy_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Wrapping every operand in DefaultIfEmpty keeps a missing count from breaking the
        ' addition. For example, FollowUpA = 4 with NoFollowUpB empty gives 4 + 0 = 4.
        Fields("FollowUpTotal").Value = Utilities.DefaultIfEmpty(Fields("FollowUpA").Value, 0) + Utilities.DefaultIfEmpty(Fields("NoFollowUpB").Value, 0)
        ' The formatted value replaces the raw column value, so any control bound to
        ' AgencyProviderZipCode shows the formatted text. The same applies to the phone field on
        ' the next line.
        Fields("AgencyProviderZipCode").Value = Utilities.FormatField(Fields("AgencyProviderZipCode").Value, "ZipCode")
        Fields("AgencyProviderPhone").Value = Utilities.FormatField(Fields("AgencyProviderPhone").Value, "PhoneNumber")
        ' Part2B adds the three exemption counts. For example, 2, empty and 1 give 2 + 0 + 1 = 3.
        Fields("Part2B").Value = Utilities.DefaultIfEmpty(Fields("ExemptPersonal").Value, 0) + Utilities.DefaultIfEmpty(Fields("ExemptPersonalHealthCare").Value, 0) + Utilities.DefaultIfEmpty(Fields("ExemptPersonalReligious").Value, 0)
        Fields("Varicella").Value = Utilities.DefaultIfEmpty(Fields("Varicella0").Value, 0) + Utilities.DefaultIfEmpty(Fields("Varicella1").Value, 0)
        ' The dose-column totals sum different numbers of columns: two each for Varicella, MMR and
        ' HiB, four each for HEB and Polio, and five for DTD. A dose column left out of these sums
        ' silently drops from its total.
        Fields("HEB").Value = Utilities.DefaultIfEmpty(Fields("HEB0").Value, 0) + Utilities.DefaultIfEmpty(Fields("HEB1").Value, 0) + Utilities.DefaultIfEmpty(Fields("HEB2").Value, 0) + Utilities.DefaultIfEmpty(Fields("HEB3").Value, 0)
        Fields("MMR").Value = Utilities.DefaultIfEmpty(Fields("MMR0").Value, 0) + Utilities.DefaultIfEmpty(Fields("MMR1").Value, 0)
        Fields("HiB").Value = Utilities.DefaultIfEmpty(Fields("HiB0").Value, 0) + Utilities.DefaultIfEmpty(Fields("HiB1").Value, 0)
        ' DTD adds DTD0 through DTD4. For example, 1, 0, empty, 2 and 3 give 1 + 0 + 0 + 2 + 3 =
        ' 6.
        Fields("DTD").Value = Utilities.DefaultIfEmpty(Fields("DTD0").Value, 0) + Utilities.DefaultIfEmpty(Fields("DTD1").Value, 0) + Utilities.DefaultIfEmpty(Fields("DTD2").Value, 0) + Utilities.DefaultIfEmpty(Fields("DTD3").Value, 0) + Utilities.DefaultIfEmpty(Fields("DTD4").Value, 0)
        Fields("Polio").Value = Utilities.DefaultIfEmpty(Fields("Polio0").Value, 0) + Utilities.DefaultIfEmpty(Fields("Polio1").Value, 0) + Utilities.DefaultIfEmpty(Fields("Polio2").Value, 0) + Utilities.DefaultIfEmpty(Fields("Polio3").Value, 0)
        ' This is the same sum as FollowUpTotal, and here too an empty count is taken as zero.
        Fields("FollowUp").Value = Utilities.DefaultIfEmpty(Fields("FollowUpA").Value, 0) + Utilities.DefaultIfEmpty(Fields("NoFollowUpB").Value, 0)
    End Sub

    ''' <summary>
    ''' ReportStart fires once, before data is fetched, so the printer setting applies to the whole
    ''' document.
    ''' </summary>
    Private Sub AnnualImmunizationReport_Copy_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Document.Printer.PrinterName = ""
    End Sub
End Class

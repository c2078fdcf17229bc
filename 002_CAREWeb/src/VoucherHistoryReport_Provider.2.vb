' Declares the bands and controls of a GrapeCity ActiveReports section report as fields of a
' partial class. Every field is Private WithEvents, so a Handles clause anywhere in this class can
' bind to that object's events, and each field holds Nothing until an instance is assigned to it.
' The bands are a report header and footer plus three group header/footer pairs, and the other
' fields are labels, text boxes, a line and two report-info controls. Each field type is written
' with its full Global-qualified name, so the Imports above do not affect how these declarations
' resolve.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class VoucherHistoryReport_Provider
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' A ReportHeader band prints once, before any group or detail content of the report.
    ''' </summary>
    Private WithEvents ReportHeader As Global.GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    ''' <summary>
    ''' A ReportFooter band prints once, after the last group has closed.
    ''' </summary>
    Private WithEvents ReportFooter As Global.GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' CriteriaHeader and CriteriaFooter form one group pair; in ActiveReports a GroupHeader starts
    ''' a new group each time the value of its DataField changes, and the matching footer ends it.
    ''' </summary>
    Private WithEvents CriteriaHeader As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents CriteriaFooter As Global.GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' LabelHeader and LabelFooter are a second, separate group pair with the same start and end
    ''' behaviour.
    ''' </summary>
    Private WithEvents LabelHeader As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents LabelFooter As Global.GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' A ReportInfo control prints a report-level value such as a page number or the run time,
    ''' chosen by its FormatString rather than by a data field.
    ''' </summary>
    Private WithEvents ReportInfo1 As Global.GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As Global.GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    ''' <summary>
    ''' Line1 is the only line drawing control declared in the class.
    ''' </summary>
    Private WithEvents Line1 As Global.GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Label controls print fixed text, unlike TextBox controls, which can take their value from a
    ''' data field.
    ''' </summary>
    Private WithEvents Label1 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' ProviderIDHeader is the third group pair's header; ProviderIDFooter closes the same group.
    ''' </summary>
    Private WithEvents ProviderIDHeader As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label30 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' TextBox5 to TextBox8 are a consecutive block of text boxes, declared between the
    ''' ProviderIDHeader band and the tax ID fields.
    ''' </summary>
    Private WithEvents TextBox5 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label31 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label32 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' lblTaxID and txtTaxID are the only label and text box fields with descriptive names rather
    ''' than numbers.
    ''' </summary>
    Private WithEvents lblTaxID As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtTaxID As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The footer ends each group that ProviderIDHeader starts.
    ''' </summary>
    Private WithEvents ProviderIDFooter As Global.GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' TextBox2 to TextBox4 and the two labels after them are the last controls declared in the
    ''' class.
    ''' </summary>
    Private WithEvents TextBox2 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label28 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
End Class

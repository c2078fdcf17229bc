' Defines an ActiveReports section report that prints one row per record, showing provider ID,
' provider name, due date, type and description under a "Reminders Report" title. The sections are
' added in a fixed order: report header, page header, group header, detail, group footer, page
' footer and report footer. The page header shows the specialist name and days-notice values from
' the data, plus the column captions. The group footer shows a provider total, and the page footer
' shows the print date, the "CARE" label and page numbers.
Imports GrapeCity.ActiveReports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Login_ReviewDateNoticeReport_Provider
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' The data source must supply SpecialistName, ExpirationNotice, ProviderID, ProviderName,
    ''' DueDate, Type, Description and ProviderCount for every bound field to fill.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Passes straight to the base report; this class releases nothing of its own.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' The page header's column captions sit at Top 0.5, and each one's Left and Width match a
    ''' detail field. For example, "Date" sits at Left 2.375 with Width 0.79, above txtReviewDate at
    ''' Left 2.375 with Width 0.7875.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Login_ReviewDateNoticeReport_Provider))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtReviewDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReviewMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Count = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.txtDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReviewDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReviewMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Count, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label7, Me.Label8, Me.Label9, Me.TextBox1, Me.Label10, Me.TextBox2, Me.Label11, Me.Label12, Me.Label13})
        Me.PageHeader.Height = 0.6666667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label7
        '
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Pov. ID"
        Me.Label7.Top = 0.5000001!
        Me.Label7.Width = 0.5!
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.5416667!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Provider Name"
        Me.Label8.Top = 0.5000001!
        Me.Label8.Width = 1.791667!
        '
        'Label9
        '
        Me.Label9.Height = 0.1666667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 2.375!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Date"
        Me.Label9.Top = 0.5000001!
        Me.Label9.Width = 0.7916667!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "SpecialistName"
        Me.TextBox1.Height = 0.2083333!
        Me.TextBox1.Left = 1.25!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "SpecialistName"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 5.25!
        '
        'Label10
        '
        Me.Label10.Height = 0.2083333!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Specialist Name:"
        Me.Label10.Top = 0!
        Me.Label10.Width = 1.208333!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "ExpirationNotice"
        Me.TextBox2.Height = 0.2083333!
        Me.TextBox2.Left = 1.25!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "ExpirationNotice"
        Me.TextBox2.Top = 0.2083334!
        Me.TextBox2.Width = 1.0!
        '
        'Label11
        '
        Me.Label11.Height = 0.2083333!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Days Notice:"
        Me.Label11.Top = 0.2083334!
        Me.Label11.Width = 0.8854167!
        '
        'Label12
        '
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.694!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Memo"
        Me.Label12.Top = 0.5000001!
        Me.Label12.Width = 2.806!
        '
        'Label13
        '
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 3.162!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: cente" &
    "r"
        Me.Label13.Tag = "DetachedLabel"
        Me.Label13.Text = "Type"
        Me.Label13.Top = 0.4996668!
        Me.Label13.Width = 0.5320001!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtReviewDate, Me.FamilyName, Me.FamilyID, Me.ReviewMemo, Me.Count, Me.TextBox3})
        Me.Detail.Height = 0.15625!
        Me.Detail.Name = "Detail"
        '
        'txtReviewDate
        '
        Me.txtReviewDate.DataField = "DueDate"
        Me.txtReviewDate.Height = 0.1666667!
        Me.txtReviewDate.Left = 2.375!
        Me.txtReviewDate.Name = "txtReviewDate"
        Me.txtReviewDate.OutputFormat = resources.GetString("txtReviewDate.OutputFormat")
        Me.txtReviewDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtReviewDate.Tag = ""
        Me.txtReviewDate.Text = "ReviewDate"
        Me.txtReviewDate.Top = 0!
        Me.txtReviewDate.Width = 0.7875!
        '
        'FamilyName
        '
        Me.FamilyName.DataField = "ProviderName"
        Me.FamilyName.Height = 0.1666667!
        Me.FamilyName.Left = 0.5416667!
        Me.FamilyName.Name = "FamilyName"
        Me.FamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.FamilyName.Tag = ""
        Me.FamilyName.Text = "ProviderName"
        Me.FamilyName.Top = 0!
        Me.FamilyName.Width = 1.791667!
        '
        'FamilyID
        '
        Me.FamilyID.DataField = "ProviderID"
        Me.FamilyID.Height = 0.1666667!
        Me.FamilyID.Left = 0!
        Me.FamilyID.Name = "FamilyID"
        Me.FamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.FamilyID.Tag = ""
        Me.FamilyID.Text = "ProviderID"
        Me.FamilyID.Top = 0!
        Me.FamilyID.Width = 0.5!
        '
        'ReviewMemo
        '
        Me.ReviewMemo.DataField = "Description"
        Me.ReviewMemo.Height = 0.16875!
        Me.ReviewMemo.Left = 3.694!
        Me.ReviewMemo.Name = "ReviewMemo"
        Me.ReviewMemo.OutputFormat = resources.GetString("ReviewMemo.OutputFormat")
        Me.ReviewMemo.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.ReviewMemo.Tag = ""
        Me.ReviewMemo.Text = "ReviewMemo"
        Me.ReviewMemo.Top = 0!
        Me.ReviewMemo.Width = 2.806!
        '
        'Count
        '
        Me.Count.Height = 0.1666667!
        Me.Count.Left = 5.712!
        Me.Count.Name = "Count"
        Me.Count.OutputFormat = resources.GetString("Count.OutputFormat")
        Me.Count.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.Count.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Count.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Count.Tag = ""
        Me.Count.Text = "Count"
        Me.Count.Top = 0!
        Me.Count.Visible = False
        Me.Count.Width = 0.7875!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "Type"
        Me.TextBox3.Height = 0.167!
        Me.TextBox3.Left = 3.167!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: center"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "Type"
        Me.TextBox3.Top = 0!
        Me.TextBox3.Width = 0.5416667!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDate, Me.ReportInfo2, Me.Label1})
        Me.PageFooter.Name = "PageFooter"
        '
        'txtDate
        '
        Me.txtDate.DataField = ""
        Me.txtDate.DistinctField = ""
        Me.txtDate.Height = 0.1666667!
        Me.txtDate.Left = 0.265625!
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.txtDate.SummaryGroup = ""
        Me.txtDate.Tag = ""
        Me.txtDate.Text = "=Format(Date(),""Short Date"")"
        Me.txtDate.Top = 0.03333333!
        Me.txtDate.Width = 2.5!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.167!
        Me.ReportInfo2.Left = 4.265625!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-family: Times New Roman; font-size: 8pt; font-style: italic; text-align: ri" &
    "ght"
        Me.ReportInfo2.Top = 0.03333333!
        Me.ReportInfo2.Width = 2.5!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.137332!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "CARE"
        Me.Label1.Top = 0.04999999!
        Me.Label1.Width = 0.7565833!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3})
        Me.ReportHeader1.Height = 0.4166667!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'Label3
        '
        Me.Label3.Height = 0.4166667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 22pt; font-weight: bold; text-align: center; text-decora" &
    "tion: underline"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Reminders Report"
        Me.Label3.Top = 0!
        Me.Label3.Width = 6.5!
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.TextBox4})
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Label2
        '
        Me.Label2.Height = 0.166!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.039!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-weight: bold; text-align: left; vertical-align: middle"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Total Providers:"
        Me.Label2.Top = 0.08400001!
        Me.Label2.Width = 1.163!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "ProviderCount"
        Me.TextBox4.Height = 0.166!
        Me.TextBox4.Left = 5.285!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-" &
    "align: left; vertical-align: middle; ddo-char-set: 1"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "ProviderCount"
        Me.TextBox4.Top = 0.08400001!
        Me.TextBox4.Width = 1.215!
        '
        'Login_ReviewDateNoticeReport_Provider
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.03125!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReviewDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReviewMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Count, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' Bound to DueDate. Its display format is read from the resource string
    ''' "txtReviewDate.OutputFormat", so change the format in the resources rather than here.
    ''' </summary>
    Private WithEvents txtReviewDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Bound to ProviderName. It shares Left and Width with the "Provider Name" header label, so
    ''' move both together.
    ''' </summary>
    Private WithEvents FamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Bound to ProviderID. It is aligned under the "Pov. ID" header label at Left 0 and Width 0.5.
    ''' </summary>
    Private WithEvents FamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReviewMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Hidden running count over all records. The visible total in GroupFooter1 reads the
    ''' ProviderCount field instead, so it does not depend on this count.
    ''' </summary>
    Private WithEvents Count As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Bound to Type and centred under the "Type" caption, at Left 3.167 against the caption's
    ''' 3.162.
    ''' </summary>
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' Holds the "Total Providers:" caption and TextBox4, which is bound to ProviderCount with its
    ''' format taken from resources.
    ''' </summary>
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' The print date in the page footer, which the ReportStart handler fills.
    ''' </summary>
    Private WithEvents txtDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Renders "Page {PageNumber} of {PageCount}", with both numbers supplied by the report engine
    ''' on each page.
    ''' </summary>
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' ReportStart runs once before any section is formatted, so this print date stays fixed for
    ''' the whole run.
    ''' </summary>
    Private Sub Login_ReviewDateNoticeReport_Provider_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The VB "Short Date" named format follows the current culture's short date pattern, so
        ' output differs between locales.
        txtDate.Value = Format(Date.Now, "Short Date")
    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProviderReminderReport_Provider
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ProviderReminderReport_Provider))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtReviewMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtReviewDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderID = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReviewMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReviewDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line19, Me.Line20})
        Me.PageHeader.Height = 0.5347222!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4270833!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.01041651!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Provider Reminders Report"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 4.208333!
        '
        'Line19
        '
        Me.Line19.Height = 0!
        Me.Line19.Left = 0.01041651!
        Me.Line19.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0.4583333!
        Me.Line19.Width = 8.0!
        Me.Line19.X1 = 0.01041651!
        Me.Line19.X2 = 8.010416!
        Me.Line19.Y1 = 0.4583333!
        Me.Line19.Y2 = 0.4583333!
        '
        'Line20
        '
        Me.Line20.Height = 0!
        Me.Line20.Left = 0.01041651!
        Me.Line20.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 0.5!
        Me.Line20.Width = 8.0!
        Me.Line20.X1 = 0.01041651!
        Me.Line20.X2 = 8.010416!
        Me.Line20.Y1 = 0.5!
        Me.Line20.Y2 = 0.5!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtReviewMemo, Me.txtReviewDate, Me.txtFamilyName, Me.txtFamilyID})
        Me.Detail.Height = 0.219!
        Me.Detail.Name = "Detail"
        '
        'txtReviewMemo
        '
        Me.txtReviewMemo.DataField = "Description"
        Me.txtReviewMemo.Height = 0.2083333!
        Me.txtReviewMemo.Left = 3.787!
        Me.txtReviewMemo.Name = "txtReviewMemo"
        Me.txtReviewMemo.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtReviewMemo.Tag = ""
        Me.txtReviewMemo.Text = "ReviewMemo"
        Me.txtReviewMemo.Top = 0!
        Me.txtReviewMemo.Width = 4.213!
        '
        'txtReviewDate
        '
        Me.txtReviewDate.DataField = "ReviewDateFormatted"
        Me.txtReviewDate.Height = 0.2083333!
        Me.txtReviewDate.Left = 0!
        Me.txtReviewDate.Name = "txtReviewDate"
        Me.txtReviewDate.OutputFormat = resources.GetString("txtReviewDate.OutputFormat")
        Me.txtReviewDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtReviewDate.Tag = ""
        Me.txtReviewDate.Text = "ReviewDateFormatted"
        Me.txtReviewDate.Top = 0!
        Me.txtReviewDate.Width = 1.0!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "ProviderName"
        Me.txtFamilyName.Height = 0.2083333!
        Me.txtFamilyName.Left = 1.829!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "12pt; font-weight: normal; text-align: left"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "ProviderName"
        Me.txtFamilyName.Top = 0!
        Me.txtFamilyName.Width = 1.958333!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "ProviderID"
        Me.txtFamilyID.Height = 0.2083333!
        Me.txtFamilyID.Left = 1.0!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "12pt; font-weight: normal; text-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "ProviderID"
        Me.txtFamilyID.Top = 0!
        Me.txtFamilyID.Width = 0.8!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.Label2})
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.167!
        Me.ReportInfo2.Left = 4.8335!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.0415!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.167!
        Me.ReportInfo1.Left = 0.04150033!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.0415!
        Me.ReportInfo1.Width = 3.1667!
        '
        'Label2
        '
        Me.Label2.Height = 0.1404167!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.568001!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: center"
        Me.Label2.Tag = "DetachedLabel"
        Me.Label2.Text = "CARE"
        Me.Label2.Top = 0.0415!
        Me.Label2.Width = 0.947!
        '
        'ProviderID
        '
        Me.ProviderID.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label5, Me.Label25, Me.Label3, Me.Label27, Me.Line1, Me.Label1, Me.txtSpecialistName})
        Me.ProviderID.DataField = "SpecialistID"
        Me.ProviderID.Height = 0.5729166!
        Me.ProviderID.Name = "ProviderID"
        Me.ProviderID.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label5.Tag = "DetachedLabel"
        Me.Label5.Text = "Provider ID"
        Me.Label5.Top = 0.395!
        Me.Label5.Width = 0.8290005!
        '
        'Label25
        '
        Me.Label25.Height = 0.167!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 3.787!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label25.Tag = "DetachedLabel"
        Me.Label25.Text = "Memo"
        Me.Label25.Top = 0.395!
        Me.Label25.Width = 4.203001!
        '
        'Label3
        '
        Me.Label3.Height = 0.1664167!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.829!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label3.Tag = "DetachedLabel"
        Me.Label3.Text = "Provider Name"
        Me.Label3.Top = 0.395!
        Me.Label3.Width = 1.95775!
        '
        'Label27
        '
        Me.Label27.Height = 0.167!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Date"
        Me.Label27.Top = 0.395!
        Me.Label27.Width = 1.0!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.562!
        Me.Line1.Width = 8.0!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 8.0!
        Me.Line1.Y1 = 0.562!
        Me.Line1.Y2 = 0.562!
        '
        'Label1
        '
        Me.Label1.Height = 0.2606667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label1.Tag = "DetachedLabel"
        Me.Label1.Text = "Specialist:"
        Me.Label1.Top = 0!
        Me.Label1.Width = 0.9583333!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.DataField = "SPName"
        Me.txtSpecialistName.Height = 0.261!
        Me.txtSpecialistName.Left = 0.9580001!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "12pt; font-weight: bold; text-align: left"
        Me.txtSpecialistName.Tag = ""
        Me.txtSpecialistName.Text = Nothing
        Me.txtSpecialistName.Top = 0!
        Me.txtSpecialistName.Width = 6.427001!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ProviderReminderReport_Provider
        '
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.MasterReport = False
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.020833!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProviderID)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReviewMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReviewDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents txtReviewMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtReviewDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderID As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class

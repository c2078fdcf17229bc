<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FamilyReminderDateReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyReminderDateReport))
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtReviewMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtReviewDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReviewMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReviewDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line19, Me.Line20, Me.Line18, Me.Label25, Me.Label3, Me.txtFamilyName, Me.txtFamilyID, Me.Label27, Me.Label4})
        Me.PageHeader1.Height = 1.381944!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4270833!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Family Reminders Report"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 4.208333!
        '
        'Line19
        '
        Me.Line19.Height = 0!
        Me.Line19.Left = 0!
        Me.Line19.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0.4583333!
        Me.Line19.Width = 8.0!
        Me.Line19.X1 = 0!
        Me.Line19.X2 = 8.0!
        Me.Line19.Y1 = 0.4583333!
        Me.Line19.Y2 = 0.4583333!
        '
        'Line20
        '
        Me.Line20.Height = 0!
        Me.Line20.Left = 0!
        Me.Line20.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 0.5!
        Me.Line20.Width = 8.0!
        Me.Line20.X1 = 0!
        Me.Line20.X2 = 8.0!
        Me.Line20.Y1 = 0.5!
        Me.Line20.Y2 = 0.5!
        '
        'Line18
        '
        Me.Line18.Height = 0!
        Me.Line18.Left = 0!
        Me.Line18.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 1.375!
        Me.Line18.Width = 7.958333!
        Me.Line18.X1 = 0!
        Me.Line18.X2 = 7.958333!
        Me.Line18.Y1 = 1.375!
        Me.Line18.Y2 = 1.375!
        '
        'Label25
        '
        Me.Label25.Height = 0.167!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 1.542!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label25.Tag = "DetachedLabel"
        Me.Label25.Text = "Memo"
        Me.Label25.Top = 1.208!
        Me.Label25.Width = 6.406!
        '
        'Label3
        '
        Me.Label3.Height = 0.2604167!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label3.Tag = "DetachedLabel"
        Me.Label3.Text = "Family:"
        Me.Label3.Top = 0.5833333!
        Me.Label3.Width = 0.84375!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.2083333!
        Me.txtFamilyName.Left = 2.041667!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:" &
    " 12pt; font-weight: bold; text-align: left"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 0.6145833!
        Me.txtFamilyName.Width = 2.583333!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.2083333!
        Me.txtFamilyID.Left = 0.875!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:" &
    " 12pt; font-weight: bold; text-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.6145833!
        Me.txtFamilyID.Width = 1.083333!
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
        Me.Label27.Top = 1.208!
        Me.Label27.Width = 1.0!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center" &
    ""
        Me.Label4.Tag = "DetachedLabel"
        Me.Label4.Text = "Type"
        Me.Label4.Top = 1.208!
        Me.Label4.Width = 0.5320001!
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtReviewMemo, Me.txtReviewDate, Me.TextBox1})
        Me.Detail1.Height = 0.21875!
        Me.Detail1.Name = "Detail1"
        '
        'txtReviewMemo
        '
        Me.txtReviewMemo.DataField = "Description"
        Me.txtReviewMemo.Height = 0.2083333!
        Me.txtReviewMemo.Left = 1.552!
        Me.txtReviewMemo.Name = "txtReviewMemo"
        Me.txtReviewMemo.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtReviewMemo.Tag = ""
        Me.txtReviewMemo.Text = "ReviewMemo"
        Me.txtReviewMemo.Top = 0.0!
        Me.txtReviewMemo.Width = 6.406!
        '
        'txtReviewDate
        '
        Me.txtReviewDate.DataField = "ReviewDateFormatted"
        Me.txtReviewDate.Height = 0.2083333!
        Me.txtReviewDate.Left = 0.0!
        Me.txtReviewDate.Name = "txtReviewDate"
        Me.txtReviewDate.OutputFormat = resources.GetString("txtReviewDate.OutputFormat")
        Me.txtReviewDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtReviewDate.Tag = ""
        Me.txtReviewDate.Text = "ReviewDateFormatted"
        Me.txtReviewDate.Top = 0.0!
        Me.txtReviewDate.Width = 1.0!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "Type"
        Me.TextBox1.Height = 0.208!
        Me.TextBox1.Left = 1.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: center"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Type"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 0.5416667!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Line32, Me.Label2})
        Me.PageFooter1.Height = 0.28125!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.167!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; " &
    "font-weight: normal"
        Me.ReportInfo1.Top = 0.114!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.167!
        Me.ReportInfo2.Left = 4.875!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; " &
    "font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.114!
        Me.ReportInfo2.Width = 3.125!
        '
        'Line32
        '
        Me.Line32.Height = 0!
        Me.Line32.Left = 0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0!
        Me.Line32.Width = 8.0!
        Me.Line32.X1 = 0!
        Me.Line32.X2 = 8.0!
        Me.Line32.Y1 = 0!
        Me.Line32.Y2 = 0!
        '
        'Label2
        '
        Me.Label2.Height = 0.1462083!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.5265!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: center"
        Me.Label2.Tag = "DetachedLabel"
        Me.Label2.Text = "CARE"
        Me.Label2.Top = 0.114!
        Me.Label2.Width = 0.9470003!
        '
        'FamilyReminderDateReport
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: " &
            "10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReviewMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReviewDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtReviewMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtReviewDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

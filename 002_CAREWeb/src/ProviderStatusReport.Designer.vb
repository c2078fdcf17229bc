<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProviderStatusReport
    Inherits GrapeCity.ActiveReports.SectionReport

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProviderStatusReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtStatusStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStatusMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStatusStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRedFlagEntries = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupName = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatusStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatusMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatusStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRedFlagEntries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line19, Me.Line20})
        Me.PageHeader.Height = 0.5833333!
        Me.PageHeader.Name = "PageHeader"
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
        Me.lblTitle.Text = "Provider Status Notes Report"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 4.3!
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
        Me.Line19.Width = 7.958333!
        Me.Line19.X1 = 0!
        Me.Line19.X2 = 7.958333!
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
        Me.Line20.Width = 7.958333!
        Me.Line20.X1 = 0!
        Me.Line20.X2 = 7.958333!
        Me.Line20.Y1 = 0.5!
        Me.Line20.Y2 = 0.5!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtStatusStartDate, Me.txtProviderStatus, Me.txtStatusMemo, Me.txtStatusStopDate, Me.txtRedFlagEntries, Me.Line18})
        Me.Detail.Height = 0.2083!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtStatusStartDate
        '
        Me.txtStatusStartDate.DataField = "StatusStartDate"
        Me.txtStatusStartDate.Height = 0.2083333!
        Me.txtStatusStartDate.Left = 0!
        Me.txtStatusStartDate.Name = "txtStatusStartDate"
        Me.txtStatusStartDate.OutputFormat = resources.GetString("txtStatusStartDate.OutputFormat")
        Me.txtStatusStartDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: center"
        Me.txtStatusStartDate.Tag = ""
        Me.txtStatusStartDate.Text = "StatusStartDate"
        Me.txtStatusStartDate.Top = -1.862645E-09!
        Me.txtStatusStartDate.Width = 0.7916667!
        '
        'txtProviderStatus
        '
        Me.txtProviderStatus.DataField = "ProviderStatus"
        Me.txtProviderStatus.Height = 0.2083333!
        Me.txtProviderStatus.Left = 1.584!
        Me.txtProviderStatus.Name = "txtProviderStatus"
        Me.txtProviderStatus.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtProviderStatus.Tag = ""
        Me.txtProviderStatus.Text = "ProviderStatus"
        Me.txtProviderStatus.Top = 0!
        Me.txtProviderStatus.Width = 1.125!
        '
        'txtStatusMemo
        '
        Me.txtStatusMemo.DataField = "StatusMemo"
        Me.txtStatusMemo.Height = 0.2083333!
        Me.txtStatusMemo.Left = 2.709!
        Me.txtStatusMemo.Name = "txtStatusMemo"
        Me.txtStatusMemo.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtStatusMemo.Tag = ""
        Me.txtStatusMemo.Text = "StatusMemo"
        Me.txtStatusMemo.Top = 0!
        Me.txtStatusMemo.Width = 4.642!
        '
        'txtStatusStopDate
        '
        Me.txtStatusStopDate.DataField = "StatusStopDate"
        Me.txtStatusStopDate.Height = 0.2083333!
        Me.txtStatusStopDate.Left = 0.7920001!
        Me.txtStatusStopDate.Name = "txtStatusStopDate"
        Me.txtStatusStopDate.OutputFormat = resources.GetString("txtStatusStopDate.OutputFormat")
        Me.txtStatusStopDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: center"
        Me.txtStatusStopDate.Tag = ""
        Me.txtStatusStopDate.Text = "StatusStopDate"
        Me.txtStatusStopDate.Top = 0!
        Me.txtStatusStopDate.Width = 0.7916667!
        '
        'txtRedFlagEntries
        '
        Me.txtRedFlagEntries.DataField = "RedFlag"
        Me.txtRedFlagEntries.Height = 0.1975833!
        Me.txtRedFlagEntries.Left = 7.351!
        Me.txtRedFlagEntries.Name = "txtRedFlagEntries"
        Me.txtRedFlagEntries.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: center"
        Me.txtRedFlagEntries.Tag = ""
        Me.txtRedFlagEntries.Text = "RedFlag"
        Me.txtRedFlagEntries.Top = 0.01041667!
        Me.txtRedFlagEntries.Width = 0.566!
        '
        'Line18
        '
        Me.Line18.Height = 0!
        Me.Line18.Left = 0!
        Me.Line18.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 0!
        Me.Line18.Width = 7.958333!
        Me.Line18.X1 = 0!
        Me.Line18.X2 = 7.958333!
        Me.Line18.Y1 = 0!
        Me.Line18.Y2 = 0!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Height = 0.375!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0!
        Me.Line32.Left = 0!
        Me.Line32.LineWeight = 0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0!
        Me.Line32.Width = 7.958333!
        Me.Line32.X1 = 0!
        Me.Line32.X2 = 7.958333!
        Me.Line32.Y1 = 0!
        Me.Line32.Y2 = 0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.06300002!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.09!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 5.917!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.09!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.642875!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.08333333!
        Me.Label119.Width = 0.7565833!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.TextBox1, Me.TextBox2, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label7})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.75!
        Me.ProviderIDHeader.KeepTogether = True
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.2083!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.1842003!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label1.Tag = "DetachedLabel"
        Me.Label1.Text = "Provider:"
        Me.Label1.Top = 0.0417!
        Me.Label1.Width = 0.7083!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ProviderID"
        Me.TextBox1.Height = 0.2083333!
        Me.TextBox1.Left = 0.7917!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ProviderID"
        Me.TextBox1.Top = 0.0417!
        Me.TextBox1.Width = 0.7083!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "ProviderName"
        Me.TextBox2.Height = 0.2083333!
        Me.TextBox2.Left = 1.5417!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "0pt; font-weight: normal; text-align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Provider Name"
        Me.TextBox2.Top = 0.0417!
        Me.TextBox2.Width = 6.375!
        '
        'Label2
        '
        Me.Label2.Height = 0.3333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label2.Tag = "DetachedLabel"
        Me.Label2.Text = "Status Start Date"
        Me.Label2.Top = 0.375!
        Me.Label2.Width = 0.7920001!
        '
        'Label3
        '
        Me.Label3.Height = 0.3333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.7920001!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label3.Tag = "DetachedLabel"
        Me.Label3.Text = "Status Stop Date"
        Me.Label3.Top = 0.375!
        Me.Label3.Width = 0.7920001!
        '
        'Label4
        '
        Me.Label4.Height = 0.3333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.584!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label4.Tag = "DetachedLabel"
        Me.Label4.Text = vbCrLf & "Status"
        Me.Label4.Top = 0.375!
        Me.Label4.Width = 1.125!
        '
        'Label5
        '
        Me.Label5.Height = 0.33333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.709!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label5.Tag = "DetachedLabel"
        Me.Label5.Text = vbCrLf & "Status Notes"
        Me.Label5.Top = 0.375!
        Me.Label5.Width = 1.5!
        '
        'Label7
        '
        Me.Label7.Height = 0.3542!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 7.3509!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label7.Tag = "DetachedLabel"
        Me.Label7.Text = "Red Flag Entries"
        Me.Label7.Top = 0.375!
        Me.Label7.Width = 0.5659001!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Height = 0.0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0.0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'GroupName
        '
        Me.GroupName.DataField = "GroupName"
        Me.GroupName.Height = 0.0!
        Me.GroupName.Name = "GroupName"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ProviderStatusReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports" &
    "2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptProviderStatus]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.958333!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupName)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatusStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatusMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatusStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRedFlagEntries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtStatusStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderStatus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStatusMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStatusStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRedFlagEntries As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupName As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CheckRegisterReport

  Inherits GrapeCity.ActiveReports.SectionReport

  Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
    MyBase.Dispose(disposing)
  End Sub

  Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader

  Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

  Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

  'NOTE: The following procedure is required by the ActiveReports Designer
  'It can be modified using the ActiveReports Designer.
  'Do not modify it using the code editor.
  <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Globalization", "CA1303:Do not pass literals as localized parameters", MessageId:="System.Diagnostics.Debug.WriteLine(System.String)")> _
  <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Globalization", "CA1300:SpecifyMessageBoxOptions")> _
  <Global.System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponent()
    Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CheckRegisterReport))
    Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
    Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
    Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.StartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.StopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Units = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Rate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Text35 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text36 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text111 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text112 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
    Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
    Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
    Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
    Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line79 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line80 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
    Me.BankAccountIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.Label155 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label153 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label120 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line77 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Text95 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.BankAccountIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.txtReconciledTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label101 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtReconciledNumberOfChecks = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtBankAccount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtNonReconciledNumberOfChecks = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label125 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtNonReconciledTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtBankTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label129 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtNumberOfChecks = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label131 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.CheckIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.txtCheckTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtCheckDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtCheckNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text50 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text108 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text119 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text122 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtCheckType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtVoidDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.CheckIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.CheckDetailHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label110 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.CheckDetailFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.BankAccountIDHeader_QUADELIO = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.BankAccountIDFooter_QUADELIO = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Text157 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label158 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.StartDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.StopDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Units, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Rate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text14, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text35, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text36, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text111, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text112, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label155, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label153, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text95, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtReconciledTotal, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtReconciledNumberOfChecks, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtBankAccount, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtNonReconciledNumberOfChecks, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtNonReconciledTotal, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtBankTotal, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label129, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtNumberOfChecks, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCheckTotal, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCheckDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCheckNumber, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text50, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text108, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text119, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text122, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCheckType, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtVoidDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text157, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'PageHeader
    '
    Me.PageHeader.BackColor = System.Drawing.Color.White
    Me.PageHeader.Height = 0!
    Me.PageHeader.Name = "PageHeader"
    '
    'Detail
    '
    Me.Detail.BackColor = System.Drawing.Color.White
    Me.Detail.CanGrow = False
    Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ChildName, Me.txtProgramName, Me.StartDate, Me.StopDate, Me.Units, Me.Rate, Me.Text14, Me.Label24, Me.Text35, Me.Text36, Me.Text111, Me.Text112})
    Me.Detail.Height = 0.1458333!
    Me.Detail.KeepTogether = True
    Me.Detail.Name = "Detail"
    '
    'ChildName
    '
    Me.ChildName.DataField = "ChildName"
    Me.ChildName.Height = 0.1458333!
    Me.ChildName.Left = 1.875!
    Me.ChildName.Name = "ChildName"
    Me.ChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
    Me.ChildName.Tag = ""
    Me.ChildName.Text = "=FixName([FirstName],[LastName])"
    Me.ChildName.Top = 0!
    Me.ChildName.Width = 1.541667!
    '
    'txtProgramName
    '
    Me.txtProgramName.DataField = "ProgramName"
    Me.txtProgramName.Height = 0.1458333!
    Me.txtProgramName.Left = 0.9583333!
    Me.txtProgramName.Name = "txtProgramName"
    Me.txtProgramName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
    Me.txtProgramName.Tag = ""
    Me.txtProgramName.Text = "ProgramName"
    Me.txtProgramName.Top = 0!
    Me.txtProgramName.Width = 0.875!
    '
    'StartDate
    '
    Me.StartDate.DataField = "StartDate"
    Me.StartDate.Height = 0.1458333!
    Me.StartDate.Left = 3.458333!
    Me.StartDate.Name = "StartDate"
    Me.StartDate.OutputFormat = resources.GetString("StartDate.OutputFormat")
    Me.StartDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
    Me.StartDate.Tag = ""
    Me.StartDate.Text = "StartDate"
    Me.StartDate.Top = 0!
    Me.StartDate.Width = 0.6666667!
    '
    'StopDate
    '
    Me.StopDate.DataField = "StopDate"
    Me.StopDate.Height = 0.1458333!
    Me.StopDate.Left = 4.125!
    Me.StopDate.Name = "StopDate"
    Me.StopDate.OutputFormat = resources.GetString("StopDate.OutputFormat")
    Me.StopDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
    Me.StopDate.Tag = ""
    Me.StopDate.Text = "StopDate"
    Me.StopDate.Top = 0!
    Me.StopDate.Width = 0.6666667!
    '
    'Units
    '
    Me.Units.DataField = "Units"
    Me.Units.Height = 0.1458333!
    Me.Units.Left = 4.833333!
    Me.Units.Name = "Units"
    Me.Units.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
    Me.Units.Tag = ""
    Me.Units.Text = "Units"
    Me.Units.Top = 0!
    Me.Units.Width = 0.4166667!
    '
    'Rate
    '
    Me.Rate.DataField = "Rate"
    Me.Rate.Height = 0.1458333!
    Me.Rate.Left = 5.416667!
    Me.Rate.Name = "Rate"
    Me.Rate.OutputFormat = resources.GetString("Rate.OutputFormat")
    Me.Rate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
    Me.Rate.Tag = ""
    Me.Rate.Text = "Rate"
    Me.Rate.Top = 0!
    Me.Rate.Width = 0.5833333!
    '
    'Text14
    '
    Me.Text14.DataField = "Total"
    Me.Text14.Height = 0.1458333!
    Me.Text14.Left = 6.708333!
    Me.Text14.Name = "Text14"
    Me.Text14.OutputFormat = resources.GetString("Text14.OutputFormat")
    Me.Text14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
    Me.Text14.Tag = ""
    Me.Text14.Text = "Total"
    Me.Text14.Top = 0!
    Me.Text14.Width = 0.6666667!
    '
    'Label24
    '
    Me.Label24.Height = 0.1458333!
    Me.Label24.HyperLink = Nothing
    Me.Label24.Left = 5.25!
    Me.Label24.Name = "Label24"
    Me.Label24.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
    Me.Label24.Tag = ""
    Me.Label24.Text = "@"
    Me.Label24.Top = 0!
    Me.Label24.Width = 0.1666667!
    '
    'Text35
    '
    Me.Text35.DataField = "RateType"
    Me.Text35.Height = 0.1458333!
    Me.Text35.Left = 6.083333!
    Me.Text35.Name = "Text35"
    Me.Text35.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
    Me.Text35.Tag = ""
    Me.Text35.Text = "RateType"
    Me.Text35.Top = 0!
    Me.Text35.Width = 0.625!
    '
    'Text36
    '
    Me.Text36.DataField = "CareTime"
    Me.Text36.Height = 0.1458333!
    Me.Text36.Left = 7.625!
    Me.Text36.Name = "Text36"
    Me.Text36.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
    Me.Text36.Tag = ""
    Me.Text36.Text = "CareTime"
    Me.Text36.Top = 0!
    Me.Text36.Width = 0.375!
    '
    'Text111
    '
    Me.Text111.DataField = "BatchID"
    Me.Text111.Height = 0.1458333!
    Me.Text111.Left = 0.04166667!
    Me.Text111.Name = "Text111"
    Me.Text111.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
    Me.Text111.Tag = ""
    Me.Text111.Text = "BatchID"
    Me.Text111.Top = 0!
    Me.Text111.Width = 0.3333333!
    '
    'Text112
    '
    Me.Text112.DataField = "VoucherID"
    Me.Text112.Height = 0.1458333!
    Me.Text112.Left = 0.4166667!
    Me.Text112.Name = "Text112"
    Me.Text112.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
    Me.Text112.Tag = ""
    Me.Text112.Text = "VoucherID"
    Me.Text112.Top = 0!
    Me.Text112.Width = 0.5!
    '
    'PageFooter
    '
    Me.PageFooter.BackColor = System.Drawing.Color.White
    Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.Label15})
    Me.PageFooter.Height = 0.2083333!
    Me.PageFooter.Name = "PageFooter"
    '
    'ReportInfo2
    '
    Me.ReportInfo2.CanShrink = True
    Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
    Me.ReportInfo2.Height = 0.2!
    Me.ReportInfo2.Left = 4.844!
    Me.ReportInfo2.Name = "ReportInfo2"
    Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
    Me.ReportInfo2.Top = 0.008!
    Me.ReportInfo2.Width = 3.125!
    '
    'ReportInfo1
    '
    Me.ReportInfo1.FormatString = "{RunDateTime:MMMM d, yyyy}"
    Me.ReportInfo1.Height = 0.1667!
    Me.ReportInfo1.Left = 0!
    Me.ReportInfo1.Name = "ReportInfo1"
    Me.ReportInfo1.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
    Me.ReportInfo1.Top = 0!
    Me.ReportInfo1.Width = 3.25!
    '
    'ReportHeader
    '
    Me.ReportHeader.BackColor = System.Drawing.Color.White
    Me.ReportHeader.CanGrow = False
    Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label52, Me.Line79, Me.Line80})
    Me.ReportHeader.Height = 0.5!
    Me.ReportHeader.Name = "ReportHeader"
    '
    'Label52
    '
    Me.Label52.Height = 0.375!
    Me.Label52.HyperLink = Nothing
    Me.Label52.Left = 0.04166667!
    Me.Label52.Name = "Label52"
    Me.Label52.Style = "color: #333399; font-size: 20pt; font-weight: bold; text-align: left"
    Me.Label52.Tag = ""
    Me.Label52.Text = "Check Register Report"
    Me.Label52.Top = 0.04166667!
    Me.Label52.Width = 3.333333!
    '
    'Line79
    '
    Me.Line79.Height = 0!
    Me.Line79.Left = 0.04166667!
    Me.Line79.LineColor = System.Drawing.Color.Navy
    Me.Line79.LineWeight = 2.0!
    Me.Line79.Name = "Line79"
    Me.Line79.Tag = ""
    Me.Line79.Top = 0.4166667!
    Me.Line79.Width = 7.958333!
    Me.Line79.X1 = 0.04166667!
    Me.Line79.X2 = 8.0!
    Me.Line79.Y1 = 0.4166667!
    Me.Line79.Y2 = 0.4166667!
    '
    'Line80
    '
    Me.Line80.Height = 0!
    Me.Line80.Left = 0.04166667!
    Me.Line80.LineColor = System.Drawing.Color.Navy
    Me.Line80.LineWeight = 2.0!
    Me.Line80.Name = "Line80"
    Me.Line80.Tag = ""
    Me.Line80.Top = 0.4583333!
    Me.Line80.Width = 7.958333!
    Me.Line80.X1 = 0.04166667!
    Me.Line80.X2 = 8.0!
    Me.Line80.Y1 = 0.4583333!
    Me.Line80.Y2 = 0.4583333!
    '
    'ReportFooter
    '
    Me.ReportFooter.BackColor = System.Drawing.Color.White
    Me.ReportFooter.CanGrow = False
    Me.ReportFooter.Height = 0!
    Me.ReportFooter.Name = "ReportFooter"
    '
    'BankAccountIDHeader
    '
    Me.BankAccountIDHeader.BackColor = System.Drawing.Color.White
    Me.BankAccountIDHeader.CanGrow = False
    Me.BankAccountIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label155, Me.Label153, Me.Label121, Me.Label120, Me.Label107, Me.Label75, Me.Label74, Me.Label73, Me.Label72, Me.Label71, Me.Line77, Me.Text95})
    Me.BankAccountIDHeader.DataField = "BankAccountID"
    Me.BankAccountIDHeader.Height = 0.5416667!
    Me.BankAccountIDHeader.Name = "BankAccountIDHeader"
    '
    'Label155
    '
    Me.Label155.Height = 0.1666667!
    Me.Label155.HyperLink = Nothing
    Me.Label155.Left = 5.625!
    Me.Label155.Name = "Label155"
    Me.Label155.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
    Me.Label155.Tag = ""
    Me.Label155.Text = "Void Date"
    Me.Label155.Top = 0.3333333!
    Me.Label155.Width = 0.75!
    '
    'Label153
    '
    Me.Label153.Height = 0.15625!
    Me.Label153.HyperLink = Nothing
    Me.Label153.Left = 0.9270833!
    Me.Label153.Name = "Label153"
    Me.Label153.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
    Me.Label153.Tag = ""
    Me.Label153.Text = "Type"
    Me.Label153.Top = 0.3333333!
    Me.Label153.Width = 0.375!
    '
    'Label121
    '
    Me.Label121.Height = 0.1666667!
    Me.Label121.HyperLink = Nothing
    Me.Label121.Left = 6.416667!
    Me.Label121.Name = "Label121"
    Me.Label121.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
    Me.Label121.Tag = ""
    Me.Label121.Text = "Cleared"
    Me.Label121.Top = 0.3333333!
    Me.Label121.Width = 0.5!
    '
    'Label120
    '
    Me.Label120.Height = 0.1666667!
    Me.Label120.HyperLink = Nothing
    Me.Label120.Left = 5.25!
    Me.Label120.Name = "Label120"
    Me.Label120.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
    Me.Label120.Tag = ""
    Me.Label120.Text = "Void"
    Me.Label120.Top = 0.3333333!
    Me.Label120.Width = 0.3333333!
    '
    'Label107
    '
    Me.Label107.Height = 0.1666667!
    Me.Label107.HyperLink = Nothing
    Me.Label107.Left = 3.041667!
    Me.Label107.Name = "Label107"
    Me.Label107.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
    Me.Label107.Tag = ""
    Me.Label107.Text = "Payee"
    Me.Label107.Top = 0.3333333!
    Me.Label107.Width = 0.4166667!
    '
    'Label75
    '
    Me.Label75.Height = 0.1666667!
    Me.Label75.HyperLink = Nothing
    Me.Label75.Left = 6.958333!
    Me.Label75.Name = "Label75"
    Me.Label75.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: right"
    Me.Label75.Tag = ""
    Me.Label75.Text = "Check Total"
    Me.Label75.Top = 0.3333333!
    Me.Label75.Width = 1.041667!
    '
    'Label74
    '
    Me.Label74.Height = 0.1666667!
    Me.Label74.HyperLink = Nothing
    Me.Label74.Left = 4.291667!
    Me.Label74.Name = "Label74"
    Me.Label74.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
    Me.Label74.Tag = ""
    Me.Label74.Text = "Check Printed"
    Me.Label74.Top = 0.3333333!
    Me.Label74.Width = 0.9166667!
    '
    'Label73
    '
    Me.Label73.Height = 0.1666667!
    Me.Label73.HyperLink = Nothing
    Me.Label73.Left = 3.5!
    Me.Label73.Name = "Label73"
    Me.Label73.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
    Me.Label73.Tag = ""
    Me.Label73.Text = "Check Date"
    Me.Label73.Top = 0.3333333!
    Me.Label73.Width = 0.75!
    '
    'Label72
    '
    Me.Label72.Height = 0.1666667!
    Me.Label72.HyperLink = Nothing
    Me.Label72.Left = 0.04166667!
    Me.Label72.Name = "Label72"
    Me.Label72.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
    Me.Label72.Tag = ""
    Me.Label72.Text = "Check #"
    Me.Label72.Top = 0.3333333!
    Me.Label72.Width = 0.7916667!
    '
    'Label71
    '
    Me.Label71.Height = 0.1666667!
    Me.Label71.HyperLink = Nothing
    Me.Label71.Left = 1.333333!
    Me.Label71.Name = "Label71"
    Me.Label71.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
    Me.Label71.Tag = ""
    Me.Label71.Text = "Pay To"
    Me.Label71.Top = 0.3333333!
    Me.Label71.Width = 1.666667!
    '
    'Line77
    '
    Me.Line77.Height = 0!
    Me.Line77.Left = 0.04166667!
    Me.Line77.LineWeight = 2.0!
    Me.Line77.Name = "Line77"
    Me.Line77.Tag = ""
    Me.Line77.Top = 0.5!
    Me.Line77.Width = 7.958333!
    Me.Line77.X1 = 0.04166667!
    Me.Line77.X2 = 8.0!
    Me.Line77.Y1 = 0.5!
    Me.Line77.Y2 = 0.5!
    '
    'Text95
    '
    Me.Text95.DataField = "Description"
    Me.Text95.Height = 0.25!
    Me.Text95.Left = 0.04166667!
    Me.Text95.Name = "Text95"
    Me.Text95.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-a" &
    "lign: center"
    Me.Text95.Tag = ""
    Me.Text95.Text = "Description"
    Me.Text95.Top = 0.04166667!
    Me.Text95.Width = 7.958333!
    '
    'BankAccountIDFooter
    '
    Me.BankAccountIDFooter.BackColor = System.Drawing.Color.White
    Me.BankAccountIDFooter.CanGrow = False
    Me.BankAccountIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtReconciledTotal, Me.Label101, Me.txtReconciledNumberOfChecks, Me.Label100, Me.txtBankAccount, Me.txtNonReconciledNumberOfChecks, Me.Label125, Me.txtNonReconciledTotal, Me.Label127, Me.txtBankTotal, Me.Label129, Me.txtNumberOfChecks, Me.Label131})
    Me.BankAccountIDFooter.Height = 0.7916667!
    Me.BankAccountIDFooter.KeepTogether = True
    Me.BankAccountIDFooter.Name = "BankAccountIDFooter"
    '
    'txtReconciledTotal
    '
    Me.txtReconciledTotal.DataField = "ReconciledTotal"
    Me.txtReconciledTotal.Height = 0.2083333!
    Me.txtReconciledTotal.Left = 6.833333!
    Me.txtReconciledTotal.Name = "txtReconciledTotal"
    Me.txtReconciledTotal.OutputFormat = resources.GetString("txtReconciledTotal.OutputFormat")
    Me.txtReconciledTotal.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
    Me.txtReconciledTotal.Tag = ""
    Me.txtReconciledTotal.Text = "ReconciledTotal"
    Me.txtReconciledTotal.Top = 0.04166667!
    Me.txtReconciledTotal.Width = 1.166667!
    '
    'Label101
    '
    Me.Label101.Height = 0.2083333!
    Me.Label101.HyperLink = Nothing
    Me.Label101.Left = 5.333333!
    Me.Label101.Name = "Label101"
    Me.Label101.Style = "color: Black; font-weight: normal; text-align: right"
    Me.Label101.Tag = ""
    Me.Label101.Text = "Reconciled Total:"
    Me.Label101.Top = 0.04166667!
    Me.Label101.Width = 1.458333!
    '
    'txtReconciledNumberOfChecks
    '
    Me.txtReconciledNumberOfChecks.DataField = "ReconciledNumberOfChecks"
    Me.txtReconciledNumberOfChecks.Height = 0.2083333!
    Me.txtReconciledNumberOfChecks.Left = 4.583333!
    Me.txtReconciledNumberOfChecks.Name = "txtReconciledNumberOfChecks"
    Me.txtReconciledNumberOfChecks.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
    Me.txtReconciledNumberOfChecks.Tag = ""
    Me.txtReconciledNumberOfChecks.Text = "ReconciledNumberOfChecks"
    Me.txtReconciledNumberOfChecks.Top = 0.04166667!
    Me.txtReconciledNumberOfChecks.Width = 0.7083333!
    '
    'Label100
    '
    Me.Label100.Height = 0.2083333!
    Me.Label100.HyperLink = Nothing
    Me.Label100.Left = 2.292!
    Me.Label100.Name = "Label100"
    Me.Label100.Style = "color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
    Me.Label100.Tag = ""
    Me.Label100.Text = "Number of Reconciled Checks:"
    Me.Label100.Top = 0.042!
    Me.Label100.Width = 2.25!
    '
    'txtBankAccount
    '
    Me.txtBankAccount.DataField = "Description"
    Me.txtBankAccount.Height = 0.2083333!
    Me.txtBankAccount.Left = 0.042!
    Me.txtBankAccount.Name = "txtBankAccount"
    Me.txtBankAccount.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
    Me.txtBankAccount.Tag = ""
    Me.txtBankAccount.Text = "Description"
    Me.txtBankAccount.Top = 0.042!
    Me.txtBankAccount.Width = 2.208333!
    '
    'txtNonReconciledNumberOfChecks
    '
    Me.txtNonReconciledNumberOfChecks.DataField = "NonReconciledNumberOfChecks"
    Me.txtNonReconciledNumberOfChecks.Height = 0.2083333!
    Me.txtNonReconciledNumberOfChecks.Left = 4.583333!
    Me.txtNonReconciledNumberOfChecks.Name = "txtNonReconciledNumberOfChecks"
    Me.txtNonReconciledNumberOfChecks.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
    Me.txtNonReconciledNumberOfChecks.Tag = ""
    Me.txtNonReconciledNumberOfChecks.Text = "NonReconciledNumberOfChecks"
    Me.txtNonReconciledNumberOfChecks.Top = 0.2916667!
    Me.txtNonReconciledNumberOfChecks.Width = 0.7083333!
    '
    'Label125
    '
    Me.Label125.Height = 0.2083333!
    Me.Label125.HyperLink = Nothing
    Me.Label125.Left = 2.292!
    Me.Label125.Name = "Label125"
    Me.Label125.Style = "color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
    Me.Label125.Tag = ""
    Me.Label125.Text = "Number of Non-Reconciled Checks:"
    Me.Label125.Top = 0.292!
    Me.Label125.Width = 2.25!
    '
    'txtNonReconciledTotal
    '
    Me.txtNonReconciledTotal.DataField = "NonReconciledTotal"
    Me.txtNonReconciledTotal.Height = 0.2083333!
    Me.txtNonReconciledTotal.Left = 6.833333!
    Me.txtNonReconciledTotal.Name = "txtNonReconciledTotal"
    Me.txtNonReconciledTotal.OutputFormat = resources.GetString("txtNonReconciledTotal.OutputFormat")
    Me.txtNonReconciledTotal.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
    Me.txtNonReconciledTotal.Tag = ""
    Me.txtNonReconciledTotal.Text = "NonReconciledTotal"
    Me.txtNonReconciledTotal.Top = 0.2916667!
    Me.txtNonReconciledTotal.Width = 1.166667!
    '
    'Label127
    '
    Me.Label127.Height = 0.2083333!
    Me.Label127.HyperLink = Nothing
    Me.Label127.Left = 5.333333!
    Me.Label127.Name = "Label127"
    Me.Label127.Style = "color: Black; font-weight: normal; text-align: right"
    Me.Label127.Tag = ""
    Me.Label127.Text = "Non-Reconciled Total:"
    Me.Label127.Top = 0.2916667!
    Me.Label127.Width = 1.458333!
    '
    'txtBankTotal
    '
    Me.txtBankTotal.DataField = "=ReconciledTotal+NonReconciledTotal"
    Me.txtBankTotal.Height = 0.2083333!
    Me.txtBankTotal.Left = 6.833333!
    Me.txtBankTotal.Name = "txtBankTotal"
    Me.txtBankTotal.OutputFormat = resources.GetString("txtBankTotal.OutputFormat")
    Me.txtBankTotal.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
    Me.txtBankTotal.Tag = ""
    Me.txtBankTotal.Text = "=[txtReconciledTotal]+[txtNonReconciledTotal]"
    Me.txtBankTotal.Top = 0.5416667!
    Me.txtBankTotal.Width = 1.166667!
    '
    'Label129
    '
    Me.Label129.Height = 0.2083333!
    Me.Label129.HyperLink = Nothing
    Me.Label129.Left = 5.333333!
    Me.Label129.Name = "Label129"
    Me.Label129.Style = "color: Black; font-weight: normal; text-align: right"
    Me.Label129.Tag = ""
    Me.Label129.Text = "Total:"
    Me.Label129.Top = 0.5416667!
    Me.Label129.Width = 1.458333!
    '
    'txtNumberOfChecks
    '
    Me.txtNumberOfChecks.DataField = "=ReconciledNumberOfChecks+NonReconciledNumberOfChecks"
    Me.txtNumberOfChecks.Height = 0.2083333!
    Me.txtNumberOfChecks.Left = 4.583333!
    Me.txtNumberOfChecks.Name = "txtNumberOfChecks"
    Me.txtNumberOfChecks.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
    Me.txtNumberOfChecks.Tag = ""
    Me.txtNumberOfChecks.Text = "=[txtReconciledNumberOfChecks]+[txtNonReconciledNumberOfChecks]"
    Me.txtNumberOfChecks.Top = 0.5416667!
    Me.txtNumberOfChecks.Width = 0.7083333!
    '
    'Label131
    '
    Me.Label131.Height = 0.2083333!
    Me.Label131.HyperLink = Nothing
    Me.Label131.Left = 2.291667!
    Me.Label131.Name = "Label131"
    Me.Label131.Style = "color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
    Me.Label131.Tag = ""
    Me.Label131.Text = "Total Number of Checks:"
    Me.Label131.Top = 0.5416667!
    Me.Label131.Width = 2.25!
    '
    'CheckIDHeader
    '
    Me.CheckIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCheckTotal, Me.txtCheckDate, Me.txtCheckNumber, Me.Text50, Me.txtDescription, Me.Text108, Me.Text119, Me.Text122, Me.txtCheckType, Me.txtVoidDate})
    Me.CheckIDHeader.DataField = "CheckID"
    Me.CheckIDHeader.Height = 0.1667!
    Me.CheckIDHeader.Name = "CheckIDHeader"
    '
    'txtCheckTotal
    '
    Me.txtCheckTotal.DataField = "CheckTotal"
    Me.txtCheckTotal.Height = 0.1666667!
    Me.txtCheckTotal.Left = 6.958333!
    Me.txtCheckTotal.Name = "txtCheckTotal"
    Me.txtCheckTotal.OutputFormat = resources.GetString("txtCheckTotal.OutputFormat")
    Me.txtCheckTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: right"
    Me.txtCheckTotal.Tag = ""
    Me.txtCheckTotal.Text = "CheckTotal"
    Me.txtCheckTotal.Top = 0!
    Me.txtCheckTotal.Width = 1.041667!
    '
    'txtCheckDate
    '
    Me.txtCheckDate.DataField = "CheckDate"
    Me.txtCheckDate.Height = 0.1666667!
    Me.txtCheckDate.Left = 3.5!
    Me.txtCheckDate.Name = "txtCheckDate"
    Me.txtCheckDate.OutputFormat = resources.GetString("txtCheckDate.OutputFormat")
    Me.txtCheckDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left"
    Me.txtCheckDate.Tag = ""
    Me.txtCheckDate.Text = "CheckDate"
    Me.txtCheckDate.Top = 0!
    Me.txtCheckDate.Width = 0.75!
    '
    'txtCheckNumber
    '
    Me.txtCheckNumber.DataField = "CheckNumber"
    Me.txtCheckNumber.Height = 0.1666667!
    Me.txtCheckNumber.Left = 0.04166668!
    Me.txtCheckNumber.Name = "txtCheckNumber"
    Me.txtCheckNumber.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left"
    Me.txtCheckNumber.Tag = ""
    Me.txtCheckNumber.Text = "CheckNumber"
    Me.txtCheckNumber.Top = 0!
    Me.txtCheckNumber.Width = 0.84375!
    '
    'Text50
    '
    Me.Text50.DataField = "CheckPrintedDate"
    Me.Text50.Height = 0.1666667!
    Me.Text50.Left = 4.291667!
    Me.Text50.Name = "Text50"
    Me.Text50.OutputFormat = resources.GetString("Text50.OutputFormat")
    Me.Text50.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left"
    Me.Text50.Tag = ""
    Me.Text50.Text = "CheckPrintedDate"
    Me.Text50.Top = 0!
    Me.Text50.Width = 0.9166667!
    '
    'txtDescription
    '
    Me.txtDescription.DataField = "PayToName"
    Me.txtDescription.Height = 0.1666667!
    Me.txtDescription.Left = 1.333333!
    Me.txtDescription.Name = "txtDescription"
    Me.txtDescription.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left"
    Me.txtDescription.Tag = ""
    Me.txtDescription.Text = "=Trim([PayToName])"
    Me.txtDescription.Top = 0!
    Me.txtDescription.Width = 1.666667!
    '
    'Text108
    '
    Me.Text108.DataField = "Payee"
    Me.Text108.Height = 0.1666667!
    Me.Text108.Left = 3.041667!
    Me.Text108.Name = "Text108"
    Me.Text108.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left"
    Me.Text108.Tag = ""
    Me.Text108.Text = "Payee"
    Me.Text108.Top = 0!
    Me.Text108.Width = 0.4166667!
    '
    'Text119
    '
    Me.Text119.DataField = "Void"
    Me.Text119.Height = 0.1666667!
    Me.Text119.Left = 5.25!
    Me.Text119.Name = "Text119"
    Me.Text119.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left"
    Me.Text119.Tag = ""
    Me.Text119.Text = "Void"
    Me.Text119.Top = 0!
    Me.Text119.Width = 0.3333333!
    '
    'Text122
    '
    Me.Text122.DataField = "Reconciled"
    Me.Text122.Height = 0.1666667!
    Me.Text122.Left = 6.416667!
    Me.Text122.Name = "Text122"
    Me.Text122.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left"
    Me.Text122.Tag = ""
    Me.Text122.Text = "Reconciled"
    Me.Text122.Top = 0!
    Me.Text122.Width = 0.5!
    '
    'txtCheckType
    '
    Me.txtCheckType.DataField = "CheckType"
    Me.txtCheckType.Height = 0.1666667!
    Me.txtCheckType.Left = 0.9270833!
    Me.txtCheckType.Name = "txtCheckType"
    Me.txtCheckType.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left"
    Me.txtCheckType.Tag = ""
    Me.txtCheckType.Text = "CheckType"
    Me.txtCheckType.Top = 0!
    Me.txtCheckType.Width = 0.375!
    '
    'txtVoidDate
    '
    Me.txtVoidDate.DataField = "VoidDate"
    Me.txtVoidDate.Height = 0.1666667!
    Me.txtVoidDate.Left = 5.625!
    Me.txtVoidDate.Name = "txtVoidDate"
    Me.txtVoidDate.OutputFormat = resources.GetString("txtVoidDate.OutputFormat")
    Me.txtVoidDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left"
    Me.txtVoidDate.Tag = ""
    Me.txtVoidDate.Text = "VoidDate"
    Me.txtVoidDate.Top = 0!
    Me.txtVoidDate.Width = 0.75!
    '
    'CheckIDFooter
    '
    Me.CheckIDFooter.Height = 0!
    Me.CheckIDFooter.Name = "CheckIDFooter"
    '
    'Line1
    '
    Me.Line1.Height = 0!
    Me.Line1.Left = 0.0417!
    Me.Line1.LineWeight = 2.0!
    Me.Line1.Name = "Line1"
    Me.Line1.Top = 0.0417!
    Me.Line1.Width = 7.9583!
    Me.Line1.X1 = 0.0417!
    Me.Line1.X2 = 8.0!
    Me.Line1.Y1 = 0.0417!
    Me.Line1.Y2 = 0.0417!
    '
    'CheckDetailHeader
    '
    Me.CheckDetailHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label82, Me.Label83, Me.Label84, Me.Label85, Me.Label86, Me.Label87, Me.Label88, Me.Label89, Me.Label90, Me.Label109, Me.Label110})
    Me.CheckDetailHeader.Height = 0.1667!
    Me.CheckDetailHeader.Name = "CheckDetailHeader"
    '
    'Label82
    '
    Me.Label82.Height = 0.1666667!
    Me.Label82.HyperLink = Nothing
    Me.Label82.Left = 0.9583333!
    Me.Label82.Name = "Label82"
    Me.Label82.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
    Me.Label82.Tag = ""
    Me.Label82.Text = "Prog. Name"
    Me.Label82.Top = 0!
    Me.Label82.Width = 0.875!
    '
    'Label83
    '
    Me.Label83.Height = 0.1666667!
    Me.Label83.HyperLink = Nothing
    Me.Label83.Left = 1.875!
    Me.Label83.Name = "Label83"
    Me.Label83.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
    Me.Label83.Tag = ""
    Me.Label83.Text = "Child Name"
    Me.Label83.Top = 0!
    Me.Label83.Width = 0.625!
    '
    'Label84
    '
    Me.Label84.Height = 0.1666667!
    Me.Label84.HyperLink = Nothing
    Me.Label84.Left = 3.458333!
    Me.Label84.Name = "Label84"
    Me.Label84.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
    Me.Label84.Tag = ""
    Me.Label84.Text = "Start Date"
    Me.Label84.Top = 0!
    Me.Label84.Width = 0.625!
    '
    'Label85
    '
    Me.Label85.Height = 0.1666667!
    Me.Label85.HyperLink = Nothing
    Me.Label85.Left = 4.125!
    Me.Label85.Name = "Label85"
    Me.Label85.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
    Me.Label85.Tag = ""
    Me.Label85.Text = "Stop Date"
    Me.Label85.Top = 0!
    Me.Label85.Width = 0.625!
    '
    'Label86
    '
    Me.Label86.Height = 0.1666667!
    Me.Label86.HyperLink = Nothing
    Me.Label86.Left = 4.833333!
    Me.Label86.Name = "Label86"
    Me.Label86.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
    Me.Label86.Tag = ""
    Me.Label86.Text = "Units"
    Me.Label86.Top = 0!
    Me.Label86.Width = 0.625!
    '
    'Label87
    '
    Me.Label87.Height = 0.1666667!
    Me.Label87.HyperLink = Nothing
    Me.Label87.Left = 5.416667!
    Me.Label87.Name = "Label87"
    Me.Label87.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
    Me.Label87.Tag = ""
    Me.Label87.Text = "Rate"
    Me.Label87.Top = 0!
    Me.Label87.Width = 0.5416667!
    '
    'Label88
    '
    Me.Label88.Height = 0.1666667!
    Me.Label88.HyperLink = Nothing
    Me.Label88.Left = 6.083333!
    Me.Label88.Name = "Label88"
    Me.Label88.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
    Me.Label88.Tag = ""
    Me.Label88.Text = "Rate Type"
    Me.Label88.Top = 0!
    Me.Label88.Width = 0.625!
    '
    'Label89
    '
    Me.Label89.Height = 0.1666667!
    Me.Label89.HyperLink = Nothing
    Me.Label89.Left = 6.708333!
    Me.Label89.Name = "Label89"
    Me.Label89.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
    Me.Label89.Tag = ""
    Me.Label89.Text = "Total"
    Me.Label89.Top = 0!
    Me.Label89.Width = 0.625!
    '
    'Label90
    '
    Me.Label90.Height = 0.1666667!
    Me.Label90.HyperLink = Nothing
    Me.Label90.Left = 7.375!
    Me.Label90.Name = "Label90"
    Me.Label90.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
    Me.Label90.Tag = ""
    Me.Label90.Text = "Care Time"
    Me.Label90.Top = 0!
    Me.Label90.Width = 0.625!
    '
    'Label109
    '
    Me.Label109.Height = 0.1666667!
    Me.Label109.HyperLink = Nothing
    Me.Label109.Left = 0.04166668!
    Me.Label109.Name = "Label109"
    Me.Label109.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
    Me.Label109.Tag = ""
    Me.Label109.Text = "Batch"
    Me.Label109.Top = 0!
    Me.Label109.Width = 0.3333333!
    '
    'Label110
    '
    Me.Label110.Height = 0.1666667!
    Me.Label110.HyperLink = Nothing
    Me.Label110.Left = 0.4166667!
    Me.Label110.Name = "Label110"
    Me.Label110.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
    Me.Label110.Tag = ""
    Me.Label110.Text = "Voucher"
    Me.Label110.Top = 0!
    Me.Label110.Width = 0.5!
    '
    'CheckDetailFooter
    '
    Me.CheckDetailFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1})
    Me.CheckDetailFooter.Height = 0.0833!
    Me.CheckDetailFooter.Name = "CheckDetailFooter"
    '
    'BankAccountIDHeader_QUADELIO
    '
    Me.BankAccountIDHeader_QUADELIO.DataField = "BankAccountID"
    Me.BankAccountIDHeader_QUADELIO.Height = 0!
    Me.BankAccountIDHeader_QUADELIO.Name = "BankAccountIDHeader_QUADELIO"
    '
    'BankAccountIDFooter_QUADELIO
    '
    Me.BankAccountIDFooter_QUADELIO.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.Label1, Me.TextBox2, Me.Label2, Me.TextBox3, Me.TextBox4, Me.Label3, Me.TextBox5, Me.Label4, Me.TextBox6, Me.Label5, Me.TextBox7, Me.Label6, Me.Text157, Me.Label158})
    Me.BankAccountIDFooter_QUADELIO.Height = 1.0417!
    Me.BankAccountIDFooter_QUADELIO.KeepTogether = True
    Me.BankAccountIDFooter_QUADELIO.Name = "BankAccountIDFooter_QUADELIO"
    Me.BankAccountIDFooter_QUADELIO.Visible = False
    '
    'TextBox1
    '
    Me.TextBox1.DataField = "ReconciledTotal"
    Me.TextBox1.Height = 0.2083333!
    Me.TextBox1.Left = 6.833333!
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
    Me.TextBox1.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
    Me.TextBox1.Tag = ""
    Me.TextBox1.Text = "ReconciledTotal"
    Me.TextBox1.Top = 0.04166668!
    Me.TextBox1.Width = 1.166667!
    '
    'Label1
    '
    Me.Label1.Height = 0.2083333!
    Me.Label1.HyperLink = Nothing
    Me.Label1.Left = 5.333333!
    Me.Label1.Name = "Label1"
    Me.Label1.Style = "color: Black; font-weight: normal; text-align: right"
    Me.Label1.Tag = ""
    Me.Label1.Text = "Reconciled Total:"
    Me.Label1.Top = 0.04166668!
    Me.Label1.Width = 1.458333!
    '
    'TextBox2
    '
    Me.TextBox2.DataField = "ReconciledNumberOfChecks"
    Me.TextBox2.Height = 0.2083333!
    Me.TextBox2.Left = 4.583333!
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
    Me.TextBox2.Tag = ""
    Me.TextBox2.Text = "ReconciledNumberOfChecks"
    Me.TextBox2.Top = 0.04166668!
    Me.TextBox2.Width = 0.7083333!
    '
    'Label2
    '
    Me.Label2.Height = 0.2083333!
    Me.Label2.HyperLink = Nothing
    Me.Label2.Left = 2.291667!
    Me.Label2.Name = "Label2"
    Me.Label2.Style = "color: Black; font-weight: normal; text-align: right"
    Me.Label2.Tag = ""
    Me.Label2.Text = "Number of Reconciled Checks:"
    Me.Label2.Top = 0.04166668!
    Me.Label2.Width = 2.25!
    '
    'TextBox3
    '
    Me.TextBox3.DataField = "Description"
    Me.TextBox3.Height = 0.2083333!
    Me.TextBox3.Left = 0.04166668!
    Me.TextBox3.Name = "TextBox3"
    Me.TextBox3.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
    Me.TextBox3.Tag = ""
    Me.TextBox3.Text = "Description"
    Me.TextBox3.Top = 0.04166668!
    Me.TextBox3.Width = 2.208333!
    '
    'TextBox4
    '
    Me.TextBox4.DataField = "NonReconciledNumberOfChecks"
    Me.TextBox4.Height = 0.2083333!
    Me.TextBox4.Left = 4.583333!
    Me.TextBox4.Name = "TextBox4"
    Me.TextBox4.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
    Me.TextBox4.Tag = ""
    Me.TextBox4.Text = "NonReconciledNumberOfChecks"
    Me.TextBox4.Top = 0.2916667!
    Me.TextBox4.Width = 0.7083333!
    '
    'Label3
    '
    Me.Label3.Height = 0.2083333!
    Me.Label3.HyperLink = Nothing
    Me.Label3.Left = 2.291667!
    Me.Label3.Name = "Label3"
    Me.Label3.Style = "color: Black; font-weight: normal; text-align: right"
    Me.Label3.Tag = ""
    Me.Label3.Text = "Number of Non-Reconciled Checks:"
    Me.Label3.Top = 0.2916667!
    Me.Label3.Width = 2.25!
    '
    'TextBox5
    '
    Me.TextBox5.DataField = "NonReconciledTotal"
    Me.TextBox5.Height = 0.2083333!
    Me.TextBox5.Left = 6.833333!
    Me.TextBox5.Name = "TextBox5"
    Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
    Me.TextBox5.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
    Me.TextBox5.Tag = ""
    Me.TextBox5.Text = "NonReconciledTotal"
    Me.TextBox5.Top = 0.2916667!
    Me.TextBox5.Width = 1.166667!
    '
    'Label4
    '
    Me.Label4.Height = 0.2083333!
    Me.Label4.HyperLink = Nothing
    Me.Label4.Left = 5.333333!
    Me.Label4.Name = "Label4"
    Me.Label4.Style = "color: Black; font-weight: normal; text-align: right"
    Me.Label4.Tag = ""
    Me.Label4.Text = "Non-Reconciled Total:"
    Me.Label4.Top = 0.2916667!
    Me.Label4.Width = 1.458333!
    '
    'TextBox6
    '
    Me.TextBox6.DataField = "=ReconciledTotal+NonReconciledTotal"
    Me.TextBox6.Height = 0.2083333!
    Me.TextBox6.Left = 6.833333!
    Me.TextBox6.Name = "TextBox6"
    Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
    Me.TextBox6.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
    Me.TextBox6.Tag = ""
    Me.TextBox6.Text = "=[txtReconciledTotal]+[txtNonReconciledTotal]"
    Me.TextBox6.Top = 0.7916667!
    Me.TextBox6.Width = 1.166667!
    '
    'Label5
    '
    Me.Label5.Height = 0.2083333!
    Me.Label5.HyperLink = Nothing
    Me.Label5.Left = 5.333333!
    Me.Label5.Name = "Label5"
    Me.Label5.Style = "color: Black; font-weight: normal; text-align: right"
    Me.Label5.Tag = ""
    Me.Label5.Text = "Current Balance:"
    Me.Label5.Top = 0.7916667!
    Me.Label5.Width = 1.458333!
    '
    'TextBox7
    '
    Me.TextBox7.DataField = "=ReconciledNumberOfChecks+NonReconciledNumberOfChecks"
    Me.TextBox7.Height = 0.2083333!
    Me.TextBox7.Left = 4.583333!
    Me.TextBox7.Name = "TextBox7"
    Me.TextBox7.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
    Me.TextBox7.Tag = ""
    Me.TextBox7.Text = "=[txtReconciledNumberOfChecks]+[txtNonReconciledNumberOfChecks]"
    Me.TextBox7.Top = 0.5416667!
    Me.TextBox7.Width = 0.7083333!
    '
    'Label6
    '
    Me.Label6.Height = 0.2083333!
    Me.Label6.HyperLink = Nothing
    Me.Label6.Left = 2.291667!
    Me.Label6.Name = "Label6"
    Me.Label6.Style = "color: Black; font-weight: normal; text-align: right"
    Me.Label6.Tag = ""
    Me.Label6.Text = "Total Number of Checks:"
    Me.Label6.Top = 0.5416667!
    Me.Label6.Width = 2.25!
    '
    'Text157
    '
    Me.Text157.DataField = "VoidedTotal"
    Me.Text157.Height = 0.2083333!
    Me.Text157.Left = 6.833333!
    Me.Text157.Name = "Text157"
    Me.Text157.OutputFormat = resources.GetString("Text157.OutputFormat")
    Me.Text157.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
    Me.Text157.Tag = ""
    Me.Text157.Text = "VoidedTotal"
    Me.Text157.Top = 0.5416667!
    Me.Text157.Width = 1.166667!
    '
    'Label158
    '
    Me.Label158.Height = 0.2083333!
    Me.Label158.HyperLink = Nothing
    Me.Label158.Left = 5.333333!
    Me.Label158.Name = "Label158"
    Me.Label158.Style = "color: Black; font-weight: normal; text-align: right"
    Me.Label158.Tag = ""
    Me.Label158.Text = "Voided Total:"
    Me.Label158.Top = 0.5416667!
    Me.Label158.Width = 1.458333!
    '
    'Label15
    '
    Me.Label15.Height = 0.1506584!
    Me.Label15.HyperLink = Nothing
    Me.Label15.Left = 3.34895!
    Me.Label15.Name = "Label15"
    Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: nor" &
    "mal; text-align: center"
    Me.Label15.Text = "CARE"
    Me.Label15.Top = 0.02883745!
    Me.Label15.Width = 1.3021!
    '
    'CheckRegisterReport
    '
    Me.MasterReport = False
    OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports2000.mdb"
    OleDBDataSource1.SQL = "Select * from [qrptCheckRegister]"
    Me.DataSource = OleDBDataSource1
    Me.PageSettings.Margins.Bottom = 0.25!
    Me.PageSettings.Margins.Left = 0.25!
    Me.PageSettings.Margins.Right = 0.25!
    Me.PageSettings.Margins.Top = 0.25!
    Me.PageSettings.PaperHeight = 11.0!
    Me.PageSettings.PaperWidth = 8.5!
    Me.PrintWidth = 8.0!
    Me.Script = resources.GetString("$this.Script")
    Me.Sections.Add(Me.ReportHeader)
    Me.Sections.Add(Me.PageHeader)
    Me.Sections.Add(Me.BankAccountIDHeader)
    Me.Sections.Add(Me.BankAccountIDHeader_QUADELIO)
    Me.Sections.Add(Me.CheckIDHeader)
    Me.Sections.Add(Me.CheckDetailHeader)
    Me.Sections.Add(Me.Detail)
    Me.Sections.Add(Me.CheckDetailFooter)
    Me.Sections.Add(Me.CheckIDFooter)
    Me.Sections.Add(Me.BankAccountIDFooter_QUADELIO)
    Me.Sections.Add(Me.BankAccountIDFooter)
    Me.Sections.Add(Me.PageFooter)
    Me.Sections.Add(Me.ReportFooter)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
                ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
    CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.StartDate, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.StopDate, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Units, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Rate, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text14, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text35, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text36, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text111, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text112, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label155, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label153, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text95, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtReconciledTotal, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtReconciledNumberOfChecks, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtBankAccount, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtNonReconciledNumberOfChecks, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtNonReconciledTotal, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtBankTotal, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label129, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtNumberOfChecks, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCheckTotal, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCheckDate, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCheckNumber, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text50, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text108, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text119, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text122, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCheckType, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtVoidDate, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text157, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
  Friend WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents txtProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents StartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents StopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Units As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Rate As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Text35 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text36 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text111 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text112 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
  Friend WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Line79 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line80 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
  Private WithEvents BankAccountIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Friend WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label75 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Line77 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Text95 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label120 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label121 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label153 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label155 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents BankAccountIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Friend WithEvents txtReconciledTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label101 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents txtReconciledNumberOfChecks As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents txtBankAccount As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents txtNonReconciledNumberOfChecks As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents txtNonReconciledTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents txtBankTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label129 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents txtNumberOfChecks As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label131 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents CheckIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents CheckIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents CheckDetailHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents CheckDetailFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label88 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label109 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label110 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents txtCheckTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtCheckDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtCheckNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Text50 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Text108 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Text119 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Text122 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtCheckType As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtVoidDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents BankAccountIDHeader_QUADELIO As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents BankAccountIDFooter_QUADELIO As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Text157 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label158 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
  Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
  Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

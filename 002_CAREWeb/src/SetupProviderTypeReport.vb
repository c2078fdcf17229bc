''' <summary>
''' The designer regenerates InitializeComponent, so layout edits made there by hand can be
''' overwritten.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class SetupProviderTypeReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' InitializeComponent must run after the base constructor, before the report is run.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the ActiveReports Designer.
        InitializeComponent()
    End Sub

    'ActiveReports overrides the Dispose method to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' No field in this class is disposed here; the disposing flag is passed unchanged to the
        ' base report.
        MyBase.Dispose(disposing)
    End Sub
  ''' <summary>
  ''' PageHeader is 0.958 inch tall: the 24pt title, two 2-point blue rules at 0.417 and 0.458 inch,
  ''' the Code, Description and Exempt headings at 0.625 inch, and a 1-point rule at 0.917 inch.
  ''' </summary>
  Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
  ''' <summary>
  ''' Detail1 cannot grow, so each row stays 0.25 inch and long descriptions are clipped rather than
  ''' wrapped.
  ''' </summary>
  Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
  ''' <summary>
  ''' PageFooter, 0.292 inch tall, draws a hairline on its top edge with the run time at left, CARE
  ''' near the middle and the right-aligned page count.
  ''' </summary>
  Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SetupProviderTypeReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Text2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.lblID, Me.Line7, Me.Line8, Me.Line9, Me.Label7, Me.Label9})
        Me.PageHeader.Height = 0.9583333!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4270833!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "color: #004080; font-size: 24pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Provider Type Listing"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 4.0!
        '
        'lblID
        '
        Me.lblID.Height = 0.2395833!
        Me.lblID.HyperLink = Nothing
        Me.lblID.Left = 0!
        Me.lblID.Name = "lblID"
        Me.lblID.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblID.Tag = ""
        Me.lblID.Text = "Code"
        Me.lblID.Top = 0.625!
        Me.lblID.Width = 0.7083333!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 0!
        Me.Line7.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.4166667!
        Me.Line7.Width = 7.5!
        Me.Line7.X1 = 0!
        Me.Line7.X2 = 7.5!
        Me.Line7.Y1 = 0.4166667!
        Me.Line7.Y2 = 0.4166667!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 0!
        Me.Line8.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line8.LineWeight = 2.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 0.4583333!
        Me.Line8.Width = 7.5!
        Me.Line8.X1 = 0!
        Me.Line8.X2 = 7.5!
        Me.Line8.Y1 = 0.4583333!
        Me.Line8.Y2 = 0.4583333!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 0!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 0.9166667!
        Me.Line9.Width = 7.5!
        Me.Line9.X1 = 0!
        Me.Line9.X2 = 7.5!
        Me.Line9.Y1 = 0.9166667!
        Me.Line9.Y2 = 0.9166667!
        '
        'Label7
        '
        Me.Label7.Height = 0.2291667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.75!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Description"
        Me.Label7.Top = 0.625!
        Me.Label7.Width = 2.083333!
        '
        'Label9
        '
        Me.Label9.Height = 0.2395833!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.0!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Exempt"
        Me.Label9.Top = 0.625!
        Me.Label9.Width = 0.7083333!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text2, Me.Text8, Me.Text10})
        Me.Detail1.Height = 0.25!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Text2
        '
        Me.Text2.DataField = "ProviderTypeCode"
        Me.Text2.Height = 0.1666667!
        Me.Text2.Left = 0.04166667!
        Me.Text2.Name = "Text2"
        Me.Text2.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; te" &
    "xt-align: left"
        Me.Text2.Tag = ""
        Me.Text2.Text = "ProviderTypeCode"
        Me.Text2.Top = 0.04166667!
        Me.Text2.Width = 0.7083333!
        '
        'Text8
        '
        Me.Text8.DataField = "ProviderType"
        Me.Text8.Height = 0.1666667!
        Me.Text8.Left = 0.7916667!
        Me.Text8.Name = "Text8"
        Me.Text8.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; te" &
    "xt-align: left"
        Me.Text8.Tag = ""
        Me.Text8.Text = "ProviderType"
        Me.Text8.Top = 0.04166667!
        Me.Text8.Width = 4.166667!
        '
        'Text10
        '
        Me.Text10.DataField = "Exempt"
        Me.Text10.Height = 0.1666667!
        Me.Text10.Left = 5.041667!
        Me.Text10.Name = "Text10"
        Me.Text10.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; te" &
    "xt-align: left"
        Me.Text10.Tag = ""
        Me.Text10.Text = "Exempt"
        Me.Text10.Top = 0.04166667!
        Me.Text10.Width = 1.125!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line16, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Height = 0.292!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 0!
        Me.Line16.LineWeight = 0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0!
        Me.Line16.Width = 7.5!
        Me.Line16.X1 = 0!
        Me.Line16.X2 = 7.5!
        Me.Line16.Y1 = 0!
        Me.Line16.Y2 = 0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.042!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal"
        Me.ReportInfo1.Top = 0.09200001!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.958!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.04816666!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.413708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; " &
    "font-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.04183333!
        Me.Label119.Width = 0.7565833!
        '
        'SetupProviderTypeReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepor" &
    "t2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qlkpProviderType]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "Option Explicit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "Private Sub Report_Close()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "    DoCmd.Restore" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "End Sub" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "Private Sub Report_Open(Cancel As Integer)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "    DoCmd.Maximize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "End Su*/"
    Me.Sections.Add(Me.PageHeader)
    Me.Sections.Add(Me.Detail1)
    Me.Sections.Add(Me.PageFooter)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: " &
            "10pt; color: Black; ddo-char-set: 204", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading" &
            "2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
    CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblID, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text8, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text10, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
  ''' <summary>
  ''' Their DataField names must match columns returned by the report query.
  ''' </summary>
  Friend WithEvents Text2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  ''' <summary>
  ''' Text8 runs from 0.79 to 4.96 inch, just short of Text10 at 5.04 inch, so widening it would
  ''' overlap the Exempt column.
  ''' </summary>
  Friend WithEvents Text8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents lblID As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
  ''' <summary>
  ''' RunDateTime is shown with unpadded month and day and a 12-hour clock.
  ''' </summary>
  Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
  Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
  Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

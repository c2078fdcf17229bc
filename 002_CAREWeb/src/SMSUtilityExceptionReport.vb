' Lists every row returned by an OLE DB query against qrptSMSUtilityException as a paged report.
' The layout is built entirely in InitializeComponent. Sections print in the order they are added:
' an empty report header, a page header with the title and column captions, one detail line per
' row, a page footer, and a report footer that shows the TotalSent value once.
Option Explicit On

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Data

''' <summary>
''' Section report whose layout and data binding are all set in InitializeComponent. The text box
''' DataField values (ID, Name, Number, Date, Message, UserName, TotalSent) must match column names
''' returned by the data source query.
''' </summary>
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class SMSUtilityExceptionReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' InitializeComponent sets the data source, so any change to DataSource has to come after this
    ''' call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Adds nothing to the base report's disposal, so anything this class later allocates itself
    ''' must be released here before the base call.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE:  The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim oledbDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SMSUtilityExceptionReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblFamID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblUserName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtUserName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUserName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUserName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line19, Me.Line20, Me.lblFamID, Me.Line18, Me.Label25, Me.Label34, Me.Line1, Me.Label1, Me.Label2, Me.lblUserName})
        Me.PageHeader.Height = 0.9472499!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4270833!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "SMS Log Report"
        Me.lblTitle.Top = 0.0!
        Me.lblTitle.Width = 5.792!
        '
        'Line19
        '
        Me.Line19.Height = 0.0!
        Me.Line19.Left = 0.0!
        Me.Line19.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0.4583333!
        Me.Line19.Width = 7.958333!
        Me.Line19.X1 = 0.0!
        Me.Line19.X2 = 7.958333!
        Me.Line19.Y1 = 0.4583333!
        Me.Line19.Y2 = 0.4583333!
        '
        'Line20
        '
        Me.Line20.Height = 0.0!
        Me.Line20.Left = 0.0!
        Me.Line20.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 0.5!
        Me.Line20.Width = 7.958333!
        Me.Line20.X1 = 0.0!
        Me.Line20.X2 = 7.958333!
        Me.Line20.Y1 = 0.5!
        Me.Line20.Y2 = 0.5!
        '
        'lblFamID
        '
        Me.lblFamID.Height = 0.2083333!
        Me.lblFamID.HyperLink = Nothing
        Me.lblFamID.Left = 0.0003333688!
        Me.lblFamID.Name = "lblFamID"
        Me.lblFamID.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.lblFamID.Tag = "DetachedLabel"
        Me.lblFamID.Text = "ID"
        Me.lblFamID.Top = 0.583!
        Me.lblFamID.Width = 1.051667!
        '
        'Line18
        '
        Me.Line18.Height = 0.0!
        Me.Line18.Left = 0.0!
        Me.Line18.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 0.854!
        Me.Line18.Width = 7.958333!
        Me.Line18.X1 = 0.0!
        Me.Line18.X2 = 7.958333!
        Me.Line18.Y1 = 0.854!
        Me.Line18.Y2 = 0.854!
        '
        'Label25
        '
        Me.Label25.Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 1.135!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label25.Tag = "DetachedLabel"
        Me.Label25.Text = "NAME"
        Me.Label25.Top = 0.583!
        Me.Label25.Width = 1.886!
        '
        'Label34
        '
        Me.Label34.Height = 0.2083333!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 3.167!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label34.Tag = "DetachedLabel"
        Me.Label34.Text = "NUMBER"
        Me.Label34.Top = 0.583!
        Me.Label34.Width = 1.055!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.02100015!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.456597!
        Me.Line1.Width = 7.958333!
        Me.Line1.X1 = 0.02100015!
        Me.Line1.X2 = 7.979334!
        Me.Line1.Y1 = 0.456597!
        Me.Line1.Y2 = 0.456597!
        '
        'Label1
        '
        Me.Label1.Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.292!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label1.Tag = "DetachedLabel"
        Me.Label1.Text = "MESSAGE"
        Me.Label1.Top = 0.583!
        Me.Label1.Width = 1.510001!
        '
        'Label2
        '
        Me.Label2.Height = 0.2083333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.237!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label2.Tag = "DetachedLabel"
        Me.Label2.Text = "DATE"
        Me.Label2.Top = 0.583!
        Me.Label2.Width = 1.055!
        '
        'lblUserName
        '
        Me.lblUserName.Height = 0.2083333!
        Me.lblUserName.HyperLink = Nothing
        Me.lblUserName.Left = 6.87!
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.lblUserName.Tag = "DetachedLabel"
        Me.lblUserName.Text = "USER"
        Me.lblUserName.Top = 0.583!
        Me.lblUserName.Width = 1.047!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderID, Me.Text31, Me.txtNumber, Me.TextBox1, Me.TextBox2, Me.txtUserName})
        Me.Detail1.Height = 0.2291666!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ID"
        Me.txtProviderID.Height = 0.1666667!
        Me.txtProviderID.Left = 0.0!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.OutputFormat = resources.GetString("txtProviderID.OutputFormat")
        Me.txtProviderID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = " ID"
        Me.txtProviderID.Top = 0.0!
        Me.txtProviderID.Width = 1.0!
        '
        'Text31
        '
        Me.Text31.DataField = "Name"
        Me.Text31.Height = 0.167!
        Me.Text31.Left = 1.135!
        Me.Text31.Name = "Text31"
        Me.Text31.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "0pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text31.Tag = ""
        Me.Text31.Text = "Name"
        Me.Text31.Top = 0.0!
        Me.Text31.Width = 1.886!
        '
        'txtNumber
        '
        Me.txtNumber.DataField = "Number"
        Me.txtNumber.Height = 0.1666667!
        Me.txtNumber.Left = 3.167!
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "0pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtNumber.Tag = ""
        Me.txtNumber.Text = "Number"
        Me.txtNumber.Top = 0.0!
        Me.txtNumber.Width = 1.055!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "Message"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 5.292!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "0pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Message"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 1.510001!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "Date"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 4.222!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "0pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Date"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 1.055!
        '
        'txtUserName
        '
        Me.txtUserName.DataField = "UserName"
        Me.txtUserName.Height = 0.1666667!
        Me.txtUserName.Left = 6.87!
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "0pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtUserName.Tag = ""
        Me.txtUserName.Text = "UserName"
        Me.txtUserName.Top = 0.0!
        Me.txtUserName.Width = 1.047!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Height = 0.5!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.156!
        Me.Line32.Width = 8.0!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 8.0!
        Me.Line32.Y1 = 0.156!
        Me.Line32.Y2 = 0.156!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 9.536743E-07!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.206!
        Me.ReportInfo1.Width = 2.426999!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.792!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.206!
        Me.ReportInfo2.Width = 3.125!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.621708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.1976667!
        Me.Label119.Width = 0.7565833!
        '
        'Label4
        '
        Me.Label4.Height = 0.2083333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.419!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label4.Tag = "DetachedLabel"
        Me.Label4.Text = "Total Messages:"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 2.424001!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "TotalSent"
        Me.TextBox4.Height = 0.208!
        Me.TextBox4.Left = 6.911!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "0pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "TotalSent"
        Me.TextBox4.Top = 0.0!
        Me.TextBox4.Width = 1.047!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0.0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.TextBox4})
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'SMSUtilityExceptionReport
        '
        Me.MasterReport = False
        oledbDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREREP" &
    "ORTS2000 (5.18.1).mdb"
        oledbDataSource1.SQL = "Select * from [qrptSMSUtilityException]"
        Me.DataSource = oledbDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.067501!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUserName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUserName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Repeats at the top of every page. Its caption labels sit at Top 0.583, and their Left and
    ''' Width mirror the detail boxes; for example, NUMBER at Left 3.167, Width 1.055 matches
    ''' txtNumber.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' Prints once per data row. Its text boxes share Left and Width with the page-header labels so
    ''' columns line up, so move both together.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' ReportInfo2's "Page {PageNumber} of {PageCount}" needs the total page count, which is known
    ''' only once every page has been laid out.
    ''' </summary>
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents Text31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lblFamID As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Bound to the ID column at 8pt, smaller than the 10pt used by the other detail boxes. Its
    ''' OutputFormat comes from the resource file.
    ''' </summary>
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Shows the Date column. Its display format is read from the resource file, so changing how
    ''' dates appear means editing that resource, not this code.
    ''' </summary>
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblUserName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtUserName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Right-aligned and ending at 4.419 + 2.424 = 6.843, just left of TextBox4 at 6.911, so the
    ''' caption reads straight into the total.
    ''' </summary>
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Sits in the report footer, so it prints once, after the last detail row.
    ''' </summary>
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Has a height of 0, so it takes no space on the page, but it stays in Sections ahead of the
    ''' page header.
    ''' </summary>
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    ''' <summary>
    ''' Holds only Label4 and TextBox4.
    ''' </summary>
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter

    ''' <summary>
    ''' Raised once when the report starts running, before any section prints. The empty body means
    ''' handling it changes nothing.
    ''' </summary>
    Private Sub SMSUtilityExceptionReport_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart

    End Sub
End Class

''' <summary>
''' Lays out a printable list of specialists, one row per record from the qrptSpecialist query read
''' through an OLE DB source, on 8.5 by 11 inch paper with a 7.5 inch print width. Sections print in
''' the order they are added: a title block printed once, column headings repeated on each page,
''' fixed-height detail rows, and a page footer with run time and page numbers. The constructor must
''' run InitializeComponent before the report is run, since that is where controls, sections and the
''' data source are attached.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class SetupSpecialistReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Without this call the report has no sections, no data source and no bound fields.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Adds nothing beyond the base disposal.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' With CanGrow off, every row is exactly 0.25 inch tall, and a value wider than its column is
    ''' cut off rather than wrapped.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' Holds a thin top rule, the run time on the left, "CARE" in the middle and "Page N of M" on
    ''' the right.
    ''' </summary>
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SetupSpecialistReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.SpecialistID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FirstName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AgencyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtWorkerNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpecialistID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirstName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWorkerNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7})
        Me.PageHeader.Height = 0.5417!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.4167!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "2pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Specialist ID"
        Me.Label1.Top = 0.0417!
        Me.Label1.Width = 0.875!
        '
        'Label3
        '
        Me.Label3.Height = 0.4167!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.875!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "2pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = vbCrLf & "Name"
        Me.Label3.Top = 0.0417!
        Me.Label3.Width = 2.375!
        '
        'Label4
        '
        Me.Label4.Height = 0.4167!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.25!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "2pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Agency Name"
        Me.Label4.Top = 0.0417!
        Me.Label4.Width = 1.9167!
        '
        'Label5
        '
        Me.Label5.Height = 0.4167!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.1667!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "2pt; font-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Worker Number"
        Me.Label5.Top = 0.0417!
        Me.Label5.Width = 0.625!
        '
        'Label6
        '
        Me.Label6.Height = 0.4167!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.9167!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "2pt; font-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Start " & vbCrLf & "Date"
        Me.Label6.Top = 0.0417!
        Me.Label6.Width = 0.7917!
        '
        'Label7
        '
        Me.Label7.Height = 0.4167!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.7083!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "2pt; font-weight: bold; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Stop " & vbCrLf & "Date"
        Me.Label7.Top = 0.0417!
        Me.Label7.Width = 0.7917!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SpecialistID, Me.FirstName, Me.AgencyID, Me.txtWorkerNumber, Me.txtStartDate, Me.txtStopDate})
        Me.Detail1.Height = 0.25!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'SpecialistID
        '
        Me.SpecialistID.DataField = "SpecialistID"
        Me.SpecialistID.Height = 0.1666667!
        Me.SpecialistID.Left = 0!
        Me.SpecialistID.Name = "SpecialistID"
        Me.SpecialistID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t"
        Me.SpecialistID.Tag = ""
        Me.SpecialistID.Text = "SpecialistID"
        Me.SpecialistID.Top = 0.04166667!
        Me.SpecialistID.Width = 0.875!
        '
        'FirstName
        '
        Me.FirstName.DataField = "SpecialistName"
        Me.FirstName.Height = 0.1666667!
        Me.FirstName.Left = 0.875!
        Me.FirstName.Name = "FirstName"
        Me.FirstName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t"
        Me.FirstName.Tag = ""
        Me.FirstName.Text = "SpecialistName"
        Me.FirstName.Top = 0.04166667!
        Me.FirstName.Width = 2.375!
        '
        'AgencyID
        '
        Me.AgencyID.DataField = "AgencyName"
        Me.AgencyID.Height = 0.1666667!
        Me.AgencyID.Left = 3.25!
        Me.AgencyID.Name = "AgencyID"
        Me.AgencyID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t"
        Me.AgencyID.Tag = ""
        Me.AgencyID.Text = "AgencyName"
        Me.AgencyID.Top = 0.04166667!
        Me.AgencyID.Width = 1.916667!
        '
        'txtWorkerNumber
        '
        Me.txtWorkerNumber.DataField = "WorkerNumber"
        Me.txtWorkerNumber.Height = 0.1666667!
        Me.txtWorkerNumber.Left = 5.166667!
        Me.txtWorkerNumber.Name = "txtWorkerNumber"
        Me.txtWorkerNumber.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cen" &
    "ter"
        Me.txtWorkerNumber.Tag = ""
        Me.txtWorkerNumber.Text = "WorkerNumber"
        Me.txtWorkerNumber.Top = 0.04166667!
        Me.txtWorkerNumber.Width = 0.625!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1666667!
        Me.txtStartDate.Left = 5.916667!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 0.04166667!
        Me.txtStartDate.Width = 0.7916667!
        '
        'txtStopDate
        '
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.Height = 0.1666667!
        Me.txtStopDate.Left = 6.708333!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t"
        Me.txtStopDate.Tag = ""
        Me.txtStopDate.Text = "StopDate"
        Me.txtStopDate.Top = 0.04166667!
        Me.txtStopDate.Width = 0.7916667!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line16, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter1.Name = "PageFooter1"
        '
        'Line16
        '
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 0.0!
        Me.Line16.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.0!
        Me.Line16.Width = 7.5!
        Me.Line16.X1 = 0.0!
        Me.Line16.X2 = 7.5!
        Me.Line16.Y1 = 0.0!
        Me.Line16.Y2 = 0.0!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label8, Me.Line13, Me.Line14})
        Me.ReportHeader.Height = 0.71875!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label8
        '
        Me.Label8.Height = 0.4270833!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.04166667!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size" &
    ": 24pt; font-weight: bold; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Specialist Report"
        Me.Label8.Top = 0.04166667!
        Me.Label8.Width = 2.573333!
        '
        'Line13
        '
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 0.0!
        Me.Line13.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line13.LineWeight = 2.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 0.5416667!
        Me.Line13.Width = 7.5!
        Me.Line13.X1 = 0.0!
        Me.Line13.X2 = 7.5!
        Me.Line13.Y1 = 0.5416667!
        Me.Line13.Y2 = 0.5416667!
        '
        'Line14
        '
        Me.Line14.Height = 0.0!
        Me.Line14.Left = 0.0!
        Me.Line14.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line14.LineWeight = 2.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 0.5833333!
        Me.Line14.Width = 7.5!
        Me.Line14.X1 = 0.0!
        Me.Line14.X2 = 7.5!
        Me.Line14.Y1 = 0.5833333!
        Me.Line14.Y2 = 0.5833333!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.042!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.05!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 5.5!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.021!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.413708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.02083333!
        Me.Label119.Width = 0.7565833!
        '
        'SetupSpecialistReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CARERepo" &
    "rt2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptSpecialist]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
    "Option Explicit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub Report_Close()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Restore" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Sub" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub Report_Ope" &
    "n(Cancel As Integer)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Maximize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Su*/"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
    ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpecialistID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirstName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWorkerNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
#Region "ActiveReports Designer generated code"
    ''' <summary>
    ''' Each detail box's Left and Width match the header label above it, so move both together. The
    ''' last column ends at 6.7083 + 0.7917 = 7.5 inches, the PrintWidth.
    ''' </summary>
    Friend WithEvents SpecialistID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' This box is bound to the SpecialistName column, and AgencyID to AgencyName.
    ''' </summary>
    Friend WithEvents FirstName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents AgencyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' This is the only centred detail box; the others align left.
    ''' </summary>
    Friend WithEvents txtWorkerNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' No output format is set, so dates print as the query supplies them.
    ''' </summary>
    Friend WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The title sits here so it prints once, while the column headings in PageHeader repeat on
    ''' every page.
    ''' </summary>
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    ''' <summary>
    ''' The title text uses colour #004080, the same as the 0,64,128 RGB of all three rules.
    ''' </summary>
    Friend WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line13 at 0.5417 inch and Line14 at 0.5833 inch form a double 2-point rule that fits inside
    ''' the 0.71875-inch header.
    ''' </summary>
    Friend WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Height 0 with no controls, so it prints nothing.
    ''' </summary>
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' Heading labels are 0.4167 inch tall to fit two lines; Label3 begins with a line break so
    ''' "Name" sits on the second line.
    ''' </summary>
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
#End Region
End Class

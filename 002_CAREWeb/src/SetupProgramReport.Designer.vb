<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class SetupProgramReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SetupProgramReport))
        Dim oleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Department = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CostCenter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.MaxAgeLimit = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TotalEncumb = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Department, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostCenter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxAgeLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalEncumb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label3, Me.Label4, Me.Label5, Me.Label7, Me.Label8, Me.Label6})
        Me.PageHeader.Height = 0.5416667!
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
        Me.Label1.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ID"
        Me.Label1.Top = 0.0417!
        Me.Label1.Width = 0.5!
        '
        'Label3
        '
        Me.Label3.Height = 0.4167!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.5!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "2pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Code"
        Me.Label3.Top = 0.0417!
        Me.Label3.Width = 0.625!
        '
        'Label4
        '
        Me.Label4.Height = 0.4167!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.125!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "2pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Name"
        Me.Label4.Top = 0.0417!
        Me.Label4.Width = 2.5833!
        '
        'Label5
        '
        Me.Label5.Height = 0.4167!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.7917!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "2pt; font-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Cost Center"
        Me.Label5.Top = 0.0417!
        Me.Label5.Width = 0.7917!
        '
        'Label7
        '
        Me.Label7.Height = 0.4167!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.5833!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "2pt; font-weight: bold; text-align: right"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Max Age Limit"
        Me.Label7.Top = 0.0417!
        Me.Label7.Width = 0.75!
        '
        'Label8
        '
        Me.Label8.Height = 0.4167!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 6.3333!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "2pt; font-weight: bold; text-align: right"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Total " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Encumbrance"
        Me.Label8.Top = 0.0417!
        Me.Label8.Width = 1.6667!
        '
        'Label6
        '
        Me.Label6.Height = 0.4167!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.7083!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "2pt; font-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Department"
        Me.Label6.Top = 0.0417!
        Me.Label6.Width = 1.0833!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProgramID, Me.ProgramName, Me.Department, Me.CostCenter, Me.MaxAgeLimit, Me.TotalEncumb, Me.txtProgramCode})
        Me.Detail1.Height = 0.25!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'ProgramID
        '
        Me.ProgramID.DataField = "ProgramID"
        Me.ProgramID.Height = 0.1666667!
        Me.ProgramID.Left = 0!
        Me.ProgramID.Name = "ProgramID"
        Me.ProgramID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.ProgramID.Tag = ""
        Me.ProgramID.Text = "ProgramID"
        Me.ProgramID.Top = 0.04166667!
        Me.ProgramID.Width = 0.5!
        '
        'ProgramName
        '
        Me.ProgramName.DataField = "ProgramName"
        Me.ProgramName.Height = 0.1666667!
        Me.ProgramName.Left = 1.125!
        Me.ProgramName.Name = "ProgramName"
        Me.ProgramName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.ProgramName.Tag = ""
        Me.ProgramName.Text = "ProgramName"
        Me.ProgramName.Top = 0.04166667!
        Me.ProgramName.Width = 2.583333!
        '
        'Department
        '
        Me.Department.DataField = "Department"
        Me.Department.Height = 0.1666667!
        Me.Department.Left = 3.708333!
        Me.Department.Name = "Department"
        Me.Department.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Department.Tag = ""
        Me.Department.Text = "Department"
        Me.Department.Top = 0.04166667!
        Me.Department.Width = 1.083333!
        '
        'CostCenter
        '
        Me.CostCenter.DataField = "CostCenter"
        Me.CostCenter.Height = 0.1666667!
        Me.CostCenter.Left = 4.791667!
        Me.CostCenter.Name = "CostCenter"
        Me.CostCenter.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.CostCenter.Tag = ""
        Me.CostCenter.Text = "CostCenter"
        Me.CostCenter.Top = 0.04166667!
        Me.CostCenter.Width = 0.7916667!
        '
        'MaxAgeLimit
        '
        Me.MaxAgeLimit.DataField = "MaxAgeLimit"
        Me.MaxAgeLimit.Height = 0.1666667!
        Me.MaxAgeLimit.Left = 5.583333!
        Me.MaxAgeLimit.Name = "MaxAgeLimit"
        Me.MaxAgeLimit.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
        Me.MaxAgeLimit.Tag = ""
        Me.MaxAgeLimit.Text = "MaxAgeLimit"
        Me.MaxAgeLimit.Top = 0.04166667!
        Me.MaxAgeLimit.Width = 0.75!
        '
        'TotalEncumb
        '
        Me.TotalEncumb.DataField = "TotalEncumb"
        Me.TotalEncumb.Height = 0.1666667!
        Me.TotalEncumb.Left = 6.333333!
        Me.TotalEncumb.Name = "TotalEncumb"
        Me.TotalEncumb.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
        Me.TotalEncumb.Tag = ""
        Me.TotalEncumb.Text = "TotalEncumb"
        Me.TotalEncumb.Top = 0.04166667!
        Me.TotalEncumb.Width = 1.666667!
        '
        'txtProgramCode
        '
        Me.txtProgramCode.DataField = "ProgramCode"
        Me.txtProgramCode.Height = 0.1666667!
        Me.txtProgramCode.Left = 0.5!
        Me.txtProgramCode.Name = "txtProgramCode"
        Me.txtProgramCode.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtProgramCode.Tag = ""
        Me.txtProgramCode.Text = "ProgramCode"
        Me.txtProgramCode.Top = 0.04166667!
        Me.txtProgramCode.Width = 0.625!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.Line2, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter1.Name = "PageFooter1"
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0!
        Me.Line1.Width = 6.42!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 6.42!
        Me.Line1.Y1 = 0!
        Me.Line1.Y2 = 0!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0!
        Me.Line2.Width = 8!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 8!
        Me.Line2.Y1 = 0!
        Me.Line2.Y2 = 0!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line17, Me.Line18, Me.Label9})
        Me.ReportHeader.Height = 0.6666667!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Line17
        '
        Me.Line17.Height = 0!
        Me.Line17.Left = 0!
        Me.Line17.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line17.LineWeight = 2.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 0.5416667!
        Me.Line17.Width = 8!
        Me.Line17.X1 = 0!
        Me.Line17.X2 = 8!
        Me.Line17.Y1 = 0.5416667!
        Me.Line17.Y2 = 0.5416667!
        '
        'Line18
        '
        Me.Line18.Height = 0!
        Me.Line18.Left = 0!
        Me.Line18.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line18.LineWeight = 2.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 0.5833333!
        Me.Line18.Width = 8!
        Me.Line18.X1 = 0!
        Me.Line18.X2 = 8!
        Me.Line18.Y1 = 0.5833333!
        Me.Line18.Y2 = 0.5833333!
        '
        'Label9
        '
        Me.Label9.Height = 0.4271!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size: " &
    "24pt; font-weight: bold; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Program Report"
        Me.Label9.Top = 0.0417!
        Me.Label9.Width = 2.48!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.7920001!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.02916667!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 5.208!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.02716667!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.663708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.02083334!
        Me.Label119.Width = 0.7565833!
        '
        'SetupProgramReport
        '
        Me.MasterReport = False
        oleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREREPO" &
    "RTS2000 (5.18.1).mdb"
        oleDBDataSource1.SQL = "Select * from [qrptProgram]"
        Me.DataSource = oleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explicit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub Report_Close()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "    DoCmd.Restore" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Sub" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub Report_Op" &
    "en(Cancel As Integer)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Maximize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Su*/"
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
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Department, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostCenter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxAgeLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalEncumb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Department As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents CostCenter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents MaxAgeLimit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TotalEncumb As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgramCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class SetupEmployerReport

    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SetupEmployerReport))
        Dim Dynamic1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblEmployerID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblEmployer = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblIndustryType = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtEmployerID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEmployer = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtIndustryType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblEmployerID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEmployer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIndustryType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmployerID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmployer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIndustryType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblEmployerID, Me.lblEmployer, Me.lblIndustryType, Me.Line9})
        Me.PageHeader.Height = 0.3333333!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblEmployerID
        '
        Me.lblEmployerID.Height = 0.1979167!
        Me.lblEmployerID.HyperLink = Nothing
        Me.lblEmployerID.Left = 0.04166667!
        Me.lblEmployerID.Name = "lblEmployerID"
        Me.lblEmployerID.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.lblEmployerID.Tag = "DetachedLabel"
        Me.lblEmployerID.Text = "Employer ID"
        Me.lblEmployerID.Top = 0.04166667!
        Me.lblEmployerID.Width = 1.166667!
        '
        'lblEmployer
        '
        Me.lblEmployer.Height = 0.1979167!
        Me.lblEmployer.HyperLink = Nothing
        Me.lblEmployer.Left = 1.166667!
        Me.lblEmployer.Name = "lblEmployer"
        Me.lblEmployer.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.lblEmployer.Tag = "DetachedLabel"
        Me.lblEmployer.Text = "Employer"
        Me.lblEmployer.Top = 0.04166667!
        Me.lblEmployer.Width = 2.708333!
        '
        'lblIndustryType
        '
        Me.lblIndustryType.Height = 0.1979167!
        Me.lblIndustryType.HyperLink = Nothing
        Me.lblIndustryType.Left = 3.916667!
        Me.lblIndustryType.Name = "lblIndustryType"
        Me.lblIndustryType.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.lblIndustryType.Tag = "DetachedLabel"
        Me.lblIndustryType.Text = "Industry Type"
        Me.lblIndustryType.Top = 0.04166667!
        Me.lblIndustryType.Width = 0.9166667!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 0.0!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 0.2916667!
        Me.Line9.Width = 5.207639!
        Me.Line9.X1 = 0.0!
        Me.Line9.X2 = 5.207639!
        Me.Line9.Y1 = 0.2916667!
        Me.Line9.Y2 = 0.2916667!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtEmployerID, Me.txtEmployer, Me.txtIndustryType})
        Me.Detail1.Height = 0.25!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtEmployerID
        '
        Me.txtEmployerID.DataField = "EmployerID"
        Me.txtEmployerID.Height = 0.1875!
        Me.txtEmployerID.Left = 0.04166667!
        Me.txtEmployerID.Name = "txtEmployerID"
        Me.txtEmployerID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtEmployerID.Tag = ""
        Me.txtEmployerID.Text = "EmployerID"
        Me.txtEmployerID.Top = 0.04166667!
        Me.txtEmployerID.Width = 0.875!
        '
        'txtEmployer
        '
        Me.txtEmployer.DataField = "Employer"
        Me.txtEmployer.Height = 0.1875!
        Me.txtEmployer.Left = 1.166667!
        Me.txtEmployer.Name = "txtEmployer"
        Me.txtEmployer.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtEmployer.Tag = ""
        Me.txtEmployer.Text = "Employer"
        Me.txtEmployer.Top = 0.04166667!
        Me.txtEmployer.Width = 2.708333!
        '
        'txtIndustryType
        '
        Me.txtIndustryType.DataField = "IndustryType"
        Me.txtIndustryType.Height = 0.1875!
        Me.txtIndustryType.Left = 3.916667!
        Me.txtIndustryType.Name = "txtIndustryType"
        Me.txtIndustryType.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtIndustryType.Tag = ""
        Me.txtIndustryType.Text = "IndustryType"
        Me.txtIndustryType.Top = 0.04166667!
        Me.txtIndustryType.Width = 0.875!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line10, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Height = 0.3541667!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line10
        '
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 0.042!
        Me.Line10.LineWeight = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 0.052!
        Me.Line10.Width = 6.416666!
        Me.Line10.X1 = 0.042!
        Me.Line10.X2 = 6.458666!
        Me.Line10.Y1 = 0.052!
        Me.Line10.Y2 = 0.052!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label6, Me.Line11, Me.Line12})
        Me.ReportHeader.Height = 0.71875!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label6
        '
        Me.Label6.Height = 0.4166667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.04166667!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size: " &
    "24pt; font-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Employer Report"
        Me.Label6.Top = 0.04166667!
        Me.Label6.Width = 3.875!
        '
        'Line11
        '
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 0.0!
        Me.Line11.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line11.LineWeight = 2.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 0.5416667!
        Me.Line11.Width = 5.207639!
        Me.Line11.X1 = 0.0!
        Me.Line11.X2 = 5.207639!
        Me.Line11.Y1 = 0.5416667!
        Me.Line11.Y2 = 0.5416667!
        '
        'Line12
        '
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 0.0!
        Me.Line12.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line12.LineWeight = 2.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 0.5833333!
        Me.Line12.Width = 5.207639!
        Me.Line12.X1 = 0.0!
        Me.Line12.X2 = 5.207639!
        Me.Line12.Y1 = 0.5833333!
        Me.Line12.Y2 = 0.5833333!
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
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.08125001!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 3.5!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.081!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 2.497!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.115!
        Me.Label119.Width = 0.7565833!
        '
        'SetupEmployerReport
        '
        Me.MasterReport = False
        Dynamic1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "2000(5.18p1).mdb"
        Dynamic1.SQL = "Select * from [qlkpEmployer]"
        Me.DataSource = Dynamic1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 5.5!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explicit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub Report_Close" &
    "()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Restore" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Sub" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub " &
    "Report_Open(Cancel As Integer)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Maximize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Su*/"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
            "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblEmployerID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEmployer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIndustryType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmployerID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmployer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIndustryType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtEmployerID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtEmployer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtIndustryType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents lblEmployerID As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblEmployer As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblIndustryType As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

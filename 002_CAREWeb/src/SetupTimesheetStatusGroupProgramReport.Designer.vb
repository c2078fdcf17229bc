<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SetupTimesheetStatusGroupProgramReport
	Inherits GrapeCity.ActiveReports.SectionReport

	'Report overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SetupTimesheetStatusGroupProgramReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TimeSheetStatusGroup = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TimeSheetStatusGroupCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeSheetStatusGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeSheetStatusGroupCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label3, Me.Label4, Me.Label5})
        Me.PageHeader.Height = 0.5416667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.375!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "0pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "TS Status Group Code"
        Me.Label1.Top = 0.0417!
        Me.Label1.Width = 0.7917!
        '
        'Label3
        '
        Me.Label3.Height = 0.2083!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.8333!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "0pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Time Sheet Status Group"
        Me.Label3.Top = 0.2083!
        Me.Label3.Width = 2.4167!
        '
        'Label4
        '
        Me.Label4.Height = 0.375!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.2917!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "0pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Program Code"
        Me.Label4.Top = 0.0417!
        Me.Label4.Width = 0.75!
        '
        'Label5
        '
        Me.Label5.Height = 0.2083!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.0833!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "0pt; font-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Program"
        Me.Label5.Top = 0.2083!
        Me.Label5.Width = 2.4167!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProgram, Me.txtProgramCode, Me.TimeSheetStatusGroup, Me.TimeSheetStatusGroupCode})
        Me.Detail1.Height = 0.2916667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtProgram
        '
        Me.txtProgram.DataField = "ProgramName"
        Me.txtProgram.Height = 0.2083333!
        Me.txtProgram.Left = 4.083333!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtProgram.Tag = ""
        Me.txtProgram.Text = "ProgramName"
        Me.txtProgram.Top = 0.04166667!
        Me.txtProgram.Width = 2.416667!
        '
        'txtProgramCode
        '
        Me.txtProgramCode.DataField = "ProgramCode"
        Me.txtProgramCode.Height = 0.2083333!
        Me.txtProgramCode.Left = 3.291667!
        Me.txtProgramCode.Name = "txtProgramCode"
        Me.txtProgramCode.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtProgramCode.Tag = ""
        Me.txtProgramCode.Text = "ProgramCode"
        Me.txtProgramCode.Top = 0.04166667!
        Me.txtProgramCode.Width = 0.75!
        '
        'TimeSheetStatusGroup
        '
        Me.TimeSheetStatusGroup.DataField = "TimeSheetStatusGroup"
        Me.TimeSheetStatusGroup.Height = 0.2083333!
        Me.TimeSheetStatusGroup.Left = 0.8333333!
        Me.TimeSheetStatusGroup.Name = "TimeSheetStatusGroup"
        Me.TimeSheetStatusGroup.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.TimeSheetStatusGroup.Tag = ""
        Me.TimeSheetStatusGroup.Text = "TimeSheetStatusGroup"
        Me.TimeSheetStatusGroup.Top = 0.04166667!
        Me.TimeSheetStatusGroup.Width = 2.416667!
        '
        'TimeSheetStatusGroupCode
        '
        Me.TimeSheetStatusGroupCode.DataField = "TimeSheetStatusGroupCode"
        Me.TimeSheetStatusGroupCode.Height = 0.2083333!
        Me.TimeSheetStatusGroupCode.Left = 0!
        Me.TimeSheetStatusGroupCode.Name = "TimeSheetStatusGroupCode"
        Me.TimeSheetStatusGroupCode.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.TimeSheetStatusGroupCode.Tag = ""
        Me.TimeSheetStatusGroupCode.Text = "TimeSheetStatusGroupCode"
        Me.TimeSheetStatusGroupCode.Top = 0.04166667!
        Me.TimeSheetStatusGroupCode.Width = 0.7916667!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line16, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter1.Name = "PageFooter1"
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 0!
        Me.Line16.LineWeight = 0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0!
        Me.Line16.Width = 6.415972!
        Me.Line16.X1 = 0!
        Me.Line16.X2 = 6.415972!
        Me.Line16.Y1 = 0!
        Me.Line16.Y2 = 0!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label6, Me.Line11, Me.Line12})
        Me.ReportHeader.Height = 0.6666667!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label6
        '
        Me.Label6.Height = 0.4270833!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.04166667!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Time Sheet Status Group/Program"
        Me.Label6.Top = 0.04166667!
        Me.Label6.Width = 5.208333!
        '
        'Line11
        '
        Me.Line11.Height = 0!
        Me.Line11.Left = 0!
        Me.Line11.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line11.LineWeight = 2.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 0.5416667!
        Me.Line11.Width = 6.499306!
        Me.Line11.X1 = 0!
        Me.Line11.X2 = 6.499306!
        Me.Line11.Y1 = 0.5416667!
        Me.Line11.Y2 = 0.5416667!
        '
        'Line12
        '
        Me.Line12.Height = 0!
        Me.Line12.Left = 0!
        Me.Line12.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line12.LineWeight = 2.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 0.5833333!
        Me.Line12.Width = 6.499306!
        Me.Line12.X1 = 0!
        Me.Line12.X2 = 6.499306!
        Me.Line12.Y1 = 0.5833333!
        Me.Line12.Y2 = 0.5833333!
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
        Me.ReportInfo1.Left = 0.04199982!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal"
        Me.ReportInfo1.Top = 0.02916666!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.458!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.02716666!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 2.913708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.02083333!
        Me.Label119.Width = 0.7565833!
        '
        'SetupTimesheetStatusGroupProgramReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CARERep" &
    "ort2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimesheetStatusGroupProgram]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explicit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" &
    "Private Sub Report_Close()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Restore" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "End Sub" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub Report_Open(Cancel As Integer)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" &
    "    DoCmd.Maximize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Su*/"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
                    "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeSheetStatusGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeSheetStatusGroupCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents txtProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgramCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TimeSheetStatusGroup As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TimeSheetStatusGroupCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

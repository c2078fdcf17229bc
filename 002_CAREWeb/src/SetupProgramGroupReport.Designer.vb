<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupProgramGroupReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'GrapeCity.ActiveReports.SectionReport overrides Dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SetupProgramGroupReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ProgramGroupID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramGroup = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramGroupID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3, Me.Label7, Me.Label8})
        Me.PageHeader.Height = 0.3333333!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label3
        '
        Me.Label3.Height = 0.1979!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0417!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Program Group ID"
        Me.Label3.Top = 0.0417!
        Me.Label3.Width = 1.1667!
        '
        'Label7
        '
        Me.Label7.Height = 0.1979!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 1.1667!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Program Group"
        Me.Label7.Top = 0.0417!
        Me.Label7.Width = 2.7083!
        '
        'Label8
        '
        Me.Label8.Height = 0.1979!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.9167!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Program Code"
        Me.Label8.Top = 0.0417!
        Me.Label8.Width = 0.91!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProgramGroupID, Me.ProgramGroup, Me.ProgramCode})
        Me.Detail1.Height = 0.25!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'ProgramGroupID
        '
        Me.ProgramGroupID.DataField = "ProgramGroupID"
        Me.ProgramGroupID.Height = 0.1875!
        Me.ProgramGroupID.Left = 0.04166667!
        Me.ProgramGroupID.Name = "ProgramGroupID"
        Me.ProgramGroupID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.ProgramGroupID.Tag = ""
        Me.ProgramGroupID.Text = "ProgramGroupID"
        Me.ProgramGroupID.Top = 0.04166667!
        Me.ProgramGroupID.Width = 0.875!
        '
        'ProgramGroup
        '
        Me.ProgramGroup.DataField = "ProgramGroup"
        Me.ProgramGroup.Height = 0.1875!
        Me.ProgramGroup.Left = 1.166667!
        Me.ProgramGroup.Name = "ProgramGroup"
        Me.ProgramGroup.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.ProgramGroup.Tag = ""
        Me.ProgramGroup.Text = "ProgramGroup"
        Me.ProgramGroup.Top = 0.04166667!
        Me.ProgramGroup.Width = 2.708333!
        '
        'ProgramCode
        '
        Me.ProgramCode.DataField = "ProgramGroupCode"
        Me.ProgramCode.Height = 0.1875!
        Me.ProgramCode.Left = 3.916667!
        Me.ProgramCode.Name = "ProgramCode"
        Me.ProgramCode.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.ProgramCode.Tag = ""
        Me.ProgramCode.Text = "ProgramGroupCode"
        Me.ProgramCode.Top = 0.04166667!
        Me.ProgramCode.Width = 0.875!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Label119, Me.Line2})
        Me.PageFooter1.Name = "PageFooter1"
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
        Me.Label6.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size: 24pt; font-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Program Group Report"
        Me.Label6.Top = 0.04166667!
        Me.Label6.Width = 3.875!
        '
        'Line11
        '
        Me.Line11.Height = 0!
        Me.Line11.Left = 0!
        Me.Line11.LineColor = System.Drawing.Color.FromArgb(0, 64, 128)
        Me.Line11.LineWeight = 2.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 0.5416667!
        Me.Line11.Width = 6.42!
        Me.Line11.X1 = 0!
        Me.Line11.X2 = 6.42!
        Me.Line11.Y1 = 0.5416667!
        Me.Line11.Y2 = 0.5416667!
        '
        'Line12
        '
        Me.Line12.Height = 0!
        Me.Line12.Left = 0!
        Me.Line12.LineColor = System.Drawing.Color.FromArgb(0, 64, 128)
        Me.Line12.LineWeight = 2.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 0.5833333!
        Me.Line12.Width = 6.42!
        Me.Line12.X1 = 0!
        Me.Line12.X2 = 6.42!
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
        Me.ReportInfo1.Left = 0.04200006!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; font-weight: normal"
        Me.ReportInfo1.Top = 0.02916667!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.458!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.02716667!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 2.913708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.02083334!
        Me.Label119.Width = 0.7565833!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.021!
        Me.Line2.Width = 6.5!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 6.5!
        Me.Line2.Y1 = 0.021!
        Me.Line2.Y2 = 0.021!
        '
        'SetupProgramGroupReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREREPORTS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qlkpProgramGroup]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Script = "/*Option Compare Database" & vbCrLf & "Option Explicit" & vbCrLf & vbCrLf & "Private Sub Report_Close()" & vbCrLf & vbCrLf & "    DoCmd.Restore" & vbCrLf & vbCrLf & "End Sub" & vbCrLf & vbCrLf & "Private Sub Report_Open(Cancel As Integer)" & vbCrLf & vbCrLf & "    DoCmd.Maximize" & vbCrLf & vbCrLf & "End Su*/"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramGroupID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ProgramGroupID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProgramGroup As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProgramCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class

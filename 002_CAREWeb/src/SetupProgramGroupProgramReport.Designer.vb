<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SetupProgramGroupProgramReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SetupProgramGroupProgramReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ProgramGroupID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramGroup = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramGroupID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label3, Me.Label4, Me.Label5, Me.Label7, Me.Label8})
        Me.PageHeader.Height = 0.3333!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.2083!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:" &
    " 10pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Group ID"
        Me.Label1.Top = 0.0417!
        Me.Label1.Width = 0.625!
        '
        'Label3
        '
        Me.Label3.Height = 0.2083!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.6667!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:" &
    " 10pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Group"
        Me.Label3.Top = 0.0417!
        Me.Label3.Width = 1.75!
        '
        'Label4
        '
        Me.Label4.Height = 0.2083!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 2.4583!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:" &
    " 10pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Group Code "
        Me.Label4.Top = 0.0417!
        Me.Label4.Width = 0.7917!
        '
        'Label5
        '
        Me.Label5.Height = 0.2083!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.2917!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:" &
    " 10pt; font-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Prog ID"
        Me.Label5.Top = 0.0417!
        Me.Label5.Width = 0.625!
        '
        'Label7
        '
        Me.Label7.Height = 0.2083!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.9583!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:" &
    " 10pt; font-weight: bold; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Program"
        Me.Label7.Top = 0.0417!
        Me.Label7.Width = 1.75!
        '
        'Label8
        '
        Me.Label8.Height = 0.2083!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 5.75!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:" &
    " 10pt; font-weight: bold; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Prog Code"
        Me.Label8.Top = 0.0417!
        Me.Label8.Width = 0.625!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProgramGroupID, Me.ProgramGroup, Me.ProgramCode, Me.txtProgramID, Me.txtProgram, Me.txtProgramCode})
        Me.Detail1.Height = 0.2916667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'ProgramGroupID
        '
        Me.ProgramGroupID.DataField = "ProgramGroupID"
        Me.ProgramGroupID.Height = 0.2083333!
        Me.ProgramGroupID.Left = 0!
        Me.ProgramGroupID.Name = "ProgramGroupID"
        Me.ProgramGroupID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: le" &
    "ft"
        Me.ProgramGroupID.Tag = ""
        Me.ProgramGroupID.Text = "ProgramGroupID"
        Me.ProgramGroupID.Top = 0.04166667!
        Me.ProgramGroupID.Width = 0.625!
        '
        'ProgramGroup
        '
        Me.ProgramGroup.DataField = "ProgramGroup"
        Me.ProgramGroup.Height = 0.2083333!
        Me.ProgramGroup.Left = 0.6666667!
        Me.ProgramGroup.Name = "ProgramGroup"
        Me.ProgramGroup.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: le" &
    "ft"
        Me.ProgramGroup.Tag = ""
        Me.ProgramGroup.Text = "ProgramGroup"
        Me.ProgramGroup.Top = 0.04166667!
        Me.ProgramGroup.Width = 1.75!
        '
        'ProgramCode
        '
        Me.ProgramCode.DataField = "ProgramGroupCode"
        Me.ProgramCode.Height = 0.2083333!
        Me.ProgramCode.Left = 2.458333!
        Me.ProgramCode.Name = "ProgramCode"
        Me.ProgramCode.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: le" &
    "ft"
        Me.ProgramCode.Tag = ""
        Me.ProgramCode.Text = "ProgramGroupCode"
        Me.ProgramCode.Top = 0.04166667!
        Me.ProgramCode.Width = 0.7916667!
        '
        'txtProgramID
        '
        Me.txtProgramID.DataField = "ProgramID"
        Me.txtProgramID.Height = 0.2083333!
        Me.txtProgramID.Left = 3.291667!
        Me.txtProgramID.Name = "txtProgramID"
        Me.txtProgramID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: le" &
    "ft"
        Me.txtProgramID.Tag = ""
        Me.txtProgramID.Text = "ProgramID"
        Me.txtProgramID.Top = 0.04166667!
        Me.txtProgramID.Width = 0.625!
        '
        'txtProgram
        '
        Me.txtProgram.DataField = "ProgramName"
        Me.txtProgram.Height = 0.2083333!
        Me.txtProgram.Left = 3.958333!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: le" &
    "ft"
        Me.txtProgram.Tag = ""
        Me.txtProgram.Text = "ProgramName"
        Me.txtProgram.Top = 0.04166667!
        Me.txtProgram.Width = 1.75!
        '
        'txtProgramCode
        '
        Me.txtProgramCode.DataField = "ProgramCode"
        Me.txtProgramCode.Height = 0.2083333!
        Me.txtProgramCode.Left = 5.75!
        Me.txtProgramCode.Name = "txtProgramCode"
        Me.txtProgramCode.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: le" &
    "ft"
        Me.txtProgramCode.Tag = ""
        Me.txtProgramCode.Text = "ProgramCode"
        Me.txtProgramCode.Top = 0.04166667!
        Me.txtProgramCode.Width = 0.75!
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
        Me.Line16.LineWeight = 0.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.0!
        Me.Line16.Width = 6.5!
        Me.Line16.X1 = 0.0!
        Me.Line16.X2 = 6.5!
        Me.Line16.Y1 = 0.0!
        Me.Line16.Y2 = 0.0!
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
        Me.Label6.Height = 0.4270833!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.04166667!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size" &
    ": 24pt; font-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Program/Program Group Report"
        Me.Label6.Top = 0.04166667!
        Me.Label6.Width = 5.208333!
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
        Me.Line11.Width = 6.499306!
        Me.Line11.X1 = 0.0!
        Me.Line11.X2 = 6.499306!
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
        Me.Line12.Width = 6.499306!
        Me.Line12.X1 = 0.0!
        Me.Line12.X2 = 6.499306!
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
        Me.ReportInfo1.Left = 0.04200006!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal"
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
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.02716667!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 2.913708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; " &
    "font-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.02083334!
        Me.Label119.Width = 0.7565833!
        '
        'SetupProgramGroupProgramReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREREP" &
    "ORTS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptProgramGroupProgram]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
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
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
                    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: itali" &
                    "c", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramGroupID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ProgramGroupID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProgramGroup As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProgramCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgramCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MELRATIA9600ReportSpanish_Eligibility
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MELRATIA9600ReportSpanish_Eligibility))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.chk = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.chkCPS = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkIE = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkHL = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkSH = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.Label3, Me.chk, Me.Label19, Me.chkCPS, Me.chkIE, Me.chkHL, Me.chkSH, Me.Label1, Me.CheckBox1})
        Me.Detail1.Height = 0.4166667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Label0
        '
        Me.Label0.Height = 0.2916667!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.3854167!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Servicios de protección"
        Me.Label0.Top = 0.08333334!
        Me.Label0.Width = 1.364583!
        '
        'Label3
        '
        Me.Label3.Height = 0.2916667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.5!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Elegible por ingresos"
        Me.Label3.Top = 0.083!
        Me.Label3.Width = 1.572917!
        '
        'chk
        '
        Me.chk.Height = 0.2916667!
        Me.chk.HyperLink = Nothing
        Me.chk.Left = 5.552!
        Me.chk.Name = "chk"
        Me.chk.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.chk.Tag = ""
        Me.chk.Text = "Sin hogar"
        Me.chk.Top = 0.083!
        Me.chk.Width = 0.635417!
        '
        'Label19
        '
        Me.Label19.Height = 0.2916667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 6.5!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label19.Tag = ""
        Me.Label19.Text = "Programas para personas con discapacidades graves"
        Me.Label19.Top = 0.08333334!
        Me.Label19.Width = 1.458333!
        '
        'chkCPS
        '
        Me.chkCPS.DataField = "CPS"
        Me.chkCPS.Height = 0.145!
        Me.chkCPS.Left = 0.166!
        Me.chkCPS.Name = "chkCPS"
        Me.chkCPS.Style = ""
        Me.chkCPS.Text = ""
        Me.chkCPS.Top = 0.083!
        Me.chkCPS.Width = 0.1349997!
        '
        'chkIE
        '
        Me.chkIE.DataField = "IE"
        Me.chkIE.Height = 0.145!
        Me.chkIE.Left = 3.292!
        Me.chkIE.Name = "chkIE"
        Me.chkIE.Style = ""
        Me.chkIE.Text = ""
        Me.chkIE.Top = 0.083!
        Me.chkIE.Width = 0.1349997!
        '
        'chkHL
        '
        Me.chkHL.DataField = "HL"
        Me.chkHL.Height = 0.145!
        Me.chkHL.Left = 5.323!
        Me.chkHL.Name = "chkHL"
        Me.chkHL.Style = ""
        Me.chkHL.Text = ""
        Me.chkHL.Top = 0.083!
        Me.chkHL.Width = 0.1349997!
        '
        'chkSH
        '
        Me.chkSH.DataField = "SH"
        Me.chkSH.Height = 0.145!
        Me.chkSH.Left = 6.313!
        Me.chkSH.Name = "chkSH"
        Me.chkSH.Style = ""
        Me.chkSH.Text = ""
        Me.chkSH.Top = 0.083!
        Me.chkSH.Width = 0.1349997!
        '
        'Label1
        '
        Me.Label1.Height = 0.292!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 2.167!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Beneficiario actual de la asistencia"
        Me.Label1.Top = 0.083!
        Me.Label1.Width = 1.0!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "CAR"
        Me.CheckBox1.Height = 0.145!
        Me.CheckBox1.Left = 1.948!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 0.083!
        Me.CheckBox1.Width = 0.1349997!
        '
        'MELRATIA9600ReportSpanish_Eligibility
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Documents and Settings\reportuser\" &
    "Desktop\CARE2003_512.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCD9600_Eligibility]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.3659722!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.958333!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weig" &
            "ht: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-styl" &
            "e: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents chk As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents chkCPS As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkIE As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkHL As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSH As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
End Class

Imports GrapeCity.ActiveReports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EssentialWorkerReport_Eligibility
    Inherits SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer. 
    'Do not modify it using the code editor.
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(EssentialWorkerReport_Eligibility))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label12, Me.Label0, Me.Label3, Me.chk, Me.Label19, Me.chkCPS, Me.chkIE, Me.chkHL, Me.chkSH, Me.Label1, Me.CheckBox1, Me.Label2, Me.CheckBox2})
        Me.Detail1.Height = 0.5412501!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Label12
        '
        Me.Label12.Height = 0.148!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 6.745!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label12.Tag = ""
        Me.Label12.Text = "CSPP Only-"
        Me.Label12.Top = 0.07600001!
        Me.Label12.Width = 0.6779999!
        '
        'Label0
        '
        Me.Label0.Height = 0.2916667!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.583!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Protective Services"
        Me.Label0.Top = 0.07!
        Me.Label0.Width = 0.625!
        '
        'Label3
        '
        Me.Label3.Height = 0.2916667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.052!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Income Eligible"
        Me.Label3.Top = 0.07600001!
        Me.Label3.Width = 0.7291672!
        '
        'chk
        '
        Me.chk.Height = 0.218!
        Me.chk.HyperLink = Nothing
        Me.chk.Left = 4.281!
        Me.chk.Name = "chk"
        Me.chk.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.chk.Tag = ""
        Me.chk.Text = "Homeless"
        Me.chk.Top = 0.07!
        Me.chk.Width = 0.604167!
        '
        'Label19
        '
        Me.Label19.Height = 0.419!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 5.375!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label19.Tag = ""
        Me.Label19.Text = "Programs for the severely handicapped "
        Me.Label19.Top = 0.06699999!
        Me.Label19.Width = 0.9480004!
        '
        'chkCPS
        '
        Me.chkCPS.DataField = "CPS"
        Me.chkCPS.Height = 0.145!
        Me.chkCPS.Left = 0.323!
        Me.chkCPS.Name = "chkCPS"
        Me.chkCPS.Style = ""
        Me.chkCPS.Text = ""
        Me.chkCPS.Top = 0.07600001!
        Me.chkCPS.Width = 0.1349997!
        '
        'chkIE
        '
        Me.chkIE.DataField = "IE"
        Me.chkIE.Height = 0.145!
        Me.chkIE.Left = 2.812!
        Me.chkIE.Name = "chkIE"
        Me.chkIE.Style = ""
        Me.chkIE.Text = ""
        Me.chkIE.Top = 0.07600001!
        Me.chkIE.Width = 0.1349997!
        '
        'chkHL
        '
        Me.chkHL.DataField = "HL"
        Me.chkHL.Height = 0.145!
        Me.chkHL.Left = 4.01!
        Me.chkHL.Name = "chkHL"
        Me.chkHL.Style = ""
        Me.chkHL.Text = ""
        Me.chkHL.Top = 0.07300001!
        Me.chkHL.Width = 0.1349998!
        '
        'chkSH
        '
        Me.chkSH.DataField = "SH"
        Me.chkSH.Height = 0.145!
        Me.chkSH.Left = 5.146!
        Me.chkSH.Name = "chkSH"
        Me.chkSH.Style = ""
        Me.chkSH.Text = ""
        Me.chkSH.Top = 0.07!
        Me.chkSH.Width = 0.2292489!
        '
        'Label1
        '
        Me.Label1.Height = 0.2916667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.75!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Current Aid Recipient"
        Me.Label1.Top = 0.07300001!
        Me.Label1.Width = 0.8540002!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "CAR"
        Me.CheckBox1.Height = 0.145!
        Me.CheckBox1.Left = 1.5!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 0.07600001!
        Me.CheckBox1.Width = 0.1349997!
        '
        'Label2
        '
        Me.Label2.Height = 0.419!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 6.745!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label2.Tag = ""
        Me.Label2.Text = "                   Qualified " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FRPM Resident"
        Me.Label2.Top = 0.064!
        Me.Label2.Width = 1.136!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "FRPM"
        Me.CheckBox2.Height = 0.145!
        Me.CheckBox2.Left = 6.516!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 0.067!
        Me.CheckBox2.Width = 0.2292489!
        '
        'EssentialWorkerReport_Eligibility
        '
        Me.MasterReport = False
        OleDBDataSource1.CommandTimeout = 0
        OleDBDataSource1.ConnectionString = ""
        OleDBDataSource1.SQL = ""
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.3659722!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fon" &
            "t-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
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
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

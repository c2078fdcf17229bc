<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST109
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.    
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_DefaultSpanish_ST109))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line493 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label500 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label501 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label522 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text523 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text524 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text525 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text526 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line495 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label504 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text505 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line506 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text507 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label508 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line509 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label510 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line511 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.Label500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label501, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label522, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text523, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text524, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text525, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text526, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label504, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text505, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text507, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Height = 0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.0!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line493, Me.Label500, Me.Label501, Me.Label522, Me.Text523, Me.Text524, Me.Text525, Me.Text526})
        Me.GroupHeader1.Height = 2.395833!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line495, Me.Label504, Me.Text505, Me.Line506, Me.Text507, Me.Label508, Me.Line509, Me.Label510, Me.Line511})
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Line493
        '
        Me.Line493.Height = 0.0!
        Me.Line493.Left = 1.020833!
        Me.Line493.LineWeight = 0.0!
        Me.Line493.Name = "Line493"
        Me.Line493.Tag = ""
        Me.Line493.Top = 1.895833!
        Me.Line493.Width = 2.208333!
        Me.Line493.X1 = 1.020833!
        Me.Line493.X2 = 3.229167!
        Me.Line493.Y1 = 1.895833!
        Me.Line493.Y2 = 1.895833!
        '
        'Label500
        '
        Me.Label500.Height = 0.1770833!
        Me.Label500.HyperLink = Nothing
        Me.Label500.Left = 0.25!
        Me.Label500.Name = "Label500"
        Me.Label500.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label500.Tag = ""
        Me.Label500.Text = "RE: CalWORKs Stage 1 Referencias de Cuidado Infantil con Licencia"
        Me.Label500.Top = 1.25!
        Me.Label500.Width = 4.5!
        '
        'Label501
        '
        Me.Label501.Height = 0.1770833!
        Me.Label501.HyperLink = Nothing
        Me.Label501.Left = 0.25!
        Me.Label501.Name = "Label501"
        Me.Label501.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label501.Tag = ""
        Me.Label501.Text = "Estimado(a)"
        Me.Label501.Top = 1.708333!
        Me.Label501.Width = 0.75!
        '
        'Label522
        '
        Me.Label522.DataField = "NOADate"
        Me.Label522.Height = 0.1666667!
        Me.Label522.Left = 0.25!
        Me.Label522.Name = "Label522"
        Me.Label522.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-" &
    "align: left"
        Me.Label522.Tag = ""
        Me.Label522.Text = "NOADate"
        Me.Label522.Top = 0!
        Me.Label522.Width = 0.6666667!
        '
        'Text523
        '
        Me.Text523.Height = 0.1666667!
        Me.Text523.Left = 0.25!
        Me.Text523.Name = "Text523"
        Me.Text523.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.Text523.Tag = ""
        Me.Text523.Text = "=[Primaryfirstname] & "" "" & [PrimaryLastname] & "" "" & [CaseNumber]"
        Me.Text523.Top = 0.4583333!
        Me.Text523.Width = 2.21875!
        '
        'Text524
        '
        Me.Text524.Height = 0.1666667!
        Me.Text524.Left = 0.25!
        Me.Text524.Name = "Text524"
        Me.Text524.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.Text524.Tag = ""
        Me.Text524.Text = "=[Address1] & "" "" & [Address2]"
        Me.Text524.Top = 0.6250001!
        Me.Text524.Width = 2.21875!
        '
        'Text525
        '
        Me.Text525.Height = 0.1666667!
        Me.Text525.Left = 0.25!
        Me.Text525.Name = "Text525"
        Me.Text525.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.Text525.Tag = ""
        Me.Text525.Text = "=[City] & "" "" & [State] & "" "" & [ZipCode]"
        Me.Text525.Top = 0.7916667!
        Me.Text525.Width = 2.21875!
        '
        'Text526
        '
        Me.Text526.Height = 0.1666667!
        Me.Text526.Left = 1.052083!
        Me.Text526.Name = "Text526"
        Me.Text526.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.Text526.Tag = ""
        Me.Text526.Text = "=[Primaryfirstname] & "" "" & [PrimaryLastname]"
        Me.Text526.Top = 1.708333!
        Me.Text526.Width = 2.21875!
        '
        'Line495
        '
        Me.Line495.Height = 0.0!
        Me.Line495.Left = 0.375!
        Me.Line495.LineWeight = 0.0!
        Me.Line495.Name = "Line495"
        Me.Line495.Tag = ""
        Me.Line495.Top = 0.2291666!
        Me.Line495.Width = 2.354167!
        Me.Line495.X1 = 0.375!
        Me.Line495.X2 = 2.729167!
        Me.Line495.Y1 = 0.2291666!
        Me.Line495.Y2 = 0.2291666!
        '
        'Label504
        '
        Me.Label504.DataField = "ProviderName"
        Me.Label504.Height = 0.1979167!
        Me.Label504.Left = 0.375!
        Me.Label504.Name = "Label504"
        Me.Label504.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.Label504.Tag = ""
        Me.Label504.Text = "ProviderName"
        Me.Label504.Top = 0.02083337!
        Me.Label504.Width = 2.333333!
        '
        'Text505
        '
        Me.Text505.Height = 0.1979167!
        Me.Text505.Left = 0.0!
        Me.Text505.Name = "Text505"
        Me.Text505.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.Text505.Tag = ""
        Me.Text505.Text = "=[CounterID] & "".""" 
        Me.Text505.Top = 0.02083337!
        Me.Text505.Width = 0.2916667!
        '
        'Line506
        '
        Me.Line506.Height = 0.0!
        Me.Line506.Left = 2.833333!
        Me.Line506.LineWeight = 0.0!
        Me.Line506.Name = "Line506"
        Me.Line506.Tag = ""
        Me.Line506.Top = 0.2291666!
        Me.Line506.Width = 1.333333!
        Me.Line506.X1 = 2.833333!
        Me.Line506.X2 = 4.166667!
        Me.Line506.Y1 = 0.2291666!
        Me.Line506.Y2 = 0.2291666!
        '
        'Text507
        '
        Me.Text507.Height = 0.1979167!
        Me.Text507.Left = 2.833333!
        Me.Text507.Name = "Text507"
        Me.Text507.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.Text507.Tag = ""
        Me.Text507.Text = "=FormatField([PhoneNumber],""PhoneNumber"")"
        Me.Text507.Top = 0.02083337!
        Me.Text507.Width = 1.333333!
        '
        'Label508
        '
        Me.Label508.DataField = "ContactName"
        Me.Label508.Height = 0.1979167!
        Me.Label508.Left = 4.291667!
        Me.Label508.Name = "Label508"
        Me.Label508.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.Label508.Tag = ""
        Me.Label508.Text = "ContactName"
        Me.Label508.Top = 0.02083337!
        Me.Label508.Width = 2.166667!
        '
        'Line509
        '
        Me.Line509.Height = 0.0!
        Me.Line509.Left = 4.291667!
        Me.Line509.LineWeight = 0.0!
        Me.Line509.Name = "Line509"
        Me.Line509.Tag = ""
        Me.Line509.Top = 0.2291666!
        Me.Line509.Width = 2.1875!
        Me.Line509.X1 = 4.291667!
        Me.Line509.X2 = 6.479167!
        Me.Line509.Y1 = 0.2291666!
        Me.Line509.Y2 = 0.2291666!
        '
        'Label510
        '
        Me.Label510.DataField = "VacancyDate"
        Me.Label510.Height = 0.1979167!
        Me.Label510.Left = 6.583333!
        Me.Label510.Name = "Label510"
        Me.Label510.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.Label510.Tag = ""
        Me.Label510.Text = "VacancyDate"
        Me.Label510.Top = 0.02083337!
        Me.Label510.Width = 1.041667!
        '
        'Line511
        '
        Me.Line511.Height = 0.0!
        Me.Line511.Left = 6.59375!
        Me.Line511.LineWeight = 0.0!
        Me.Line511.Name = "Line511"
        Me.Line511.Tag = ""
        Me.Line511.Top = 0.2291666!
        Me.Line511.Width = 1.041667!
        Me.Line511.X1 = 6.59375!
        Me.Line511.X2 = 7.635417!
        Me.Line511.Y1 = 0.2291666!
        Me.Line511.Y2 = 0.2291666!
        '
        'FamilyNOAReport_DALLAFEN_DefaultSpanish_ST109
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
    "rt2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_ST109]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-si" &
            "ze: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Head" &
            "ing2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label500, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label501, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label522, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text523, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text524, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text525, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text526, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label504, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text505, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text507, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents ImgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Line493 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label500 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label501 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label522 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text523 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text524 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text525 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text526 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Line495 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label504 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text505 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line506 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text507 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label508 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line509 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label510 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line511 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class

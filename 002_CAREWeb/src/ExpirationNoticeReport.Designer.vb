<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ExpirationNoticeReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ExpirationNoticeReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ExpirationDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Text10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.ExpirationDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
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
        Me.Detail1.CanGrow = false
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ExpirationDate, Me.FamilyName, Me.FamilyID})
        Me.Detail1.Height = 0.2083333!
        Me.Detail1.KeepTogether = true
        Me.Detail1.Name = "Detail1"
        '
        'ExpirationDate
        '
        Me.ExpirationDate.DataField = "ExpirationDate"
        Me.ExpirationDate.Height = 0.1666667!
        Me.ExpirationDate.Left = 2.375!
        Me.ExpirationDate.Name = "ExpirationDate"
        Me.ExpirationDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te"& _ 
    "xt-align: left"
        Me.ExpirationDate.Tag = ""
        Me.ExpirationDate.Text = "ExpirationDate"
        Me.ExpirationDate.Top = 0!
        Me.ExpirationDate.Width = 0.6208333!
        '
        'FamilyName
        '
        Me.FamilyName.DataField = "FamilyName"
        Me.FamilyName.Height = 0.1666667!
        Me.FamilyName.Left = 0.5416667!
        Me.FamilyName.Name = "FamilyName"
        Me.FamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te"& _ 
    "xt-align: left"
        Me.FamilyName.Tag = ""
        Me.FamilyName.Text = "FamilyName"
        Me.FamilyName.Top = 0!
        Me.FamilyName.Width = 1.791667!
        '
        'FamilyID
        '
        Me.FamilyID.DataField = "FamilyID"
        Me.FamilyID.Height = 0.1666667!
        Me.FamilyID.Left = 0!
        Me.FamilyID.Name = "FamilyID"
        Me.FamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te"& _ 
    "xt-align: left"
        Me.FamilyID.Tag = ""
        Me.FamilyID.Text = "FamilyID"
        Me.FamilyID.Top = 0!
        Me.FamilyID.Width = 0.5!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text10, Me.Text11, Me.Label15})
        Me.PageFooter.Height = 0.1666667!
        Me.PageFooter.Name = "PageFooter"
        '
        'Text10
        '
        Me.Text10.Height = 0.1666667!
        Me.Text10.Left = 0!
        Me.Text10.Name = "Text10"
        Me.Text10.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-alig"& _ 
    "n: left"
        Me.Text10.Tag = ""
        Me.Text10.Text = "=Format(Date(),""Short Date"")"
        Me.Text10.Top = 0!
        Me.Text10.Width = 2!
        '
        'Text11
        '
        Me.Text11.Height = 0.1666667!
        Me.Text11.Left = 5.5!
        Me.Text11.Name = "Text11"
        Me.Text11.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; "& _ 
    "font-weight: normal; text-align: right"
        Me.Text11.Tag = ""
        Me.Text11.Text = "=""Page "" & [Page] & "" of "" & [Pages]"
        Me.Text11.Top = 0!
        Me.Text11.Width = 1!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = false
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label9})
        Me.ReportHeader.Height = 0.5!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label9
        '
        Me.Label9.Height = 0.4166667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 22pt; font-weight: bold; text-align: center; text-decor"& _ 
    "ation: underline"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Caseload Expiration Report"
        Me.Label9.Top = 0!
        Me.Label9.Width = 6.5!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = false
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 2.59895!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: n"& _ 
    "ormal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.008004151!
        Me.Label15.Width = 1.3021!
        '
        'ExpirationNoticeReport
        '
        Me.MasterReport = false
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERep"& _ 
    "orts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptExpirationNotice]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-"& _ 
                    "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Hea"& _ 
                    "ding2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.ExpirationDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit
    End Sub
    Friend WithEvents ExpirationDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents FamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents FamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Text10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

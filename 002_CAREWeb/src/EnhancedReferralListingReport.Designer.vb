Imports GrapeCity.ActiveReports.Drawing
Imports GrapeCity.ActiveReports.Printing
Imports GrapeCity.ActiveReports.Rendering.Gdi
Imports GrapeCity.ActiveReports.Rendering.Page
Imports GrapeCity.ActiveReports.Rendering.Svg
Imports GrapeCity.ActiveReports.SectionReportModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EnhancedReferralListingReport

    
    Inherits GrapeCity.ActiveReports.SectionReport
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents PrimaryLastName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents PrimaryFirstName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCaseNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblReportDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)

    End Sub
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource =New GrapeCity.ActiveReports.Data.OleDBDataSource
Dim resources As System.ComponentModel.ComponentResourceManager =New System.ComponentModel.ComponentResourceManager(GetType(EnhancedReferralListingReport))
Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
Me.PrimaryLastName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.PrimaryFirstName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.txtCaseNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.txtCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.lblReportDate = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
CType(Me.Label0,System.ComponentModel.ISupportInitialize).BeginInit
CType(Me.Label1,System.ComponentModel.ISupportInitialize).BeginInit
CType(Me.Label2,System.ComponentModel.ISupportInitialize).BeginInit
CType(Me.PrimaryLastName,System.ComponentModel.ISupportInitialize).BeginInit
CType(Me.PrimaryFirstName,System.ComponentModel.ISupportInitialize).BeginInit
CType(Me.txtCaseNumber,System.ComponentModel.ISupportInitialize).BeginInit
CType(Me.txtCount,System.ComponentModel.ISupportInitialize).BeginInit
CType(Me.ReportInfo2,System.ComponentModel.ISupportInitialize).BeginInit
CType(Me.ReportInfo1,System.ComponentModel.ISupportInitialize).BeginInit
CType(Me.Label5,System.ComponentModel.ISupportInitialize).BeginInit
CType(Me.lblReportDate,System.ComponentModel.ISupportInitialize).BeginInit
CType(Me.Label15,System.ComponentModel.ISupportInitialize).BeginInit
CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
Me.PageHeader.BackColor = System.Drawing.Color.White
Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.Label1, Me.Label2})
Me.PageHeader.Height = 0.2916667!
Me.PageHeader.Name = "PageHeader"
Me.Label0.Height = 0.1666667!
Me.Label0.HyperLink = Nothing
Me.Label0.Left = 1.25!
Me.Label0.Name = "Label0"
Me.Label0.Style = "color: Black; font-weight: bold; text-align: left"
Me.Label0.Tag = ""
Me.Label0.Text = "LAST NAME"
Me.Label0.Top = 0!
Me.Label0.Width = 1.75!
Me.Label1.Height = 0.1666667!
Me.Label1.HyperLink = Nothing
Me.Label1.Left = 3!
Me.Label1.Name = "Label1"
Me.Label1.Style = "color: Black; font-weight: bold; text-align: left"
Me.Label1.Tag = ""
Me.Label1.Text = "FIRST NAME"
Me.Label1.Top = 0!
Me.Label1.Width = 1.75!
Me.Label2.Height = 0.1666667!
Me.Label2.HyperLink = Nothing
Me.Label2.Left = 4.75!
Me.Label2.Name = "Label2"
Me.Label2.Style = "color: Black; font-weight: bold; text-align: left"
Me.Label2.Tag = ""
Me.Label2.Text = "CASE NUMBER"
Me.Label2.Top = 0!
Me.Label2.Width = 1.75!
Me.Detail1.BackColor = System.Drawing.Color.White
Me.Detail1.CanGrow = false
Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.PrimaryLastName, Me.PrimaryFirstName, Me.txtCaseNumber, Me.txtCount})
Me.Detail1.Height = 0.2083333!
Me.Detail1.KeepTogether = true
Me.Detail1.Name = "Detail1"
Me.PrimaryLastName.DataField = "PrimaryLastName"
Me.PrimaryLastName.Height = 0.2083333!
Me.PrimaryLastName.Left = 1.25!
Me.PrimaryLastName.Name = "PrimaryLastName"
Me.PrimaryLastName.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
Me.PrimaryLastName.Tag = ""
Me.PrimaryLastName.Text = "PrimaryLastName"
Me.PrimaryLastName.Top = 0!
Me.PrimaryLastName.Width = 1.75!
Me.PrimaryFirstName.DataField = "PrimaryFirstName"
Me.PrimaryFirstName.Height = 0.2083333!
Me.PrimaryFirstName.Left = 3!
Me.PrimaryFirstName.Name = "PrimaryFirstName"
Me.PrimaryFirstName.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
Me.PrimaryFirstName.Tag = ""
Me.PrimaryFirstName.Text = "PrimaryFirstName"
Me.PrimaryFirstName.Top = 0!
Me.PrimaryFirstName.Width = 1.75!
Me.txtCaseNumber.DataField = "CaseNumber"
Me.txtCaseNumber.Height = 0.2083333!
Me.txtCaseNumber.Left = 4.75!
Me.txtCaseNumber.Name = "txtCaseNumber"
Me.txtCaseNumber.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
Me.txtCaseNumber.Tag = ""
Me.txtCaseNumber.Text = "=FormatField([CaseNumber],""FamilyCaseNumber"")"
Me.txtCaseNumber.Top = 0!
Me.txtCaseNumber.Width = 1.75!
Me.txtCount.DataField = "CaseNumber"
Me.txtCount.Height = 0.2083333!
Me.txtCount.Left = 0.625!
Me.txtCount.Name = "txtCount"
Me.txtCount.Style = "background-color: White; color: Black; font-weight: normal; text-align: center" & _ 
    ""
Me.txtCount.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
Me.txtCount.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
Me.txtCount.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
Me.txtCount.Tag = ""
Me.txtCount.Text = "=1"
Me.txtCount.Top = 0!
Me.txtCount.Width = 0.5!
Me.PageFooter.BackColor = System.Drawing.Color.White
Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.Label15})
Me.PageFooter.Name = "PageFooter"
Me.ReportInfo2.CanShrink = true
Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
Me.ReportInfo2.Height = 0.2!
Me.ReportInfo2.Left = 3.875!
Me.ReportInfo2.Name = "ReportInfo2"
Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f"& _ 
    "ont-weight: normal; text-align: right"
Me.ReportInfo2.Top = 0!
Me.ReportInfo2.Width = 3.125!
Me.ReportInfo1.CanShrink = true
Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
Me.ReportInfo1.Height = 0.2!
Me.ReportInfo1.Left = 0!
Me.ReportInfo1.Name = "ReportInfo1"
Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f"& _ 
    "ont-weight: normal"
Me.ReportInfo1.Top = 0!
Me.ReportInfo1.Width = 3.1667!
Me.ReportHeader.BackColor = System.Drawing.Color.White
Me.ReportHeader.CanGrow = false
Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label5, Me.lblReportDate})
Me.ReportHeader.Height = 0.4583333!
Me.ReportHeader.Name = "ReportHeader"
Me.Label5.Height = 0.2916667!
Me.Label5.HyperLink = Nothing
Me.Label5.Left = 0.5!
Me.Label5.Name = "Label5"
Me.Label5.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: center; text-decora"& _ 
    "tion: underline"
Me.Label5.Tag = ""
Me.Label5.Text = "ENHANCED REFERRALS"
Me.Label5.Top = 0!
Me.Label5.Width = 6!
Me.lblReportDate.DataField = "ReportDate"
Me.lblReportDate.Height = 0.2083333!
Me.lblReportDate.HyperLink = Nothing
Me.lblReportDate.Left = 5.416667!
Me.lblReportDate.Name = "lblReportDate"
Me.lblReportDate.Style = "color: Black; font-weight: bold; text-align: right"
Me.lblReportDate.Tag = ""
Me.lblReportDate.Text = ""
Me.lblReportDate.Top = 0.04166667!
Me.lblReportDate.Width = 1.583333!
Me.ReportFooter.BackColor = System.Drawing.Color.White
Me.ReportFooter.CanGrow = false
Me.ReportFooter.Height = 0!
Me.ReportFooter.Name = "ReportFooter"
Me.Label15.Height = 0.1506584!
Me.Label15.HyperLink = Nothing
Me.Label15.Left = 2.849!
Me.Label15.Name = "Label15"
Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: no"& _ 
    "rmal; text-align: center"
Me.Label15.Text = "CARE"
Me.Label15.Top = 0.011!
Me.Label15.Width = 1.3021!
Me.MasterReport = false
OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReport"& _ 
    "s2000.mdb"
OleDBDataSource1.SQL = "Select * from [qrptEnhancedReferralListing]"
Me.DataSource = OleDBDataSource1
Me.PageSettings.Margins.Left = 0.75!
Me.PageSettings.Margins.Right = 0.75!
Me.PageSettings.PaperHeight = 11!
Me.PageSettings.PaperWidth = 8.5!
Me.PrintWidth = 7!
Me.Script = resources.GetString("$this.Script")
Me.Sections.Add(Me.ReportHeader)
Me.Sections.Add(Me.PageHeader)
Me.Sections.Add(Me.Detail1)
Me.Sections.Add(Me.PageFooter)
Me.Sections.Add(Me.ReportFooter)
Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal"& _ 
            "; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita"& _ 
            "lic", "Heading2", "Normal"))
Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
CType(Me.Label0,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.PrimaryLastName,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.PrimaryFirstName,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtCaseNumber,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtCount,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.ReportInfo2,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.ReportInfo1,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label5,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.lblReportDate,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label15,System.ComponentModel.ISupportInitialize).EndInit
CType(Me,System.ComponentModel.ISupportInitialize).EndInit
End Sub
End Class

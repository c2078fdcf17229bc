<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CalWORKsExpirationReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalWORKsExpirationReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.lblFamilyID = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblFamilyName = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblStageExpirationDate = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtStageExpirationDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtCalWORKSStage = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.Text8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
        CType(Me.lblFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblStageExpirationDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStageExpirationDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalWORKSStage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblFamilyID, Me.lblFamilyName, Me.lblStageExpirationDate})
        Me.PageHeader.Name = "PageHeader"
        '
        'lblFamilyID
        '
        Me.lblFamilyID.Height = 0.1666667!
        Me.lblFamilyID.HyperLink = Nothing
        Me.lblFamilyID.Left = 1.0!
        Me.lblFamilyID.Name = "lblFamilyID"
        Me.lblFamilyID.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblFamilyID.Tag = ""
        Me.lblFamilyID.Text = "Family ID"
        Me.lblFamilyID.Top = 0.0!
        Me.lblFamilyID.Width = 0.75!
        '
        'lblFamilyName
        '
        Me.lblFamilyName.Height = 0.1666667!
        Me.lblFamilyName.HyperLink = Nothing
        Me.lblFamilyName.Left = 1.75!
        Me.lblFamilyName.Name = "lblFamilyName"
        Me.lblFamilyName.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblFamilyName.Tag = ""
        Me.lblFamilyName.Text = "Family Name"
        Me.lblFamilyName.Top = 0.0!
        Me.lblFamilyName.Width = 4.75!
        '
        'lblStageExpirationDate
        '
        Me.lblStageExpirationDate.Height = 0.1666667!
        Me.lblStageExpirationDate.HyperLink = Nothing
        Me.lblStageExpirationDate.Left = 0.0!
        Me.lblStageExpirationDate.Name = "lblStageExpirationDate"
        Me.lblStageExpirationDate.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblStageExpirationDate.Tag = ""
        Me.lblStageExpirationDate.Text = "Expiration Date"
        Me.lblStageExpirationDate.Top = 0.0!
        Me.lblStageExpirationDate.Width = 1.0!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyID, Me.txtFamilyName, Me.txtStageExpirationDate})
        Me.Detail1.Height = 0.2083333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 1.0!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.0!
        Me.txtFamilyID.Width = 0.75!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 1.75!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 0.0!
        Me.txtFamilyName.Width = 4.708333!
        '
        'txtStageExpirationDate
        '
        Me.txtStageExpirationDate.DataField = "StageExpirationDate"
        Me.txtStageExpirationDate.Height = 0.1666667!
        Me.txtStageExpirationDate.Left = 0.0!
        Me.txtStageExpirationDate.Name = "txtStageExpirationDate"
        Me.txtStageExpirationDate.OutputFormat = resources.GetString("txtStageExpirationDate.OutputFormat")
        Me.txtStageExpirationDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtStageExpirationDate.Tag = ""
        Me.txtStageExpirationDate.Text = "StageExpirationDate"
        Me.txtStageExpirationDate.Top = 0.0!
        Me.txtStageExpirationDate.Width = 1.0!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Label15})
        Me.PageFooter.Height = 0.2917!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{RunDateTime:MMMM d, yyyy}"
        Me.ReportInfo1.Height = 0.1667!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-family: Times New Roman; font-size: 8pt; font-style: italic; ddo-char-set: 1" &
    ""
        Me.ReportInfo1.Top = 0.125!
        Me.ReportInfo1.Width = 2.615!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.1667!
        Me.ReportInfo2.Left = 4.104!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-family: Times New Roman; font-size: 8pt; font-style: italic; text-align: rig" &
    "ht; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0.125!
        Me.ReportInfo2.Width = 2.396!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3, Me.txtCalWORKSStage, Me.Text13})
        Me.ReportHeader.Height = 0.5833333!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label3
        '
        Me.Label3.Height = 0.2916667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "CalWORKS Expiration Report"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 6.5!
        '
        'txtCalWORKSStage
        '
        Me.txtCalWORKSStage.DataField = "CalWORKsStage"
        Me.txtCalWORKSStage.Height = 0.1666667!
        Me.txtCalWORKSStage.Left = 0.5833333!
        Me.txtCalWORKSStage.Name = "txtCalWORKSStage"
        Me.txtCalWORKSStage.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtCalWORKSStage.Tag = ""
        Me.txtCalWORKSStage.Text = "=[Forms]![frptCalWorksExpiration]![cmbCalWORKSStage].[Column](1)"
        Me.txtCalWORKSStage.Top = 0.375!
        Me.txtCalWORKSStage.Width = 2.333333!
        '
        'Text13
        '
        Me.Text13.CanGrow = False
        Me.Text13.DataField = "ReportMonth"
        Me.Text13.Height = 0.1666667!
        Me.Text13.Left = 0.0!
        Me.Text13.Name = "Text13"
        Me.Text13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: justify"
        Me.Text13.Tag = ""
        Me.Text13.Text = "=[Forms]![frptCalWORKSExpiration]![cmbMonth] & ""/"" & [Forms]![frptCalWORKSExpirati" &
    "on]![cmbYear]"
        Me.Text13.Top = 0.375!
        Me.Text13.Width = 0.5833333!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text8, Me.Label9})
        Me.ReportFooter.Height = 0.2916667!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Text8
        '
        Me.Text8.DataField = "FamilyID"
        Me.Text8.Height = 0.1666667!
        Me.Text8.Left = 0.9166667!
        Me.Text8.Name = "Text8"
        Me.Text8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.Text8.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text8.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.[All]
        Me.Text8.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text8.Tag = ""
        Me.Text8.Text = "=Count([FamilyID])"
        Me.Text8.Top = 0.04166667!
        Me.Text8.Width = 1.0!
        '
        'Label9
        '
        Me.Label9.Height = 0.15625!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.0!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Total Families:"
        Me.Label9.Top = 0.04166667!
        Me.Label9.Width = 0.875!
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 2.599!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: nor" &
    "mal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.131!
        Me.Label15.Width = 1.3021!
        '
        'CalWORKsExpirationReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCalWORKSExpiration]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStageExpirationDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStageExpirationDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalWORKSStage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStageExpirationDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtCalWORKSStage As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Text8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblFamilyID As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblFamilyName As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblStageExpirationDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

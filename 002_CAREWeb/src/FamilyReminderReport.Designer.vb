<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyReminderReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtSpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblFamilySize As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblIncome As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents SpecialistIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SpecialistIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtRunDateTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Overloads Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyReminderReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFamilySize = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblIncome = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.txtRunDateTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SpecialistIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SpecialistIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilySize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRunDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line19, Me.Line20, Me.Label3, Me.txtSpecialistName, Me.lblFamilySize, Me.lblIncome, Me.Label0, Me.Line18, Me.Label23, Me.Label1})
        Me.PageHeader.Height = 1.298611!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4270833!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" & _
    " 24pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Family Reminders Report"
        Me.lblTitle.Top = 0.0!
        Me.lblTitle.Width = 4.208333!
        '
        'Line19
        '
        Me.Line19.Height = 0.0!
        Me.Line19.Left = 0.0!
        Me.Line19.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0.4583333!
        Me.Line19.Width = 7.958333!
        Me.Line19.X1 = 0.0!
        Me.Line19.X2 = 7.958333!
        Me.Line19.Y1 = 0.4583333!
        Me.Line19.Y2 = 0.4583333!
        '
        'Line20
        '
        Me.Line20.Height = 0.0!
        Me.Line20.Left = 0.0!
        Me.Line20.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 0.5!
        Me.Line20.Width = 7.958333!
        Me.Line20.X1 = 0.0!
        Me.Line20.X2 = 7.958333!
        Me.Line20.Y1 = 0.5!
        Me.Line20.Y2 = 0.5!
        '
        'Label3
        '
        Me.Label3.Height = 0.2606667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" & _
    "xt-align: left"
        Me.Label3.Tag = "DetachedLabel"
        Me.Label3.Text = "Specialist:"
        Me.Label3.Top = 0.5833333!
        Me.Label3.Width = 0.9583333!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.DataField = "SPName"
        Me.txtSpecialistName.Height = 0.2083333!
        Me.txtSpecialistName.Left = 1.083333!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " & _
    "12pt; font-weight: bold; text-align: left"
        Me.txtSpecialistName.Tag = ""
        Me.txtSpecialistName.Text = Nothing
        Me.txtSpecialistName.Top = 0.5833333!
        Me.txtSpecialistName.Width = 2.583333!
        '
        'lblFamilySize
        '
        Me.lblFamilySize.Height = 0.3333333!
        Me.lblFamilySize.HyperLink = Nothing
        Me.lblFamilySize.Left = 0.947!
        Me.lblFamilySize.Name = "lblFamilySize"
        Me.lblFamilySize.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.lblFamilySize.Tag = "DetachedLabel"
        Me.lblFamilySize.Text = vbCrLf & "Fam. ID"
        Me.lblFamilySize.Top = 0.965!
        Me.lblFamilySize.Width = 0.5416667!
        '
        'lblIncome
        '
        Me.lblIncome.Height = 0.3333333!
        Me.lblIncome.HyperLink = Nothing
        Me.lblIncome.Left = 1.489!
        Me.lblIncome.Name = "lblIncome"
        Me.lblIncome.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.lblIncome.Tag = "DetachedLabel"
        Me.lblIncome.Text = vbCrLf & "Family Name"
        Me.lblIncome.Top = 0.9580001!
        Me.lblIncome.Width = 1.45825!
        '
        'Label0
        '
        Me.Label0.Height = 0.3333333!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label0.Tag = "DetachedLabel"
        Me.Label0.Text = "Reminder " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Date"
        Me.Label0.Top = 0.9166667!
        Me.Label0.Width = 0.947!
        '
        'Line18
        '
        Me.Line18.Height = 0.0!
        Me.Line18.Left = 0.04166667!
        Me.Line18.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 1.291667!
        Me.Line18.Width = 7.875!
        Me.Line18.X1 = 0.04166667!
        Me.Line18.X2 = 7.916667!
        Me.Line18.Y1 = 1.291667!
        Me.Line18.Y2 = 1.291667!
        '
        'Label23
        '
        Me.Label23.Height = 0.1666667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 3.489!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label23.Tag = "DetachedLabel"
        Me.Label23.Text = "Reminders Memo"
        Me.Label23.Top = 1.125!
        Me.Label23.Width = 1.916667!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 2.947!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label1.Tag = "DetachedLabel"
        Me.Label1.Text = "Type"
        Me.Label1.Top = 1.125!
        Me.Label1.Visible = False
        Me.Label1.Width = 0.5320001!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyID, Me.Text7, Me.Text8, Me.Text22, Me.TextBox1})
        Me.Detail.Height = 0.2083333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.2083333!
        Me.txtFamilyID.Left = 0.947!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & _
    " normal; text-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.0!
        Me.txtFamilyID.Width = 0.5416667!
        '
        'Text7
        '
        Me.Text7.CanGrow = False
        Me.Text7.DataField = "FName"
        Me.Text7.Height = 0.2083333!
        Me.Text7.Left = 1.489!
        Me.Text7.Name = "Text7"
        Me.Text7.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & _
    " normal; text-align: left; white-space: nowrap"
        Me.Text7.Tag = ""
        Me.Text7.Text = "=fixname([PrimaryFirstName],[PrimaryLastName])"
        Me.Text7.Top = 0.0!
        Me.Text7.Width = 1.45825!
        '
        'Text8
        '
        Me.Text8.DataField = "DueDate"
        Me.Text8.Height = 0.2083333!
        Me.Text8.Left = 0.0!
        Me.Text8.Name = "Text8"
        Me.Text8.OutputFormat = resources.GetString("Text8.OutputFormat")
        Me.Text8.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & _
    " normal; text-align: center"
        Me.Text8.Tag = ""
        Me.Text8.Text = "DueDate"
        Me.Text8.Top = 0.0!
        Me.Text8.Width = 0.895!
        '
        'Text22
        '
        Me.Text22.DataField = "Description"
        Me.Text22.Height = 0.2083333!
        Me.Text22.Left = 3.489!
        Me.Text22.Name = "Text22"
        Me.Text22.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & _
    " normal; text-align: left"
        Me.Text22.Tag = ""
        Me.Text22.Text = "Description"
        Me.Text22.Top = 0.0!
        Me.Text22.Width = 4.428!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "Type"
        Me.TextBox1.Height = 0.2083333!
        Me.TextBox1.Left = 2.947!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & _
    " normal; text-align: center"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Type"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Visible = False
        Me.TextBox1.Width = 0.5416667!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo2, Me.txtRunDateTime, Me.Label2})
        Me.PageFooter.Height = 0.375!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.0!
        Me.Line32.Width = 7.958333!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 7.958333!
        Me.Line32.Y1 = 0.0!
        Me.Line32.Y2 = 0.0!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.791999!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" & _
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.115!
        Me.ReportInfo2.Width = 3.125!
        '
        'txtRunDateTime
        '
        Me.txtRunDateTime.Height = 0.2!
        Me.txtRunDateTime.Left = 0.0!
        Me.txtRunDateTime.Name = "txtRunDateTime"
        Me.txtRunDateTime.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic"
        Me.txtRunDateTime.Text = "RunDateTime"
        Me.txtRunDateTime.Top = 0.115!
        Me.txtRunDateTime.Width = 3.167!
        '
        'Label2
        '
        Me.Label2.Height = 0.2391666!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.515876!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
    "ont-weight: normal; text-align: center"
        Me.Label2.Tag = "DetachedLabel"
        Me.Label2.Text = "CARE"
        Me.Label2.Top = 0.115!
        Me.Label2.Width = 0.9469998!
        '
        'SpecialistIDHeader
        '
        Me.SpecialistIDHeader.DataField = "SpecialistID"
        Me.SpecialistIDHeader.Height = 0.0!
        Me.SpecialistIDHeader.Name = "SpecialistIDHeader"
        '
        'SpecialistIDFooter
        '
        Me.SpecialistIDFooter.Height = 0.0!
        Me.SpecialistIDFooter.Name = "SpecialistIDFooter"
        Me.SpecialistIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'FamilyReminderReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyReview]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.978751!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.SpecialistIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.SpecialistIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Head" &
            "ing2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilySize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRunDateTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class

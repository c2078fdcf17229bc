<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SetupParticipantOtherDocuments_ST110AReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupParticipantOtherDocuments_ST110AReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDescription = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDescriptionSpanish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescriptionSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.lblID, Me.lblDescription, Me.Line7, Me.Line8, Me.Line9, Me.Label10})
        Me.PageHeader.Height = 1.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4270833!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.04166667!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "color: #004080; font-size: 20pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "ST1-10A Other Documents - Participant Setup"
        Me.lblTitle.Top = 0.0!
        Me.lblTitle.Width = 7.375!
        '
        'lblID
        '
        Me.lblID.Height = 0.2083333!
        Me.lblID.HyperLink = Nothing
        Me.lblID.Left = 0.0!
        Me.lblID.Name = "lblID"
        Me.lblID.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.lblID.Tag = ""
        Me.lblID.Text = "Document Code"
        Me.lblID.Top = 0.75!
        Me.lblID.Width = 1.541667!
        '
        'lblDescription
        '
        Me.lblDescription.Height = 0.2291667!
        Me.lblDescription.HyperLink = Nothing
        Me.lblDescription.Left = 1.75!
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.lblDescription.Tag = ""
        Me.lblDescription.Text = "Participant Other Documents"
        Me.lblDescription.Top = 0.75!
        Me.lblDescription.Width = 2.458333!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.0!
        Me.Line7.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.4166667!
        Me.Line7.Width = 7.415972!
        Me.Line7.X1 = 0.0!
        Me.Line7.X2 = 7.415972!
        Me.Line7.Y1 = 0.4166667!
        Me.Line7.Y2 = 0.4166667!
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 0.0!
        Me.Line8.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line8.LineWeight = 2.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 0.4583333!
        Me.Line8.Width = 7.415972!
        Me.Line8.X1 = 0.0!
        Me.Line8.X2 = 7.415972!
        Me.Line8.Y1 = 0.4583333!
        Me.Line8.Y2 = 0.4583333!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 0.0!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 1.0!
        Me.Line9.Width = 7.207639!
        Me.Line9.X1 = 0.0!
        Me.Line9.X2 = 7.207639!
        Me.Line9.Y1 = 1.0!
        Me.Line9.Y2 = 1.0!
        '
        'Label10
        '
        Me.Label10.Height = 0.2291667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.291667!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Participant Other Documents (Spanish)"
        Me.Label10.Top = 0.75!
        Me.Label10.Width = 3.125!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtID, Me.txtDescription, Me.txtDescriptionSpanish})
        Me.Detail1.Height = 0.25!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtID
        '
        Me.txtID.DataField = "ParticipantOtherDocumentsCode"
        Me.txtID.Height = 0.2083333!
        Me.txtID.Left = 0.04166667!
        Me.txtID.Name = "txtID"
        Me.txtID.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtID.Tag = ""
        Me.txtID.Text = "ParticipantOtherDocumentsCode"
        Me.txtID.Top = 0.04166667!
        Me.txtID.Width = 1.541667!
        '
        'txtDescription
        '
        Me.txtDescription.DataField = "ParticipantOtherDocuments"
        Me.txtDescription.Height = 0.2083333!
        Me.txtDescription.Left = 1.75!
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtDescription.Tag = ""
        Me.txtDescription.Text = "ParticipantOtherDocuments"
        Me.txtDescription.Top = 0.04166667!
        Me.txtDescription.Width = 2.458333!
        '
        'txtDescriptionSpanish
        '
        Me.txtDescriptionSpanish.DataField = "ParticipantOtherDocumentsSpanish"
        Me.txtDescriptionSpanish.Height = 0.2083333!
        Me.txtDescriptionSpanish.Left = 4.291667!
        Me.txtDescriptionSpanish.Name = "txtDescriptionSpanish"
        Me.txtDescriptionSpanish.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtDescriptionSpanish.Tag = ""
        Me.txtDescriptionSpanish.Text = "ParticipantOtherDocumentsSpanish"
        Me.txtDescriptionSpanish.Top = 0.04166667!
        Me.txtDescriptionSpanish.Width = 3.020833!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line16, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Name = "PageFooter"
        '
        'Line16
        '
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 0.0!
        Me.Line16.LineWeight = 0.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.0!
        Me.Line16.Width = 7.447222!
        Me.Line16.X1 = 0.0!
        Me.Line16.X2 = 7.447222!
        Me.Line16.Y1 = 0.0!
        Me.Line16.Y2 = 0.0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.04200006!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.02916667!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 5.416!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.05!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.31!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.05!
        Me.Label119.Width = 0.7565833!
        '
        'SetupParticipantOtherDocuments_ST110AReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport2" &
    "000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptSetupParticipantOtherDocuments_ST1-10A]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ital" &
            "ic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescriptionSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDescriptionSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblID As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblDescription As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Export.Xls
Imports GrapeCity.ActiveReports.Export.Word
Imports GrapeCity.ActiveReports.Imaging
Imports GrapeCity.ActiveReports.Chart
Imports GrapeCity.ActiveReports.Imaging.EMF
Imports GrapeCity.ActiveReports.Data

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SetupFixedFeeTypeReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Protected Overloads Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SetupFixedFeeTypeReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDescription = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtFixedFeeTypeCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFixedFeeType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFixedFeeTypeCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFixedFeeType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.lblID, Me.lblDescription, Me.Line7, Me.Line8, Me.Line9})
        Me.PageHeader.Height = 0.9583333!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4270833!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "color: #004080; font-size: 24pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Fixed Fee Type"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 4.583333!
        '
        'lblID
        '
        Me.lblID.Height = 0.2395833!
        Me.lblID.HyperLink = Nothing
        Me.lblID.Left = 0!
        Me.lblID.Name = "lblID"
        Me.lblID.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblID.Tag = ""
        Me.lblID.Text = "Code"
        Me.lblID.Top = 0.625!
        Me.lblID.Width = 0.46875!
        '
        'lblDescription
        '
        Me.lblDescription.Height = 0.25!
        Me.lblDescription.HyperLink = Nothing
        Me.lblDescription.Left = 0.5416667!
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblDescription.Tag = ""
        Me.lblDescription.Text = "Description"
        Me.lblDescription.Top = 0.625!
        Me.lblDescription.Width = 1.25!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 0!
        Me.Line7.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.4166667!
        Me.Line7.Width = 6.42!
        Me.Line7.X1 = 0!
        Me.Line7.X2 = 6.42!
        Me.Line7.Y1 = 0.4166667!
        Me.Line7.Y2 = 0.4166667!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 0!
        Me.Line8.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line8.LineWeight = 2.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 0.4583333!
        Me.Line8.Width = 6.42!
        Me.Line8.X1 = 0!
        Me.Line8.X2 = 6.42!
        Me.Line8.Y1 = 0.4583333!
        Me.Line8.Y2 = 0.4583333!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 0!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 0.9166667!
        Me.Line9.Width = 6.42!
        Me.Line9.X1 = 0!
        Me.Line9.X2 = 6.42!
        Me.Line9.Y1 = 0.9166667!
        Me.Line9.Y2 = 0.9166667!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFixedFeeTypeCode, Me.txtFixedFeeType})
        Me.Detail1.Height = 0.25!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtFixedFeeTypeCode
        '
        Me.txtFixedFeeTypeCode.DataField = "FixedFeeTypeCode"
        Me.txtFixedFeeTypeCode.Height = 0.1666667!
        Me.txtFixedFeeTypeCode.Left = 0.04166667!
        Me.txtFixedFeeTypeCode.Name = "txtFixedFeeTypeCode"
        Me.txtFixedFeeTypeCode.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtFixedFeeTypeCode.Tag = ""
        Me.txtFixedFeeTypeCode.Text = "FixedFeeTypeCode"
        Me.txtFixedFeeTypeCode.Top = 0.04166667!
        Me.txtFixedFeeTypeCode.Width = 0.4166667!
        '
        'txtFixedFeeType
        '
        Me.txtFixedFeeType.DataField = "FixedFeeType"
        Me.txtFixedFeeType.Height = 0.1666667!
        Me.txtFixedFeeType.Left = 0.5416667!
        Me.txtFixedFeeType.Name = "txtFixedFeeType"
        Me.txtFixedFeeType.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtFixedFeeType.Tag = ""
        Me.txtFixedFeeType.Text = "FixedFeeType"
        Me.txtFixedFeeType.Top = 0.04166667!
        Me.txtFixedFeeType.Width = 5.875!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line16, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Height = 0.292!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 0!
        Me.Line16.LineWeight = 0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0!
        Me.Line16.Width = 6.415972!
        Me.Line16.X1 = 0!
        Me.Line16.X2 = 6.415972!
        Me.Line16.Y1 = 0!
        Me.Line16.Y2 = 0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0003499985!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.05016667!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.41635!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.04816667!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 2.872058!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.04183333!
        Me.Label119.Width = 0.7565833!
        '
        'SetupFixedFeeTypeReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qlkpFixedFeeType]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.4167!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explicit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub Report_Close(" &
    ")" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Resto" &
    "re" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Sub" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pr" &
    "ivate Sub Report_Open(Cancel As Integer)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Maximize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Su*/"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
    "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Hea" &
    "ding2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFixedFeeTypeCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFixedFeeType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtFixedFeeTypeCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFixedFeeType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblID As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblDescription As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

' Prints a listing of RMR multiplier records. The header holds a title, a double rule and column
' captions, each detail row shows the code, effective date and multiplier of one row, and the
' footer carries the run time, page numbering and a label. The constructor runs
' InitializeComponent, which builds every control, binds the detail text boxes to columns of an
' OLE DB query, and adds the header, detail and footer sections in that order.
Imports GrapeCity.ActiveReports

''' <summary>
''' Layout, data source and sections are all set up in InitializeComponent, so the report has
''' nothing to run until it is called.
''' </summary>
Public Class SetupRMRMultiplierReport
    Inherits SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        ' Nothing is released here beyond what the base class handles.
        MyBase.Dispose(disposing)
    End Sub

#Region " Designer generated code "

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' Detail1 cannot grow and is kept together, so each record fills one 0.21-inch row.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SetupRMRMultiplierReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDescription = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Text2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.lblID, Me.lblDescription, Me.Line7, Me.Line8, Me.Line9, Me.Label1})
        Me.PageHeader.Height = 0.9166667!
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
        Me.lblTitle.Text = "RMR Multiplier Listing"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 4.0!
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
        Me.lblDescription.Left = 0.8333333!
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblDescription.Tag = ""
        Me.lblDescription.Text = "Effective Date"
        Me.lblDescription.Top = 0.625!
        Me.lblDescription.Width = 1.208333!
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
        Me.Line7.Width = 6.5!
        Me.Line7.X1 = 0!
        Me.Line7.X2 = 6.5!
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
        Me.Line8.Width = 6.5!
        Me.Line8.X1 = 0!
        Me.Line8.X2 = 6.5!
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
        Me.Line9.Width = 4.958333!
        Me.Line9.X1 = 0!
        Me.Line9.X2 = 4.958333!
        Me.Line9.Y1 = 0.9166667!
        Me.Line9.Y2 = 0.9166667!
        '
        'Label1
        '
        Me.Label1.Height = 0.25!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 2.333333!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Multiplier"
        Me.Label1.Top = 0.625!
        Me.Label1.Width = 1.25!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text2, Me.Text4, Me.Text5})
        Me.Detail1.Height = 0.2083333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Text2
        '
        Me.Text2.DataField = "RMRMultiplierCode"
        Me.Text2.Height = 0.1666667!
        Me.Text2.Left = 0!
        Me.Text2.Name = "Text2"
        Me.Text2.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; te" &
    "xt-align: left"
        Me.Text2.Tag = ""
        Me.Text2.Text = "RMRMultiplierCode"
        Me.Text2.Top = 0!
        Me.Text2.Width = 0.4583333!
        '
        'Text4
        '
        Me.Text4.DataField = "EffectiveDate"
        Me.Text4.Height = 0.1666667!
        Me.Text4.Left = 0.8333333!
        Me.Text4.Name = "Text4"
        Me.Text4.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; te" &
    "xt-align: left"
        Me.Text4.Tag = ""
        Me.Text4.Text = "EffectiveDate"
        Me.Text4.Top = 0!
        Me.Text4.Width = 1.208333!
        '
        'Text5
        '
        Me.Text5.DataField = "Multiplier"
        Me.Text5.Height = 0.1666667!
        Me.Text5.Left = 2.333333!
        Me.Text5.Name = "Text5"
        Me.Text5.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; te" &
    "xt-align: left"
        Me.Text5.Tag = ""
        Me.Text5.Text = "Multiplier"
        Me.Text5.Top = 0!
        Me.Text5.Width = 1.583333!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line16, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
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
        Me.Line16.Width = 6.5!
        Me.Line16.X1 = 0!
        Me.Line16.X2 = 6.5!
        Me.Line16.Y1 = 0!
        Me.Line16.Y2 = 0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.04199982!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal"
        Me.ReportInfo1.Top = 0.02916666!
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
        Me.ReportInfo2.Top = 0.02716666!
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
        Me.Label119.Top = 0.02083333!
        Me.Label119.Width = 0.7565833!
        '
        'SetupRMRMultiplierReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport" &
    "2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qlkpRMRMultiplier]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explicit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) &
        Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub Report_Close()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Re" &
        "store" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Sub" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "P" &
        "rivate Sub Report_Open(Cancel As Integer)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Maximize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Su*/"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
                    "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' These DataField names must match the column names returned by the qlkpRMRMultiplier query,
    ''' or the boxes are not filled.
    ''' </summary>
    Friend WithEvents Text2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Text4 and Text5 share Left and Width with lblDescription and Label1, so the values line up
    ''' under those captions.
    ''' </summary>
    Friend WithEvents Text4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblID As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblDescription As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line7 and Line8 sit 0.04 inch apart to draw a double rule under the title.
    ''' </summary>
    Friend WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Line9 sits at 0.9167 inch, the header's own height, so it underlines the captions at the
    ''' header's bottom edge.
    ''' </summary>
    Friend WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
#End Region

End Class

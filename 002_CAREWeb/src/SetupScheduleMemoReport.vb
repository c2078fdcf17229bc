''' <summary>
''' Designer-owned section report. Layout and bindings live in InitializeComponent, so change them
''' through the ActiveReports Designer.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class SetupScheduleMemoReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Construction only builds the layout in InitializeComponent, including an OLE DB source that
    ''' selects every row of qlkpScheduleMemo from a fixed local Jet database file.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Adds no cleanup of its own beyond the base report's Dispose.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Despite the NOA names, these controls bind to the ScheduleMemoID, ScheduleMemoType and
    ''' ScheduleMemo fields.
    ''' </summary>
    Friend WithEvents txtNOATemplateID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblNOATemplateID As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Its left edge of 2.208 equals the ID box's 0.125 + 2.083, so the two boxes abut. Its right
    ''' edge at 2.208 + 4.167 = 6.375 lines up with the memo text box (0.125 + 6.25).
    ''' </summary>
    Friend WithEvents txtNOACategoryID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblNOACategoryID As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtTemplateText As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblTemplateText As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Sits in the report header, so the title prints once at the start rather than on every page.
    ''' </summary>
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line14 and Line15 sit 0.0417 inch apart under the title, drawing a double rule.
    ''' </summary>
    Friend WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Draws a full-width 6.5-inch rule along the top edge of the page footer.
    ''' </summary>
    Friend WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SetupScheduleMemoReport))
        Dim OleDBDataSource3 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtNOATemplateID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNOATemplateID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNOACategoryID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNOACategoryID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTemplateText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTemplateText = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtNOATemplateID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNOATemplateID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOACategoryID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNOACategoryID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTemplateText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTemplateText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNOATemplateID, Me.lblNOATemplateID, Me.txtNOACategoryID, Me.lblNOACategoryID, Me.txtTemplateText, Me.lblTemplateText})
        Me.Detail1.Height = 2.583333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtNOATemplateID
        '
        Me.txtNOATemplateID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOATemplateID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOATemplateID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOATemplateID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOATemplateID.DataField = "ScheduleMemoID"
        Me.txtNOATemplateID.Height = 0.2083333!
        Me.txtNOATemplateID.Left = 0.125!
        Me.txtNOATemplateID.Name = "txtNOATemplateID"
        Me.txtNOATemplateID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t"
        Me.txtNOATemplateID.Tag = ""
        Me.txtNOATemplateID.Text = "ScheduleMemoID"
        Me.txtNOATemplateID.Top = 0.2916667!
        Me.txtNOATemplateID.Width = 2.083333!
        '
        'lblNOATemplateID
        '
        Me.lblNOATemplateID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblNOATemplateID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblNOATemplateID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblNOATemplateID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblNOATemplateID.Height = 0.2291667!
        Me.lblNOATemplateID.HyperLink = Nothing
        Me.lblNOATemplateID.Left = 0.125!
        Me.lblNOATemplateID.Name = "lblNOATemplateID"
        Me.lblNOATemplateID.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; " &
    "text-align: left"
        Me.lblNOATemplateID.Tag = ""
        Me.lblNOATemplateID.Text = "Schedule Memo ID"
        Me.lblNOATemplateID.Top = 0.08333334!
        Me.lblNOATemplateID.Width = 1.40625!
        '
        'txtNOACategoryID
        '
        Me.txtNOACategoryID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOACategoryID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOACategoryID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOACategoryID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOACategoryID.DataField = "ScheduleMemoType"
        Me.txtNOACategoryID.Height = 0.2083333!
        Me.txtNOACategoryID.Left = 2.208333!
        Me.txtNOACategoryID.Name = "txtNOACategoryID"
        Me.txtNOACategoryID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t"
        Me.txtNOACategoryID.Tag = ""
        Me.txtNOACategoryID.Text = "ScheduleMemoType"
        Me.txtNOACategoryID.Top = 0.2916667!
        Me.txtNOACategoryID.Width = 4.166667!
        '
        'lblNOACategoryID
        '
        Me.lblNOACategoryID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblNOACategoryID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblNOACategoryID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblNOACategoryID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblNOACategoryID.Height = 0.2291667!
        Me.lblNOACategoryID.HyperLink = Nothing
        Me.lblNOACategoryID.Left = 2.208333!
        Me.lblNOACategoryID.Name = "lblNOACategoryID"
        Me.lblNOACategoryID.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; " &
    "text-align: left"
        Me.lblNOACategoryID.Tag = ""
        Me.lblNOACategoryID.Text = "Schedule Memo Type"
        Me.lblNOACategoryID.Top = 0.08333334!
        Me.lblNOACategoryID.Width = 1.583333!
        '
        'txtTemplateText
        '
        Me.txtTemplateText.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTemplateText.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTemplateText.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTemplateText.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTemplateText.DataField = "ScheduleMemo"
        Me.txtTemplateText.Height = 0.5416667!
        Me.txtTemplateText.Left = 0.125!
        Me.txtTemplateText.Name = "txtTemplateText"
        Me.txtTemplateText.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t"
        Me.txtTemplateText.Tag = ""
        Me.txtTemplateText.Text = "ScheduleMemo"
        Me.txtTemplateText.Top = 0.75!
        Me.txtTemplateText.Width = 6.25!
        '
        'lblTemplateText
        '
        Me.lblTemplateText.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTemplateText.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTemplateText.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTemplateText.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTemplateText.Height = 0.2291667!
        Me.lblTemplateText.HyperLink = Nothing
        Me.lblTemplateText.Left = 0.125!
        Me.lblTemplateText.Name = "lblTemplateText"
        Me.lblTemplateText.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; " &
    "text-align: left"
        Me.lblTemplateText.Tag = ""
        Me.lblTemplateText.Text = "Schedule Memo Text"
        Me.lblTemplateText.Top = 0.5416667!
        Me.lblTemplateText.Width = 1.552083!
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
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 0.0!
        Me.Line16.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.0!
        Me.Line16.Width = 6.5!
        Me.Line16.X1 = 0.0!
        Me.Line16.X2 = 6.5!
        Me.Line16.Y1 = 0.0!
        Me.Line16.Y2 = 0.0!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line14, Me.Line15})
        Me.ReportHeader.Height = 0.625!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4270833!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.08333334!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 24" &
    "pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Schedule Memo Report"
        Me.lblTitle.Top = 0.04166667!
        Me.lblTitle.Width = 3.416667!
        '
        'Line14
        '
        Me.Line14.Height = 0.0!
        Me.Line14.Left = 0.08333334!
        Me.Line14.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line14.LineWeight = 2.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 0.5!
        Me.Line14.Width = 6.416667!
        Me.Line14.X1 = 0.08333334!
        Me.Line14.X2 = 6.5!
        Me.Line14.Y1 = 0.5!
        Me.Line14.Y2 = 0.5!
        '
        'Line15
        '
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 0.08333334!
        Me.Line15.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line15.LineWeight = 2.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 0.5416667!
        Me.Line15.Width = 6.416667!
        Me.Line15.X1 = 0.08333334!
        Me.Line15.X2 = 6.5!
        Me.Line15.Y1 = 0.5416667!
        Me.Line15.Y2 = 0.5416667!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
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
        Me.ReportInfo1.Top = 0.05016666!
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
        Me.ReportInfo2.Top = 0.04816666!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 2.913708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.04183333!
        Me.Label119.Width = 0.7565833!
        '
        'SetupScheduleMemoReport
        '
        Me.MasterReport = False
        OleDBDataSource3.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport" &
    "2000(5.18p1).mdb"
        OleDBDataSource3.SQL = "Select * from [qlkpScheduleMemo]"
        Me.DataSource = OleDBDataSource3
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explicit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub Report_Close()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Restore" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Sub" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub Report_Open(Cancel As Integer)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Maximize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Su*/"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtNOATemplateID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNOATemplateID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOACategoryID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNOACategoryID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTemplateText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTemplateText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Its height is 0, so no band prints at the top of each page.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' Each memo fills a fixed 2.58-inch detail band that is not split across pages.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' Prints the run date and time at the footer's left. ReportInfo2 prints "Page n of m" at the
    ''' right.
    ''' </summary>
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

' Prints an ActiveReports section report of schedule certificates, read through an OLE DB query
' and grouped by certificate status. The constructor calls InitializeComponent, which builds every
' band and control, binds the query as the data source and adds the sections in print order:
' report header, page header, status group header, detail, group footer, page footer, report
' footer. The report header prints the title. Each group header prints the status value and the
' column captions. The detail band prints one line per row, and the page footer prints the run
' time and the page count.
Imports System.ComponentModel
Imports GrapeCity.ActiveReports.PageReportModel

''' <summary>
''' Designer-built section report listing schedule certificates, grouped under a header for each
''' CertificateStatus value. Its data source, layout and sections are all set in
''' InitializeComponent.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class CertificateStatusReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' The constructor must run InitializeComponent, or the report has no sections or data source
    ''' when it runs.
    ''' </summary>
    Public Sub New()
        ' Visual Basic requires MyBase.New to be the first statement, so the base report exists
        ' before InitializeComponent fills in its sections, page settings and style sheet.
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Only forwards to the base class; this report holds nothing of its own to release.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the report designer
    'or the report designer might not work properly.
    'It can be modified by using the report designer.
    'Do not modify it by using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CertificateStatusReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtScheduleID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.CertificateStatusHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CertificateStatusFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildName, Me.txtProviderName, Me.txtScheduleID, Me.txtStartDate, Me.txtStopDate})
        Me.Detail1.Height = 0.25!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.15625!
        Me.txtChildName.Left = 0.125!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.04166667!
        Me.txtChildName.Width = 1.541667!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.15625!
        Me.txtProviderName.Left = 1.75!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.04166667!
        Me.txtProviderName.Width = 2.708333!
        '
        'txtScheduleID
        '
        Me.txtScheduleID.DataField = "ScheduleID"
        Me.txtScheduleID.Height = 0.15625!
        Me.txtScheduleID.Left = 4.583333!
        Me.txtScheduleID.Name = "txtScheduleID"
        Me.txtScheduleID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtScheduleID.Tag = ""
        Me.txtScheduleID.Text = "ScheduleID"
        Me.txtScheduleID.Top = 0.04166667!
        Me.txtScheduleID.Width = 0.75!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.15625!
        Me.txtStartDate.Left = 5.583333!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 0.04166667!
        Me.txtStartDate.Width = 0.75!
        '
        'txtStopDate
        '
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.Height = 0.15625!
        Me.txtStopDate.Left = 6.666667!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.OutputFormat = resources.GetString("txtStopDate.OutputFormat")
        Me.txtStopDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtStopDate.Tag = ""
        Me.txtStopDate.Text = "StopDate"
        Me.txtStopDate.Top = 0.04166667!
        Me.txtStopDate.Width = 0.75!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line24, Me.ReportInfo1, Me.ReportInfo3, Me.Label15})
        Me.PageFooter.Height = 0.375!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line24
        '
        Me.Line24.Height = 0.0!
        Me.Line24.Left = 0.04166667!
        Me.Line24.LineColor = System.Drawing.Color.Silver
        Me.Line24.LineWeight = 3.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Tag = ""
        Me.Line24.Top = 0.1666667!
        Me.Line24.Width = 7.416667!
        Me.Line24.X1 = 0.04166667!
        Me.Line24.X2 = 7.458333!
        Me.Line24.Y1 = 0.1666667!
        Me.Line24.Y2 = 0.1666667!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0417!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal"
        Me.ReportInfo1.Top = 0.1667!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo3
        '
        Me.ReportInfo3.CanShrink = True
        Me.ReportInfo3.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo3.Height = 0.2!
        Me.ReportInfo3.Left = 4.333!
        Me.ReportInfo3.Name = "ReportInfo3"
        Me.ReportInfo3.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal; text-align: right"
        Me.ReportInfo3.Top = 0.175!
        Me.ReportInfo3.Width = 3.125!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line25, Me.Label72})
        Me.ReportHeader.Height = 0.6666667!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Line25
        '
        Me.Line25.Height = 0.0!
        Me.Line25.Left = 0.0!
        Me.Line25.LineColor = System.Drawing.Color.Silver
        Me.Line25.LineWeight = 3.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Tag = ""
        Me.Line25.Top = 0.5416667!
        Me.Line25.Width = 7.416667!
        Me.Line25.X1 = 0.0!
        Me.Line25.X2 = 7.416667!
        Me.Line25.Y1 = 0.5416667!
        Me.Line25.Y2 = 0.5416667!
        '
        'Label72
        '
        Me.Label72.Height = 0.375!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 0.0!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 2" &
    "0pt; font-style: italic; font-weight: bold; text-align: left"
        Me.Label72.Tag = ""
        Me.Label72.Text = "Schedule Certificate Status"
        Me.Label72.Top = 0.04166667!
        Me.Label72.Width = 4.666667!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'CertificateStatusHeader
        '
        Me.CertificateStatusHeader.BackColor = System.Drawing.Color.White
        Me.CertificateStatusHeader.CanShrink = True
        Me.CertificateStatusHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line23, Me.Label30, Me.txtStatus, Me.Label33, Me.Label59, Me.Label60, Me.Label61, Me.Label62})
        Me.CertificateStatusHeader.DataField = "CertificateStatus"
        Me.CertificateStatusHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.CertificateStatusHeader.Height = 0.5104167!
        Me.CertificateStatusHeader.KeepTogether = True
        Me.CertificateStatusHeader.Name = "CertificateStatusHeader"
        '
        'Line23
        '
        Me.Line23.Height = 0.0!
        Me.Line23.Left = 0.0!
        Me.Line23.LineColor = System.Drawing.Color.Navy
        Me.Line23.LineWeight = 2.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Tag = ""
        Me.Line23.Top = 0.5!
        Me.Line23.Width = 7.458333!
        Me.Line23.X1 = 0.0!
        Me.Line23.X2 = 7.458333!
        Me.Line23.Y1 = 0.5!
        Me.Line23.Y2 = 0.5!
        '
        'Label30
        '
        Me.Label30.Height = 0.2083333!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.04166667!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.Label30.Tag = "DetachedLabel"
        Me.Label30.Text = "Status"
        Me.Label30.Top = 0.0!
        Me.Label30.Width = 0.4479167!
        '
        'txtStatus
        '
        Me.txtStatus.DataField = "CertificateStatus"
        Me.txtStatus.Height = 0.1875!
        Me.txtStatus.Left = 0.5833333!
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Style = "color: Black; font-weight: bold; text-align: left"
        Me.txtStatus.Tag = ""
        Me.txtStatus.Text = "CertificateStatus"
        Me.txtStatus.Top = 0.02083333!
        Me.txtStatus.Width = 4.041667!
        '
        'Label33
        '
        Me.Label33.Height = 0.2083333!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.125!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.Label33.Tag = "DetachedLabel"
        Me.Label33.Text = "Child Name"
        Me.Label33.Top = 0.25!
        Me.Label33.Width = 0.8125!
        '
        'Label59
        '
        Me.Label59.Height = 0.2083333!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 1.75!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.Label59.Tag = "DetachedLabel"
        Me.Label59.Text = "Provider Name"
        Me.Label59.Top = 0.25!
        Me.Label59.Width = 1.041667!
        '
        'Label60
        '
        Me.Label60.Height = 0.2083333!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 4.541667!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.Label60.Tag = "DetachedLabel"
        Me.Label60.Text = "Schedule ID"
        Me.Label60.Top = 0.25!
        Me.Label60.Width = 0.8333333!
        '
        'Label61
        '
        Me.Label61.Height = 0.2083333!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 5.583333!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.Label61.Tag = "DetachedLabel"
        Me.Label61.Text = "Start Date"
        Me.Label61.Top = 0.25!
        Me.Label61.Width = 0.6979167!
        '
        'Label62
        '
        Me.Label62.Height = 0.2083333!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 6.625!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.Label62.Tag = "DetachedLabel"
        Me.Label62.Text = "Stop Date"
        Me.Label62.Top = 0.25!
        Me.Label62.Width = 0.6666667!
        '
        'CertificateStatusFooter
        '
        Me.CertificateStatusFooter.Height = 0.0!
        Me.CertificateStatusFooter.Name = "CertificateStatusFooter"
        Me.CertificateStatusFooter.Visible = False
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.099!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: no" &
    "rmal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.193!
        Me.Label15.Width = 1.3021!
        '
        'CertificateStatusReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CARERep" &
    "orts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCertificateStatus]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.CertificateStatusHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.CertificateStatusFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
            "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' The page header has zero height and no controls, so column captions appear once per status
    ''' group rather than once per page.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' Each data row prints as one detail band, and KeepTogether stops a row from splitting across
    ''' a page break.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    ''' <summary>
    ''' The five detail text boxes bind by DataField to query columns of the same name. The two date
    ''' boxes take their OutputFormat from the resource file.
    ''' </summary>
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtScheduleID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' This silver rule runs across the page footer above the run time and page count.
    ''' </summary>
    Friend WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' A new group starts each time CertificateStatus changes from one row to the next, so rows
    ''' must arrive sorted by status or a status will be split into several groups.
    ''' </summary>
    Private WithEvents CertificateStatusHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' This navy rule sits at the bottom of the group header, beneath the column captions.
    ''' </summary>
    Friend WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The text box binds to the same field the group is keyed on, so it shows the status of the
    ''' current group.
    ''' </summary>
    Friend WithEvents txtStatus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Each caption label's Left roughly matches its detail column. For example, Label59 and
    ''' txtProviderName both start at 1.75 inches.
    ''' </summary>
    Friend WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' This footer pairs with the status header. With zero height and Visible off, nothing prints
    ''' after each group.
    ''' </summary>
    Private WithEvents CertificateStatusFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' The report fills in the run date and time when it runs.
    ''' </summary>
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo3 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

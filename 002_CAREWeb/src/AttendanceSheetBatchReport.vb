' Defines a section report that lists attendance sheets grouped by batch and, within each batch,
' by child. InitializeComponent runs once from the constructor. It creates every control and binds
' the text boxes to columns of an OLE DB query. It then adds the sections in the order page
' header, batch header, child header, detail, child footer, batch footer and page footer, and that
' order sets how the groups nest. All sizes are in inches: 8.5-inch paper minus two 0.25 margins
' leaves 8.0, of which PrintWidth uses 7.85.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

''' <summary>
''' The designer rewrites InitializeComponent, so hand edits there can be lost.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class AttendanceSheetBatchReport
    Inherits SectionReport

    ''' <summary>
    ''' Every control field stays Nothing, and the report has no data source or sections, until
    ''' InitializeComponent runs here.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the designer.
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Fixed at 0.458 inches because CanGrow is off; it holds the title from 0 to 0.375 and two
    ''' navy rules at 0.375 and 0.4167, which form a double underline.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' One pass per record, with captions at top 0.042 above values at 0.208; KeepTogether stops a
    ''' page break from splitting a caption from its value.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetBatchReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line79 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line80 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TimeSheetID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.MonthOfService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TimeSheetStatusGroup = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.BatchNumberHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.BatchNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.BatchCreated = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.BatchNumberFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.BatchCreatedByUserID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label193 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label194 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeSheetID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonthOfService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeSheetStatusGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchCreated, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchCreatedByUserID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.CanGrow = False
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label52, Me.Line79, Me.Line80})
        Me.PageHeader.Height = 0.4583333!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label52
        '
        Me.Label52.Height = 0.375!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 0!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: #333399; font-size: 20pt; font-weight: bold; text-align: left"
        Me.Label52.Tag = ""
        Me.Label52.Text = "Attendance Sheet Batch Report"
        Me.Label52.Top = 0!
        Me.Label52.Width = 7.875!
        '
        'Line79
        '
        Me.Line79.Height = 0!
        Me.Line79.Left = 0!
        Me.Line79.LineColor = System.Drawing.Color.Navy
        Me.Line79.LineWeight = 2.0!
        Me.Line79.Name = "Line79"
        Me.Line79.Tag = ""
        Me.Line79.Top = 0.375!
        Me.Line79.Width = 7.875!
        Me.Line79.X1 = 0!
        Me.Line79.X2 = 7.875!
        Me.Line79.Y1 = 0.375!
        Me.Line79.Y2 = 0.375!
        '
        'Line80
        '
        Me.Line80.Height = 0!
        Me.Line80.Left = 0!
        Me.Line80.LineColor = System.Drawing.Color.Navy
        Me.Line80.LineWeight = 2.0!
        Me.Line80.Name = "Line80"
        Me.Line80.Tag = ""
        Me.Line80.Top = 0.4166667!
        Me.Line80.Width = 7.875!
        Me.Line80.X1 = 0!
        Me.Line80.X2 = 7.875!
        Me.Line80.Y1 = 0.4166667!
        Me.Line80.Y2 = 0.4166667!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TimeSheetID, Me.Label5, Me.SpecialistName, Me.Label8, Me.MonthOfService, Me.Label9, Me.TimeSheetStatusGroup, Me.Label10, Me.Line17})
        Me.Detail1.Height = 0.4479167!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'TimeSheetID
        '
        Me.TimeSheetID.CanGrow = False
        Me.TimeSheetID.DataField = "TimeSheetID"
        Me.TimeSheetID.Height = 0.1666667!
        Me.TimeSheetID.Left = 0.5833333!
        Me.TimeSheetID.Name = "TimeSheetID"
        Me.TimeSheetID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TimeSheetID.Tag = ""
        Me.TimeSheetID.Text = "TimeSheetID"
        Me.TimeSheetID.Top = 0.2083333!
        Me.TimeSheetID.Width = 0.8729166!
        '
        'Label5
        '
        Me.Label5.Height = 0.15625!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.5833333!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Att. Sheet ID:"
        Me.Label5.Top = 0.04166667!
        Me.Label5.Width = 0.8729166!
        '
        'SpecialistName
        '
        Me.SpecialistName.CanGrow = False
        Me.SpecialistName.DataField = "SpecialistName"
        Me.SpecialistName.Height = 0.1666667!
        Me.SpecialistName.Left = 1.541667!
        Me.SpecialistName.Name = "SpecialistName"
        Me.SpecialistName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.SpecialistName.Tag = ""
        Me.SpecialistName.Text = "SpecialistName"
        Me.SpecialistName.Top = 0.2083333!
        Me.SpecialistName.Width = 1.957639!
        '
        'Label8
        '
        Me.Label8.Height = 0.15625!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.541667!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Specialist:"
        Me.Label8.Top = 0.04166667!
        Me.Label8.Width = 0.8645833!
        '
        'MonthOfService
        '
        Me.MonthOfService.CanGrow = False
        Me.MonthOfService.DataField = "MonthOfService"
        Me.MonthOfService.Height = 0.1666667!
        Me.MonthOfService.Left = 3.583333!
        Me.MonthOfService.Name = "MonthOfService"
        Me.MonthOfService.OutputFormat = resources.GetString("MonthOfService.OutputFormat")
        Me.MonthOfService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.MonthOfService.Tag = ""
        Me.MonthOfService.Text = "MonthOfService"
        Me.MonthOfService.Top = 0.2083333!
        Me.MonthOfService.Width = 1.041667!
        '
        'Label9
        '
        Me.Label9.Height = 0.15625!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 3.583333!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Month Of Service:"
        Me.Label9.Top = 0.04166667!
        Me.Label9.Width = 1.041667!
        '
        'TimeSheetStatusGroup
        '
        Me.TimeSheetStatusGroup.DataField = "TimeSheetStatusGroup"
        Me.TimeSheetStatusGroup.Height = 0.1666667!
        Me.TimeSheetStatusGroup.Left = 4.708333!
        Me.TimeSheetStatusGroup.Name = "TimeSheetStatusGroup"
        Me.TimeSheetStatusGroup.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TimeSheetStatusGroup.Tag = ""
        Me.TimeSheetStatusGroup.Text = "TimeSheetStatusGroup"
        Me.TimeSheetStatusGroup.Top = 0.2083333!
        Me.TimeSheetStatusGroup.Width = 1.541667!
        '
        'Label10
        '
        Me.Label10.Height = 0.15625!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.708333!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Attendance Sheet Status Group:"
        Me.Label10.Top = 0.04166667!
        Me.Label10.Width = 1.989667!
        '
        'Line17
        '
        Me.Line17.Height = 0!
        Me.Line17.Left = 0!
        Me.Line17.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 0.4166667!
        Me.Line17.Width = 7.85!
        Me.Line17.X1 = 0!
        Me.Line17.X2 = 7.85!
        Me.Line17.Y1 = 0.4166667!
        Me.Line17.Y2 = 0.4166667!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.Line32, Me.Label15})
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.1667!
        Me.ReportInfo2.Left = 4.0!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 3.8333!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.1667!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal"
        Me.ReportInfo1.Top = 0.0000333339!
        Me.ReportInfo1.Width = 3.5!
        '
        'Line32
        '
        Me.Line32.Height = 0!
        Me.Line32.Left = 0!
        Me.Line32.LineWeight = 0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.0!
        Me.Line32.Width = 7.85!
        Me.Line32.X1 = 0!
        Me.Line32.X2 = 7.85!
        Me.Line32.Y1 = 0.0!
        Me.Line32.Y2 = 0.0!
        '
        'BatchNumberHeader
        '
        Me.BatchNumberHeader.BackColor = System.Drawing.Color.White
        Me.BatchNumberHeader.CanGrow = False
        Me.BatchNumberHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.BatchNumber, Me.Label1, Me.BatchCreated, Me.Label2, Me.Line16})
        Me.BatchNumberHeader.DataField = "BatchNumber"
        Me.BatchNumberHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.BatchNumberHeader.KeepTogether = True
        Me.BatchNumberHeader.Name = "BatchNumberHeader"
        '
        'BatchNumber
        '
        Me.BatchNumber.DataField = "BatchNumber"
        Me.BatchNumber.Height = 0.1666667!
        Me.BatchNumber.Left = 0.9583333!
        Me.BatchNumber.Name = "BatchNumber"
        Me.BatchNumber.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.BatchNumber.Tag = ""
        Me.BatchNumber.Text = "BatchNumber"
        Me.BatchNumber.Top = 0.04166667!
        Me.BatchNumber.Width = 1.0!
        '
        'Label1
        '
        Me.Label1.Height = 0.15625!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.04166667!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Batch Number:"
        Me.Label1.Top = 0.04166667!
        Me.Label1.Width = 0.875!
        '
        'BatchCreated
        '
        Me.BatchCreated.DataField = "BatchCreated"
        Me.BatchCreated.Height = 0.1666667!
        Me.BatchCreated.Left = 3.083333!
        Me.BatchCreated.Name = "BatchCreated"
        Me.BatchCreated.OutputFormat = resources.GetString("BatchCreated.OutputFormat")
        Me.BatchCreated.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.BatchCreated.Tag = ""
        Me.BatchCreated.Text = "BatchCreated"
        Me.BatchCreated.Top = 0.04166667!
        Me.BatchCreated.Width = 2.166667!
        '
        'Label2
        '
        Me.Label2.Height = 0.15625!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.166667!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Batch Created:"
        Me.Label2.Top = 0.04166667!
        Me.Label2.Width = 0.875!
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 0!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.25!
        Me.Line16.Width = 7.85!
        Me.Line16.X1 = 0!
        Me.Line16.X2 = 7.85!
        Me.Line16.Y1 = 0.25!
        Me.Line16.Y2 = 0.25!
        '
        'BatchNumberFooter
        '
        Me.BatchNumberFooter.BackColor = System.Drawing.Color.White
        Me.BatchNumberFooter.CanGrow = False
        Me.BatchNumberFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.BatchCreatedByUserID, Me.Label4, Me.Text11, Me.Label12, Me.Line15, Me.Line13})
        Me.BatchNumberFooter.Height = 0.2083333!
        Me.BatchNumberFooter.KeepTogether = True
        Me.BatchNumberFooter.Name = "BatchNumberFooter"
        '
        'BatchCreatedByUserID
        '
        Me.BatchCreatedByUserID.CanGrow = False
        Me.BatchCreatedByUserID.DataField = "BatchCreatedByUser"
        Me.BatchCreatedByUserID.Height = 0.1666667!
        Me.BatchCreatedByUserID.Left = 1.125!
        Me.BatchCreatedByUserID.Name = "BatchCreatedByUserID"
        Me.BatchCreatedByUserID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.BatchCreatedByUserID.Tag = ""
        Me.BatchCreatedByUserID.Text = "BatchCreatedByUser"
        Me.BatchCreatedByUserID.Top = 0.04166667!
        Me.BatchCreatedByUserID.Width = 1.583333!
        '
        'Label4
        '
        Me.Label4.Height = 0.15625!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.04166667!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Batch Created By:"
        Me.Label4.Top = 0.04166667!
        Me.Label4.Width = 1.041667!
        '
        'Text11
        '
        Me.Text11.DataField = "TimeSheetID"
        Me.Text11.Height = 0.1666667!
        Me.Text11.Left = 7.291667!
        Me.Text11.Name = "Text11"
        Me.Text11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.Text11.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text11.SummaryGroup = "BatchNumberHeader"
        Me.Text11.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text11.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text11.Tag = ""
        Me.Text11.Text = "=Count([TimeSheetID])"
        Me.Text11.Top = 0.04166667!
        Me.Text11.Width = 0.5416667!
        '
        'Label12
        '
        Me.Label12.Height = 0.15625!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.916667!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Total Scanned in Batch:"
        Me.Label12.Top = 0.04166667!
        Me.Label12.Width = 1.333333!
        '
        'Line15
        '
        Me.Line15.Height = 0!
        Me.Line15.Left = 0!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 0.0!
        Me.Line15.Width = 7.85!
        Me.Line15.X1 = 0!
        Me.Line15.X2 = 7.85!
        Me.Line15.Y1 = 0.0!
        Me.Line15.Y2 = 0.0!
        '
        'Line13
        '
        Me.Line13.Height = 0!
        Me.Line13.Left = 0.0!
        Me.Line13.LineWeight = 2.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 0.2083333!
        Me.Line13.Width = 7.85!
        Me.Line13.X1 = 0.0!
        Me.Line13.X2 = 7.85!
        Me.Line13.Y1 = 0.2083333!
        Me.Line13.Y2 = 0.2083333!
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.BackColor = System.Drawing.Color.White
        Me.ChildIDHeader.CanGrow = False
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text18, Me.Label193, Me.txtChildName, Me.Label194})
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.ChildIDHeader.KeepTogether = True
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'Text18
        '
        Me.Text18.DataField = "ChildID"
        Me.Text18.Height = 0.1666667!
        Me.Text18.Left = 0.5833333!
        Me.Text18.Name = "Text18"
        Me.Text18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.Text18.Tag = ""
        Me.Text18.Text = "ChildID"
        Me.Text18.Top = 0.04166667!
        Me.Text18.Width = 0.5!
        '
        'Label193
        '
        Me.Label193.Height = 0.1666667!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 0.04166667!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label193.Tag = ""
        Me.Label193.Text = "Child ID:"
        Me.Label193.Top = 0.04166667!
        Me.Label193.Width = 0.5!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 1.583333!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.04166667!
        Me.txtChildName.Width = 4.666667!
        '
        'Label194
        '
        Me.Label194.Height = 0.1666667!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 1.166667!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label194.Tag = ""
        Me.Label194.Text = "Name:"
        Me.Label194.Top = 0.04166667!
        Me.Label194.Width = 0.4166667!
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0.0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.27395!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: nor" &
    "mal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.04967081!
        Me.Label15.Width = 1.3021!
        '
        'AttendanceSheetBatchReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimeSheetBatch]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.85!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.BatchNumberHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.BatchNumberFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size:" &
            " 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeSheetID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonthOfService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeSheetStatusGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchCreated, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchCreatedByUserID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents TimeSheetID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents SpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Its display format is read from the resource file rather than set in code, as is the format
    ''' for BatchCreated.
    ''' </summary>
    Friend WithEvents MonthOfService As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Unlike the other detail fields, this one may grow and wrap.
    ''' </summary>
    Friend WithEvents TimeSheetStatusGroup As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Dotted rule at 0.4167, just inside the 0.4479 detail height, marking the boundary between
    ''' records.
    ''' </summary>
    Friend WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line79 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line80 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Groups on BatchNumber, and ChildIDHeader nests inside it on ChildID. A group breaks whenever
    ''' the field value changes, so rows must arrive ordered by batch, then child.
    ''' </summary>
    Private WithEvents BatchNumberHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents BatchNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents BatchCreated As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Fixed at 0.2083 inches, framed by a thin rule at its top and a heavier 2-point rule at
    ''' 0.2083, its bottom edge.
    ''' </summary>
    Private WithEvents BatchNumberFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Bound to the BatchCreatedByUser field, not an ID.
    ''' </summary>
    Friend WithEvents BatchCreatedByUserID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Counts TimeSheetID values and resets at each new batch. SummaryGroup must match the name
    ''' "BatchNumberHeader", so renaming that header breaks the count.
    ''' </summary>
    Friend WithEvents Text11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' Bound to ChildID, the same field ChildIDHeader groups on, so it prints once per child.
    ''' </summary>
    Friend WithEvents Text18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label193 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label194 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Zero height, so it prints nothing, but it closes the ChildID group inside the batch group.
    ''' </summary>
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Starts at 4.0 with width 3.8333, ending at 7.8333, inside the 7.85 print width.
    ''' </summary>
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

''' <summary>
''' Lays out a printable check report from the qrptCheck query: a check face with payee, amount in
''' words, date and amount, a stub header with column titles, and one line per detail row. Records
''' are grouped by check number, then page counter, then DuplicateValue, then the combined
''' DuplicateValue-plus-stub value, and the check-number footer starts a new page after each check.
''' ReportStart has to run first, because it loads the _CheckFormat, _CheckStubFormat and
''' _PrintCheckNumber parameters into fields that the later Format handlers read. DataInitialize
''' registers the combined grouping field and FetchData fills it for every row. The Format handlers
''' then switch controls on and off, and the stub footers share the last seen check number through a
''' field.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class CheckReport_SelriTor

    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Assigned from the face's check number only on follow-on pages, in PageCounterHeader_Format.
    ''' </summary>
    Dim currentCheckNumber As Integer = 0
    ''' <summary>
    ''' The check number seen at the previous stub footer. It starts at 0, so the first footer
    ''' always counts as a new check.
    ''' </summary>
    Dim currentCheckNumberFooter As Integer = 0
    Dim duplicateValue As Short = 0
    ''' <summary>
    ''' Loaded in ReportStart from _PrintCheckNumber and read by DuplicateValueHeader_Format on each
    ''' pass of the check face.
    ''' </summary>
    Dim printCheckNumber As Boolean
    ''' <summary>
    ''' Loaded in ReportStart from the _CheckFormat parameter.
    ''' </summary>
    Dim checkFormat As Integer
    ''' <summary>
    ''' Loaded in ReportStart. A value of 0 turns line detail on, and any other value turns it off.
    ''' </summary>
    Dim checkStubFormat As Integer
    ''' <summary>
    ''' Worked out once in ReportStart, then reused by Detail_Format for each row so the "@" matches
    ''' the column visibility.
    ''' </summary>
    Dim showDetail As Boolean
    ''' <summary>
    ''' Incremented in Detail_Format, once for each detail row that is formatted.
    ''' </summary>
    Dim countDetailLines As Integer = 0

    ''' <summary>
    ''' InitializeComponent builds every section and control, binds the OLE DB data source and loads
    ''' the report script, so it has to run before the report is used.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' Can shrink and is kept together, so a single line item is never split across two pages.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CheckReport_SelriTor))
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtUnits = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblUnitsAtRate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtIsDummyRecord = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCareTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.DuplicateValueHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblVoid = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPayTo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPayToAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPayToCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStringTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPayToName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCheckTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCheckDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCheckNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCheckCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNonNegotiable = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDirectDeposit = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGroupPageNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDuplicateValue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDetailCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLastPageDetail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPageCounter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DuplicateValueFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.DuplicateValuePlusStubHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDescription = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblUnits = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblRate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblRateType = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text37 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text39 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStub = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblCareTime = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.DuplicateValuePlusStubFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtFinalTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblCheckTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtLastpage = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGroupPageNumber_Footer = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGroupTotalPages_Footer = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckNumberHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.CheckNumberFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PageCounterHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PageCounterFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUnitsAtRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIsDummyRecord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCareTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVoid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayToAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayToCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStringTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayToName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNonNegotiable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDirectDeposit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupPageNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDuplicateValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetailCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLastPageDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCareTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCheckTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLastpage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupPageNumber_Footer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupTotalPages_Footer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0.0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanShrink = True
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ChildName, Me.ProgramID, Me.StartDate, Me.StopDate, Me.txtUnits, Me.txtRate, Me.lblUnitsAtRate, Me.txtRateType, Me.txtIsDummyRecord, Me.Text14, Me.txtCareTime})
        Me.Detail.Height = 0.1564173!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'ChildName
        '
        Me.ChildName.DataField = "ChildName"
        Me.ChildName.Height = 0.1458333!
        Me.ChildName.Left = 1.167!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.ChildName.Tag = ""
        Me.ChildName.Text = "ChildName"
        Me.ChildName.Top = 0.0!
        Me.ChildName.Width = 1.625!
        '
        'ProgramID
        '
        Me.ProgramID.DataField = "ProgramID"
        Me.ProgramID.Height = 0.1458333!
        Me.ProgramID.Left = 0.7503331!
        Me.ProgramID.Name = "ProgramID"
        Me.ProgramID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.ProgramID.Tag = ""
        Me.ProgramID.Text = "ProgramID"
        Me.ProgramID.Top = 0.0!
        Me.ProgramID.Width = 0.375!
        '
        'StartDate
        '
        Me.StartDate.DataField = "StartDate"
        Me.StartDate.Height = 0.1458333!
        Me.StartDate.Left = 2.833666!
        Me.StartDate.Name = "StartDate"
        Me.StartDate.OutputFormat = resources.GetString("StartDate.OutputFormat")
        Me.StartDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.StartDate.Tag = ""
        Me.StartDate.Text = "StartDate"
        Me.StartDate.Top = 0.0!
        Me.StartDate.Width = 0.8333333!
        '
        'StopDate
        '
        Me.StopDate.DataField = "StopDate"
        Me.StopDate.Height = 0.1458333!
        Me.StopDate.Left = 3.708666!
        Me.StopDate.Name = "StopDate"
        Me.StopDate.OutputFormat = resources.GetString("StopDate.OutputFormat")
        Me.StopDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.StopDate.Tag = ""
        Me.StopDate.Text = "StopDate"
        Me.StopDate.Top = 0.0!
        Me.StopDate.Width = 0.8333333!
        '
        'txtUnits
        '
        Me.txtUnits.DataField = "Units"
        Me.txtUnits.Height = 0.1458333!
        Me.txtUnits.Left = 4.583666!
        Me.txtUnits.Name = "txtUnits"
        Me.txtUnits.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtUnits.Tag = ""
        Me.txtUnits.Text = "Units"
        Me.txtUnits.Top = 0.0!
        Me.txtUnits.Width = 0.5!
        '
        'txtRate
        '
        Me.txtRate.DataField = "Rate"
        Me.txtRate.Height = 0.1458333!
        Me.txtRate.Left = 5.333666!
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtRate.Tag = ""
        Me.txtRate.Text = "Rate"
        Me.txtRate.Top = 0.0!
        Me.txtRate.Width = 0.6666667!
        '
        'lblUnitsAtRate
        '
        Me.lblUnitsAtRate.Height = 0.1458333!
        Me.lblUnitsAtRate.HyperLink = Nothing
        Me.lblUnitsAtRate.Left = 5.125333!
        Me.lblUnitsAtRate.Name = "lblUnitsAtRate"
        Me.lblUnitsAtRate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblUnitsAtRate.Tag = ""
        Me.lblUnitsAtRate.Text = "@"
        Me.lblUnitsAtRate.Top = 0.0!
        Me.lblUnitsAtRate.Width = 0.1666667!
        '
        'txtRateType
        '
        Me.txtRateType.DataField = "RateType"
        Me.txtRateType.Height = 0.1458333!
        Me.txtRateType.Left = 6.042!
        Me.txtRateType.Name = "txtRateType"
        Me.txtRateType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtRateType.Tag = ""
        Me.txtRateType.Text = "RateType"
        Me.txtRateType.Top = 0.0!
        Me.txtRateType.Width = 0.8333333!
        '
        'txtIsDummyRecord
        '
        Me.txtIsDummyRecord.DataField = "IsDummyRecord"
        Me.txtIsDummyRecord.Height = 0.125!
        Me.txtIsDummyRecord.Left = 0.0003330708!
        Me.txtIsDummyRecord.Name = "txtIsDummyRecord"
        Me.txtIsDummyRecord.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtIsDummyRecord.Tag = "Detail=3"
        Me.txtIsDummyRecord.Text = "IsDummyRecord"
        Me.txtIsDummyRecord.Top = 0.0!
        Me.txtIsDummyRecord.Visible = False
        Me.txtIsDummyRecord.Width = 0.6666667!
        '
        'Text14
        '
        Me.Text14.DataField = "Total"
        Me.Text14.Height = 0.1458333!
        Me.Text14.Left = 6.875333!
        Me.Text14.Name = "Text14"
        Me.Text14.OutputFormat = resources.GetString("Text14.OutputFormat")
        Me.Text14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text14.Tag = ""
        Me.Text14.Text = "Total"
        Me.Text14.Top = 0.0!
        Me.Text14.Width = 0.75!
        '
        'txtCareTime
        '
        Me.txtCareTime.DataField = "CareTime"
        Me.txtCareTime.Height = 0.1458333!
        Me.txtCareTime.Left = 7.625333!
        Me.txtCareTime.Name = "txtCareTime"
        Me.txtCareTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtCareTime.Tag = ""
        Me.txtCareTime.Text = "CareTime"
        Me.txtCareTime.Top = 0.0!
        Me.txtCareTime.Width = 0.2916667!
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.0!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'DuplicateValueHeader
        '
        Me.DuplicateValueHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblVoid, Me.txtPayTo, Me.txtPayToAddress, Me.txtPayToCityStateZip, Me.txtStringTotal, Me.txtPayToName, Me.txtCheckTotal, Me.txtCheckDate, Me.txtCheckNumber, Me.txtCheckCount, Me.lblNonNegotiable, Me.txtDirectDeposit, Me.txtGroupPageNumber, Me.txtDuplicateValue, Me.txtDetailCount, Me.txtLastPageDetail})
        Me.DuplicateValueHeader.DataField = "DuplicateValue"
        Me.DuplicateValueHeader.Height = 2.948!
        Me.DuplicateValueHeader.KeepTogether = True
        Me.DuplicateValueHeader.Name = "DuplicateValueHeader"
        Me.DuplicateValueHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'lblVoid
        '
        Me.lblVoid.Height = 2.229167!
        Me.lblVoid.HyperLink = Nothing
        Me.lblVoid.Left = 0.04166668!
        Me.lblVoid.Name = "lblVoid"
        Me.lblVoid.Style = "color: Black; font-size: 127pt; font-weight: normal; text-align: center"
        Me.lblVoid.Tag = ""
        Me.lblVoid.Text = "**VOID**"
        Me.lblVoid.Top = 0.3541667!
        Me.lblVoid.Visible = False
        Me.lblVoid.Width = 7.958333!
        '
        'txtPayTo
        '
        Me.txtPayTo.DataField = "PayTo"
        Me.txtPayTo.Height = 0.2!
        Me.txtPayTo.Left = 1.218!
        Me.txtPayTo.Name = "txtPayTo"
        Me.txtPayTo.Style = "color: Black; font-weight: normal; text-align: left"
        Me.txtPayTo.Tag = ""
        Me.txtPayTo.Text = "PayTo"
        Me.txtPayTo.Top = 1.2!
        Me.txtPayTo.Width = 5.166667!
        '
        'txtPayToAddress
        '
        Me.txtPayToAddress.DataField = "PayToAddress"
        Me.txtPayToAddress.Height = 0.1666667!
        Me.txtPayToAddress.Left = 0.7500001!
        Me.txtPayToAddress.Name = "txtPayToAddress"
        Me.txtPayToAddress.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtPayToAddress.Tag = ""
        Me.txtPayToAddress.Text = "PayToAddress"
        Me.txtPayToAddress.Top = 2.0!
        Me.txtPayToAddress.Width = 3.625!
        '
        'txtPayToCityStateZip
        '
        Me.txtPayToCityStateZip.DataField = "PayToCityStateZip"
        Me.txtPayToCityStateZip.Height = 0.1666667!
        Me.txtPayToCityStateZip.Left = 0.7500001!
        Me.txtPayToCityStateZip.Name = "txtPayToCityStateZip"
        Me.txtPayToCityStateZip.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtPayToCityStateZip.Tag = ""
        Me.txtPayToCityStateZip.Text = "PayToCityStateZip"
        Me.txtPayToCityStateZip.Top = 2.167!
        Me.txtPayToCityStateZip.Width = 3.625!
        '
        'txtStringTotal
        '
        Me.txtStringTotal.DataField = "TotalString"
        Me.txtStringTotal.Height = 0.1770833!
        Me.txtStringTotal.Left = 0.6670001!
        Me.txtStringTotal.Name = "txtStringTotal"
        Me.txtStringTotal.Style = "color: Black; font-weight: normal; text-align: left"
        Me.txtStringTotal.Tag = ""
        Me.txtStringTotal.Text = "TotalString"
        Me.txtStringTotal.Top = 1.517!
        Me.txtStringTotal.Width = 5.166667!
        '
        'txtPayToName
        '
        Me.txtPayToName.DataField = "PayTo"
        Me.txtPayToName.Height = 0.1666667!
        Me.txtPayToName.Left = 0.7500001!
        Me.txtPayToName.Name = "txtPayToName"
        Me.txtPayToName.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtPayToName.Tag = ""
        Me.txtPayToName.Text = "PayTo"
        Me.txtPayToName.Top = 1.833!
        Me.txtPayToName.Width = 3.625!
        '
        'txtCheckTotal
        '
        Me.txtCheckTotal.DataField = "CheckTotal"
        Me.txtCheckTotal.Height = 0.2!
        Me.txtCheckTotal.Left = 6.833!
        Me.txtCheckTotal.Name = "txtCheckTotal"
        Me.txtCheckTotal.OutputFormat = resources.GetString("txtCheckTotal.OutputFormat")
        Me.txtCheckTotal.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtCheckTotal.Tag = ""
        Me.txtCheckTotal.Text = "CheckTotal"
        Me.txtCheckTotal.Top = 1.2!
        Me.txtCheckTotal.Width = 1.041667!
        '
        'txtCheckDate
        '
        Me.txtCheckDate.DataField = "CheckDate"
        Me.txtCheckDate.Height = 0.25!
        Me.txtCheckDate.Left = 6.823!
        Me.txtCheckDate.Name = "txtCheckDate"
        Me.txtCheckDate.OutputFormat = resources.GetString("txtCheckDate.OutputFormat")
        Me.txtCheckDate.Style = "color: Black; font-weight: normal; text-align: left"
        Me.txtCheckDate.Tag = ""
        Me.txtCheckDate.Text = "CheckDate"
        Me.txtCheckDate.Top = 0.617!
        Me.txtCheckDate.Width = 1.041667!
        '
        'txtCheckNumber
        '
        Me.txtCheckNumber.DataField = "CheckNumber"
        Me.txtCheckNumber.Height = 0.25!
        Me.txtCheckNumber.Left = 6.531!
        Me.txtCheckNumber.Name = "txtCheckNumber"
        Me.txtCheckNumber.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: right"
        Me.txtCheckNumber.Tag = ""
        Me.txtCheckNumber.Text = "CheckNumber"
        Me.txtCheckNumber.Top = 0.142!
        Me.txtCheckNumber.Width = 1.333333!
        '
        'txtCheckCount
        '
        Me.txtCheckCount.DistinctField = "1"
        Me.txtCheckCount.Height = 0.1666667!
        Me.txtCheckCount.Left = 0.4166667!
        Me.txtCheckCount.Name = "txtCheckCount"
        Me.txtCheckCount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtCheckCount.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCheckCount.Tag = ""
        Me.txtCheckCount.Text = "=1"
        Me.txtCheckCount.Top = 0.9166667!
        Me.txtCheckCount.Visible = False
        Me.txtCheckCount.Width = 0.3333333!
        '
        'lblNonNegotiable
        '
        Me.lblNonNegotiable.Height = 0.25!
        Me.lblNonNegotiable.HyperLink = Nothing
        Me.lblNonNegotiable.Left = 4.875!
        Me.lblNonNegotiable.Name = "lblNonNegotiable"
        Me.lblNonNegotiable.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.lblNonNegotiable.Tag = ""
        Me.lblNonNegotiable.Text = "COPY NON-NEGOTIABLE"
        Me.lblNonNegotiable.Top = 2.0!
        Me.lblNonNegotiable.Visible = False
        Me.lblNonNegotiable.Width = 2.833333!
        '
        'txtDirectDeposit
        '
        Me.txtDirectDeposit.DataField = "DirectDeposit"
        Me.txtDirectDeposit.Height = 0.1666667!
        Me.txtDirectDeposit.Left = 2.708333!
        Me.txtDirectDeposit.Name = "txtDirectDeposit"
        Me.txtDirectDeposit.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtDirectDeposit.Tag = ""
        Me.txtDirectDeposit.Text = "DirectDeposit"
        Me.txtDirectDeposit.Top = 0.3333333!
        Me.txtDirectDeposit.Visible = False
        Me.txtDirectDeposit.Width = 1.0!
        '
        'txtGroupPageNumber
        '
        Me.txtGroupPageNumber.Height = 0.1979167!
        Me.txtGroupPageNumber.Left = 0.0!
        Me.txtGroupPageNumber.Name = "txtGroupPageNumber"
        Me.txtGroupPageNumber.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtGroupPageNumber.SummaryGroup = "DuplicateValueHeader"
        Me.txtGroupPageNumber.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtGroupPageNumber.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txtGroupPageNumber.Text = Nothing
        Me.txtGroupPageNumber.Top = 0.0!
        Me.txtGroupPageNumber.Visible = False
        Me.txtGroupPageNumber.Width = 1.0!
        '
        'txtDuplicateValue
        '
        Me.txtDuplicateValue.DataField = "DuplicateValue"
        Me.txtDuplicateValue.Height = 0.1666667!
        Me.txtDuplicateValue.Left = 1.948!
        Me.txtDuplicateValue.Name = "txtDuplicateValue"
        Me.txtDuplicateValue.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtDuplicateValue.Tag = ""
        Me.txtDuplicateValue.Text = "DuplicateValue"
        Me.txtDuplicateValue.Top = 0.167!
        Me.txtDuplicateValue.Visible = False
        Me.txtDuplicateValue.Width = 1.0!
        '
        'txtDetailCount
        '
        Me.txtDetailCount.DataField = "DetailCount"
        Me.txtDetailCount.Height = 0.06200001!
        Me.txtDetailCount.Left = 3.51!
        Me.txtDetailCount.Name = "txtDetailCount"
        Me.txtDetailCount.Style = "background-color: DarkRed"
        Me.txtDetailCount.SummaryGroup = "DuplicateValuePlusStubHeader"
        Me.txtDetailCount.Text = "detailCount"
        Me.txtDetailCount.Top = 2.834!
        Me.txtDetailCount.Visible = False
        Me.txtDetailCount.Width = 0.4791667!
        '
        'txtLastPageDetail
        '
        Me.txtLastPageDetail.DataField = "lastpage"
        Me.txtLastPageDetail.Height = 0.125!
        Me.txtLastPageDetail.Left = 5.469!
        Me.txtLastPageDetail.Name = "txtLastPageDetail"
        Me.txtLastPageDetail.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtLastPageDetail.Tag = "Detail=3"
        Me.txtLastPageDetail.Text = "lastpage"
        Me.txtLastPageDetail.Top = 2.625!
        Me.txtLastPageDetail.Visible = False
        Me.txtLastPageDetail.Width = 0.6666667!
        '
        'txtPageCounter
        '
        Me.txtPageCounter.DataField = "PageCounter"
        Me.txtPageCounter.Height = 0.25!
        Me.txtPageCounter.Left = 6.229!
        Me.txtPageCounter.Name = "txtPageCounter"
        Me.txtPageCounter.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtPageCounter.Tag = ""
        Me.txtPageCounter.Text = "PageCounter"
        Me.txtPageCounter.Top = 0.0!
        Me.txtPageCounter.Width = 1.041667!
        '
        'DuplicateValueFooter
        '
        Me.DuplicateValueFooter.Height = 0.0!
        Me.DuplicateValueFooter.Name = "DuplicateValueFooter"
        '
        'DuplicateValuePlusStubHeader
        '
        Me.DuplicateValuePlusStubHeader.CanShrink = True
        Me.DuplicateValuePlusStubHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label20, Me.Label22, Me.Label23, Me.Label25, Me.Label27, Me.Label28, Me.lblDescription, Me.lblUnits, Me.lblRate, Me.lblRateType, Me.Text37, Me.Text39, Me.Label40, Me.txtStub, Me.Label33, Me.lblCareTime, Me.Line21, Me.ReportInfo1})
        Me.DuplicateValuePlusStubHeader.DataField = "DuplicateValuePlusStub"
        Me.DuplicateValuePlusStubHeader.Height = 1.649667!
        Me.DuplicateValuePlusStubHeader.KeepTogether = True
        Me.DuplicateValuePlusStubHeader.Name = "DuplicateValuePlusStubHeader"
        '
        'Label20
        '
        Me.Label20.Height = 0.2916667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.0!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label20.Tag = "Detail=1"
        Me.Label20.Text = "Check #" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Provider"
        Me.Label20.Top = 0.9160001!
        Me.Label20.Width = 0.7916667!
        '
        'Label22
        '
        Me.Label22.Height = 0.2916667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.7916667!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label22.Tag = "Detail=1"
        Me.Label22.Text = "Prog" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ID"
        Me.Label22.Top = 0.9160001!
        Me.Label22.Width = 0.2916667!
        '
        'Label23
        '
        Me.Label23.Height = 0.2916667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 1.083333!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label23.Tag = "Detail=1"
        Me.Label23.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Child Name"
        Me.Label23.Top = 0.9160001!
        Me.Label23.Width = 0.7083333!
        '
        'Label25
        '
        Me.Label25.Height = 0.2916667!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 2.791667!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "                Care"
        Me.Label25.Top = 0.9160001!
        Me.Label25.Width = 1.708333!
        '
        'Label27
        '
        Me.Label27.Height = 0.2916667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 2.791667!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label27.Tag = "Detail=1"
        Me.Label27.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Start"
        Me.Label27.Top = 0.9160001!
        Me.Label27.Width = 0.8333333!
        '
        'Label28
        '
        Me.Label28.Height = 0.2916667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 3.708333!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label28.Tag = "Detail=1"
        Me.Label28.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Stop"
        Me.Label28.Top = 0.9160001!
        Me.Label28.Width = 0.7916667!
        '
        'lblDescription
        '
        Me.lblDescription.Height = 0.2916667!
        Me.lblDescription.HyperLink = Nothing
        Me.lblDescription.Left = 4.541667!
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblDescription.Tag = ""
        Me.lblDescription.Text = "Description"
        Me.lblDescription.Top = 0.9160001!
        Me.lblDescription.Width = 0.8333333!
        '
        'lblUnits
        '
        Me.lblUnits.Height = 0.2916667!
        Me.lblUnits.HyperLink = Nothing
        Me.lblUnits.Left = 4.541667!
        Me.lblUnits.Name = "lblUnits"
        Me.lblUnits.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblUnits.Tag = "Detail=1"
        Me.lblUnits.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quan."
        Me.lblUnits.Top = 0.9160001!
        Me.lblUnits.Width = 0.75!
        '
        'lblRate
        '
        Me.lblRate.Height = 0.2916667!
        Me.lblRate.HyperLink = Nothing
        Me.lblRate.Left = 5.291667!
        Me.lblRate.Name = "lblRate"
        Me.lblRate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.lblRate.Tag = "Detail=1"
        Me.lblRate.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rate"
        Me.lblRate.Top = 0.9160001!
        Me.lblRate.Width = 0.6666667!
        '
        'lblRateType
        '
        Me.lblRateType.Height = 0.2916667!
        Me.lblRateType.HyperLink = Nothing
        Me.lblRateType.Left = 6.0!
        Me.lblRateType.Name = "lblRateType"
        Me.lblRateType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblRateType.Tag = "Detail=1"
        Me.lblRateType.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Period"
        Me.lblRateType.Top = 0.9160001!
        Me.lblRateType.Width = 0.8333333!
        '
        'Text37
        '
        Me.Text37.DataField = "ProviderName"
        Me.Text37.Height = 0.1666667!
        Me.Text37.Left = 0.0!
        Me.Text37.Name = "Text37"
        Me.Text37.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text37.Tag = "Detail=1"
        Me.Text37.Text = "ProviderName"
        Me.Text37.Top = 1.416!
        Me.Text37.Width = 5.208333!
        '
        'Text39
        '
        Me.Text39.DataField = "CheckNumber"
        Me.Text39.Height = 0.1666667!
        Me.Text39.Left = 1.167333!
        Me.Text39.Name = "Text39"
        Me.Text39.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text39.Tag = "Detail=1"
        Me.Text39.Text = "CheckNumber"
        Me.Text39.Top = 1.249333!
        Me.Text39.Width = 1.333333!
        '
        'Label40
        '
        Me.Label40.Height = 0.1666667!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.7090001!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label40.Tag = "Detail=1"
        Me.Label40.Text = "CHECK:"
        Me.Label40.Top = 1.249333!
        Me.Label40.Width = 0.4583333!
        '
        'txtStub
        '
        Me.txtStub.DataField = "stub"
        Me.txtStub.Height = 0.1666667!
        Me.txtStub.Left = 6.125!
        Me.txtStub.Name = "txtStub"
        Me.txtStub.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtStub.Tag = "Detail=3"
        Me.txtStub.Text = "stub"
        Me.txtStub.Top = 1.416!
        Me.txtStub.Visible = False
        Me.txtStub.Width = 0.6666667!
        '
        'Label33
        '
        Me.Label33.Height = 0.2916667!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 6.875!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label33.Tag = ""
        Me.Label33.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Total"
        Me.Label33.Top = 0.916333!
        Me.Label33.Width = 0.75!
        '
        'lblCareTime
        '
        Me.lblCareTime.Height = 0.2916667!
        Me.lblCareTime.HyperLink = Nothing
        Me.lblCareTime.Left = 7.625!
        Me.lblCareTime.Name = "lblCareTime"
        Me.lblCareTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.lblCareTime.Tag = ""
        Me.lblCareTime.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type"
        Me.lblCareTime.Top = 0.916333!
        Me.lblCareTime.Width = 0.2916667!
        '
        'Line21
        '
        Me.Line21.Height = 0.0!
        Me.Line21.Left = 0.0!
        Me.Line21.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line21.LineWeight = 0.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = "Detail=1"
        Me.Line21.Top = 1.207666!
        Me.Line21.Width = 7.875!
        Me.Line21.X1 = 0.0!
        Me.Line21.X2 = 7.875!
        Me.Line21.Y1 = 1.207666!
        Me.Line21.Y2 = 1.207666!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy}"
        Me.ReportInfo1.Height = 0.1660001!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-style: normal; font-wei" &
    "ght: normal"
        Me.ReportInfo1.SummaryGroup = "DuplicateValuePlusStubHeader"
        Me.ReportInfo1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.ReportInfo1.Top = 1.25!
        Me.ReportInfo1.Width = 0.7090001!
        '
        'DuplicateValuePlusStubFooter
        '
        Me.DuplicateValuePlusStubFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFinalTotal, Me.lblCheckTotal, Me.txtLastpage, Me.txtGroupPageNumber_Footer, Me.txtGroupTotalPages_Footer})
        Me.DuplicateValuePlusStubFooter.Height = 0.1458333!
        Me.DuplicateValuePlusStubFooter.Name = "DuplicateValuePlusStubFooter"
        '
        'txtFinalTotal
        '
        Me.txtFinalTotal.DataField = "CheckTotal"
        Me.txtFinalTotal.Height = 0.1458333!
        Me.txtFinalTotal.Left = 6.916667!
        Me.txtFinalTotal.Name = "txtFinalTotal"
        Me.txtFinalTotal.OutputFormat = resources.GetString("txtFinalTotal.OutputFormat")
        Me.txtFinalTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtFinalTotal.Tag = ""
        Me.txtFinalTotal.Text = "CheckTotal"
        Me.txtFinalTotal.Top = 0.0!
        Me.txtFinalTotal.Visible = False
        Me.txtFinalTotal.Width = 0.75!
        '
        'lblCheckTotal
        '
        Me.lblCheckTotal.Height = 0.1458333!
        Me.lblCheckTotal.HyperLink = Nothing
        Me.lblCheckTotal.Left = 6.135417!
        Me.lblCheckTotal.Name = "lblCheckTotal"
        Me.lblCheckTotal.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblCheckTotal.Tag = ""
        Me.lblCheckTotal.Text = "Check Total:"
        Me.lblCheckTotal.Top = 0.0!
        Me.lblCheckTotal.Visible = False
        Me.lblCheckTotal.Width = 0.7604167!
        '
        'txtLastpage
        '
        Me.txtLastpage.DataField = "lastpage"
        Me.txtLastpage.Height = 0.125!
        Me.txtLastpage.Left = 0!
        Me.txtLastpage.Name = "txtLastpage"
        Me.txtLastpage.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtLastpage.Tag = "Detail=3"
        Me.txtLastpage.Text = "lastpage"
        Me.txtLastpage.Top = 0.0!
        Me.txtLastpage.Visible = False
        Me.txtLastpage.Width = 0.6666667!
        '
        'txtGroupPageNumber_Footer
        '
        Me.txtGroupPageNumber_Footer.Height = 0.1455833!
        Me.txtGroupPageNumber_Footer.Left = 1.312!
        Me.txtGroupPageNumber_Footer.Name = "txtGroupPageNumber_Footer"
        Me.txtGroupPageNumber_Footer.SummaryGroup = "DuplicateValueHeader"
        Me.txtGroupPageNumber_Footer.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtGroupPageNumber_Footer.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txtGroupPageNumber_Footer.Text = Nothing
        Me.txtGroupPageNumber_Footer.Top = 0.0!
        Me.txtGroupPageNumber_Footer.Visible = False
        Me.txtGroupPageNumber_Footer.Width = 1.0!
        '
        'txtGroupTotalPages_Footer
        '
        Me.txtGroupTotalPages_Footer.Height = 0.1455833!
        Me.txtGroupTotalPages_Footer.Left = 2.708!
        Me.txtGroupTotalPages_Footer.Name = "txtGroupTotalPages_Footer"
        Me.txtGroupTotalPages_Footer.SummaryGroup = "DuplicateValueHeader"
        Me.txtGroupTotalPages_Footer.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txtGroupTotalPages_Footer.Text = Nothing
        Me.txtGroupTotalPages_Footer.Top = 0.0!
        Me.txtGroupTotalPages_Footer.Visible = False
        Me.txtGroupTotalPages_Footer.Width = 1.0!
        '
        'CheckNumberHeader
        '
        Me.CheckNumberHeader.DataField = "CheckNumber"
        Me.CheckNumberHeader.Height = 0.0!
        Me.CheckNumberHeader.Name = "CheckNumberHeader"
        '
        'CheckNumberFooter
        '
        Me.CheckNumberFooter.Height = 0.0!
        Me.CheckNumberFooter.Name = "CheckNumberFooter"
        Me.CheckNumberFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'PageCounterHeader
        '
        Me.PageCounterHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPageCounter})
        Me.PageCounterHeader.DataField = "PageCounter"
        Me.PageCounterHeader.Name = "PageCounterHeader"
        Me.PageCounterHeader.Visible = False
        '
        'PageCounterFooter
        '
        Me.PageCounterFooter.Height = 0.0!
        Me.PageCounterFooter.Name = "PageCounterFooter"
        '
        'CheckReport_SelriTor
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCheck]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.166!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.166!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.CheckNumberHeader)
        Me.Sections.Add(Me.PageCounterHeader)
        Me.Sections.Add(Me.DuplicateValueHeader)
        Me.Sections.Add(Me.DuplicateValuePlusStubHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.DuplicateValuePlusStubFooter)
        Me.Sections.Add(Me.DuplicateValueFooter)
        Me.Sections.Add(Me.PageCounterFooter)
        Me.Sections.Add(Me.CheckNumberFooter)
        Me.Sections.Add(Me.PageFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
            "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUnitsAtRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIsDummyRecord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCareTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVoid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayToAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayToCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStringTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayToName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNonNegotiable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDirectDeposit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupPageNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDuplicateValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastPageDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCareTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCheckTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastpage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupPageNumber_Footer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupTotalPages_Footer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents StartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents StopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtUnits As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblUnitsAtRate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Hidden control bound to IsDummyRecord. Detail_Format reads its value for each row.
    ''' </summary>
    Private WithEvents txtIsDummyRecord As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCareTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Groups on DuplicateValue and repeats on every page, so the check face controls it holds are
    ''' redrawn on each page of a check.
    ''' </summary>
    Private WithEvents DuplicateValueHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents lblVoid As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPayTo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPayToAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPayToCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStringTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPayToName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCheckTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCheckDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Sits in the repeating check face. Both the stub footer and the page-counter handler read its
    ''' value.
    ''' </summary>
    Private WithEvents txtCheckNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Hidden running count of "=1" over the group.
    ''' </summary>
    Private WithEvents txtCheckCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblNonNegotiable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDirectDeposit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents DuplicateValueFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents DuplicateValuePlusStubHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents DuplicateValuePlusStubFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Zero-height header that groups on CheckNumber. Its footer forces a new page after each
    ''' check, so two checks never share a page.
    ''' </summary>
    Private WithEvents CheckNumberHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents CheckNumberFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDescription As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblUnits As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblRate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblRateType As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text37 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text39 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStub As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblCareTime As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFinalTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblCheckTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Hidden copy of the row's lastpage value. The stub footer compares it with the page counter
    ''' to decide whether to show the total.
    ''' </summary>
    Private WithEvents txtLastpage As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Hidden page-count summaries over DuplicateValueHeader, none of them visible on the page.
    ''' </summary>
    Private WithEvents txtGroupPageNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtGroupPageNumber_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtGroupTotalPages_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    ''' <summary>
    ''' Bound to PageCounter inside a hidden header. Its value of 1 marks the first page of a check.
    ''' </summary>
    Private WithEvents txtPageCounter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDuplicateValue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDetailCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLastPageDetail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Hidden header grouping on PageCounter. It carries no visible output and exists so its Format
    ''' event fires each time the page counter changes.
    ''' </summary>
    Private WithEvents PageCounterHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PageCounterFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private Sub CheckReport_SelriTor_DataInitialize(sender As Object, e As System.EventArgs) Handles Me.DataInitialize
        ' DuplicateValuePlusStubHeader groups on this calculated field, so it has to be registered
        ' here, before any record is fetched.
        Me.Fields.Add("DuplicateValuePlusStub")
    End Sub
    Private Sub CheckReport_SelriTor_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Combines the two values for each row so that a change in either DuplicateValue or Stub
        ' starts a new stub header group.
        Me.Fields("DuplicateValuePlusStub").Value = Me.Fields("DuplicateValue").Value + Me.Fields("Stub").Value
    End Sub

    ''' <summary>
    ''' Runs once before any section is formatted, so the visibility set here is the starting state
    ''' for every page.
    ''' </summary>
    Private Sub CheckReport_SelriTor_ReportStart(sender As Object, e As System.EventArgs) Handles Me.ReportStart
        ' set page parameters
        checkFormat = CType(Me.Parameters("_CheckFormat").Value, Integer)
        ' Both values are cast straight from the report parameters, so the caller has to supply
        ' them before the run starts.
        checkStubFormat = CType(Me.Parameters("_CheckStubFormat").Value, Integer)
        printCheckNumber = CType(Me.Parameters("_PrintCheckNumber").Value, Boolean)
        ' Line detail shows only when the stub format is 0. Any other value hides the description,
        ' units, rate, period and care-type columns.
        showDetail = (checkStubFormat = 0)
        ' These settings hold for the whole run. Only lblUnitsAtRate is set again later, for each
        ' row.
        lblDescription.Visible = showDetail
        lblUnits.Visible = showDetail
        txtUnits.Visible = showDetail
        lblUnitsAtRate.Visible = showDetail
        lblRate.Visible = showDetail
        txtRate.Visible = showDetail
        lblRateType.Visible = showDetail
        txtRateType.Visible = showDetail
        lblCareTime.Visible = showDetail
        txtCareTime.Visible = showDetail
    End Sub

    ''' <summary>
    ''' Fires each time the check face is formatted, including the repeats on later pages.
    ''' </summary>
    Private Sub DuplicateValueHeader_Format(sender As Object, e As System.EventArgs) Handles DuplicateValueHeader.Format
        ' The check number on the check face follows the _PrintCheckNumber setting on every page.
        txtCheckNumber.Visible = (printCheckNumber)
    End Sub

    Private Sub Detail_Format(sender As Object, e As System.EventArgs) Handles Detail.Format
        ' Counts every detail row across the whole report. Nothing in this class resets it per
        ' check.
        countDetailLines += 1
        ' Detail runs once per row, so this is checked for every row. The "@" between units and
        ' rate is hidden on rows whose IsDummyRecord is 1, and is always hidden when detail is
        ' off.
        lblUnitsAtRate.Visible = showDetail And Not (txtIsDummyRecord.Value = 1)
    End Sub

    Private Sub DuplicateValuePlusStubFooter_Format(sender As Object, e As System.EventArgs) Handles DuplicateValuePlusStubFooter.Format
        ' A check total is shown on even pages when the check number differs from the one seen at
        ' the previous stub footer. Otherwise it is shown only when the page counter matches the
        ' row's last page.
        If ((Me.PageNumber Mod 2 = 0) And (currentCheckNumberFooter <> Utilities.DefaultIfEmpty(txtCheckNumber.Value, 0))) Then
            ' Example: a footer on page 4 showing check 1002, while the previous footer stored
            ' 1001. 4 Mod 2 is 0 and the numbers differ, so the total is shown.
            lblCheckTotal.Visible = True
            txtFinalTotal.Visible = True
        Else
            ' Example: on page 3 with counter 2 and lastpage 2, the values match and the total
            ' shows. With lastpage 3 it stays hidden.
            lblCheckTotal.Visible = IIf(txtPageCounter.Value = txtLastpage.Value, True, False)
            txtFinalTotal.Visible = IIf(txtPageCounter.Value = txtLastpage.Value, True, False)
        End If

        ' On even page numbers the total shows when the check number differs from the previous one.
        If ((Me.PageNumber Mod 2 = 0) And (currentCheckNumberFooter <> Utilities.DefaultIfEmpty(txtCheckNumber.Value, 0))) Then
            lblCheckTotal.Visible = True
            txtFinalTotal.Visible = True
        End If

        ' Remembers the check number for the next footer's comparison. An empty value is stored as
        ' 0.
        If currentCheckNumberFooter <> txtCheckNumber.Value Then
            ' Updated only after both comparisons above, so they still see the previous footer's
            ' number. Updating it earlier would make the even-page test match its own check and
            ' never fire.
            currentCheckNumberFooter = Utilities.DefaultIfEmpty(txtCheckNumber.Value, 0)
        End If
    End Sub

    Private Sub PageCounterHeader_Format(sender As Object, e As System.EventArgs) Handles PageCounterHeader.Format
        ' Only the first page of a check (counter 1) carries the payee, amount in words, date and
        ' amount. The controls sit in DuplicateValueHeader, which repeats on every page, so each
        ' page takes the state set by the latest page-counter header.
        If txtPageCounter.Value = 1 Then
            ' Set back to visible on purpose, because a follow-on page of the previous check may
            ' have hidden them and visibility carries over between formats.
            txtPayTo.Visible = True
            txtPayToAddress.Visible = True
            txtPayToCityStateZip.Visible = True
            txtPayToName.Visible = True
            txtStringTotal.Visible = True
            txtCheckDate.Visible = True
            txtCheckTotal.Visible = True
            ' Cleared on the first page, because a follow-on page of the previous check may have
            ' turned it on.
            lblVoid.Visible = False
        Else
            txtPayTo.Visible = False
            txtPayToAddress.Visible = False
            txtPayToCityStateZip.Visible = False
            txtPayToName.Visible = False
            txtStringTotal.Visible = False
            txtCheckDate.Visible = False
            txtCheckTotal.Visible = False
            ' Follow-on pages of the same check are marked void, so only the first page can be
            ' cashed.
            lblVoid.Visible = True
            currentCheckNumber = txtCheckNumber.Value
        End If
    End Sub
End Class

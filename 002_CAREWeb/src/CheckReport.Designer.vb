<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CheckReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource2 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CheckReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtUnits = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblUnitsAtRate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCareTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.DuplicateValueHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblVoid = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPayTo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPayToAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPayToCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStringTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPayToName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCheckTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCheckDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblCareTime = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text37 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCheckNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text39 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgency = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCheckTotal_LANTEMEX = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNonNegotiable = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDirectDeposit = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.txtDuplicateValue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DuplicateValueFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.CheckNumberHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.CheckNumberFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUnitsAtRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCareTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVoid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayToAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayToCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStringTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayToName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text18, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCareTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckTotal_LANTEMEX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNonNegotiable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDirectDeposit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDuplicateValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ChildName, Me.ProgramID, Me.StartDate, Me.StopDate, Me.txtUnits, Me.txtRate, Me.Text14, Me.lblUnitsAtRate, Me.txtRateType, Me.txtCareTime})
        Me.Detail1.Height = 0.1458333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'ChildName
        '
        Me.ChildName.DataField = "ChildName"
        Me.ChildName.Height = 0.1458333!
        Me.ChildName.Left = 1.166667!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.ChildName.Tag = ""
        Me.ChildName.Text = "ChildName"
        Me.ChildName.Top = 0!
        Me.ChildName.Width = 1.625!
        '
        'ProgramID
        '
        Me.ProgramID.DataField = "ProgramID"
        Me.ProgramID.Height = 0.1458333!
        Me.ProgramID.Left = 0.75!
        Me.ProgramID.Name = "ProgramID"
        Me.ProgramID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; white-space: nowrap"
        Me.ProgramID.Tag = ""
        Me.ProgramID.Text = "ProgramID"
        Me.ProgramID.Top = 0!
        Me.ProgramID.Width = 0.375!
        '
        'StartDate
        '
        Me.StartDate.DataField = "StartDate"
        Me.StartDate.Height = 0.1458333!
        Me.StartDate.Left = 2.833333!
        Me.StartDate.Name = "StartDate"
        Me.StartDate.OutputFormat = resources.GetString("StartDate.OutputFormat")
        Me.StartDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.StartDate.Tag = ""
        Me.StartDate.Text = "StartDate"
        Me.StartDate.Top = 0!
        Me.StartDate.Width = 0.8333333!
        '
        'StopDate
        '
        Me.StopDate.DataField = "StopDate"
        Me.StopDate.Height = 0.1458333!
        Me.StopDate.Left = 3.708333!
        Me.StopDate.Name = "StopDate"
        Me.StopDate.OutputFormat = resources.GetString("StopDate.OutputFormat")
        Me.StopDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.StopDate.Tag = ""
        Me.StopDate.Text = "StopDate"
        Me.StopDate.Top = 0!
        Me.StopDate.Width = 0.8333333!
        '
        'txtUnits
        '
        Me.txtUnits.DataField = "Units"
        Me.txtUnits.Height = 0.1458333!
        Me.txtUnits.Left = 4.583333!
        Me.txtUnits.Name = "txtUnits"
        Me.txtUnits.OutputFormat = resources.GetString("txtUnits.OutputFormat")
        Me.txtUnits.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtUnits.Tag = ""
        Me.txtUnits.Text = "Units"
        Me.txtUnits.Top = 0!
        Me.txtUnits.Width = 0.5!
        '
        'txtRate
        '
        Me.txtRate.DataField = "Rate"
        Me.txtRate.Height = 0.1458333!
        Me.txtRate.Left = 5.333333!
        Me.txtRate.Name = "txtRate"
        Me.txtRate.OutputFormat = resources.GetString("txtRate.OutputFormat")
        Me.txtRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.txtRate.Tag = ""
        Me.txtRate.Text = "Rate"
        Me.txtRate.Top = 0!
        Me.txtRate.Width = 0.6666667!
        '
        'Text14
        '
        Me.Text14.DataField = "Total"
        Me.Text14.Height = 0.1458333!
        Me.Text14.Left = 6.916667!
        Me.Text14.Name = "Text14"
        Me.Text14.OutputFormat = resources.GetString("Text14.OutputFormat")
        Me.Text14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.Text14.Tag = ""
        Me.Text14.Text = "Total"
        Me.Text14.Top = 0!
        Me.Text14.Width = 0.75!
        '
        'lblUnitsAtRate
        '
        Me.lblUnitsAtRate.Height = 0.1458333!
        Me.lblUnitsAtRate.HyperLink = Nothing
        Me.lblUnitsAtRate.Left = 5.125!
        Me.lblUnitsAtRate.Name = "lblUnitsAtRate"
        Me.lblUnitsAtRate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblUnitsAtRate.Tag = ""
        Me.lblUnitsAtRate.Text = "@"
        Me.lblUnitsAtRate.Top = 0!
        Me.lblUnitsAtRate.Width = 0.1666667!
        '
        'txtRateType
        '
        Me.txtRateType.DataField = "RateType"
        Me.txtRateType.Height = 0.1458333!
        Me.txtRateType.Left = 6.041667!
        Me.txtRateType.Name = "txtRateType"
        Me.txtRateType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtRateType.Tag = ""
        Me.txtRateType.Text = "RateType"
        Me.txtRateType.Top = 0!
        Me.txtRateType.Width = 0.8333333!
        '
        'txtCareTime
        '
        Me.txtCareTime.DataField = "CareTime"
        Me.txtCareTime.Height = 0.1458333!
        Me.txtCareTime.Left = 7.666667!
        Me.txtCareTime.Name = "txtCareTime"
        Me.txtCareTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtCareTime.Tag = ""
        Me.txtCareTime.Text = "CareTime"
        Me.txtCareTime.Top = 0!
        Me.txtCareTime.Width = 0.2916667!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'DuplicateValueHeader
        '
        Me.DuplicateValueHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblVoid, Me.txtPayTo, Me.txtPayToAddress, Me.txtPayToCityStateZip, Me.txtStringTotal, Me.txtPayToName, Me.txtCheckTotal, Me.txtCheckDate, Me.Label15, Me.Text18, Me.Label20, Me.Label22, Me.Label23, Me.Label25, Me.Label27, Me.Label28, Me.lblDescription, Me.lblUnits, Me.lblRate, Me.lblRateType, Me.Label33, Me.lblCareTime, Me.Text37, Me.txtCheckNumber, Me.Text39, Me.Label40, Me.txtAgency, Me.txtCheckTotal_LANTEMEX, Me.lblNonNegotiable, Me.txtDirectDeposit, Me.Line21, Me.ReportInfo1, Me.ReportInfo2, Me.txtDuplicateValue})
        Me.DuplicateValueHeader.DataField = "DuplicateValue"
        Me.DuplicateValueHeader.Height = 4.375!
        Me.DuplicateValueHeader.Name = "DuplicateValueHeader"
        Me.DuplicateValueHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'lblVoid
        '
        Me.lblVoid.Height = 2.083333!
        Me.lblVoid.HyperLink = Nothing
        Me.lblVoid.Left = 0.04166668!
        Me.lblVoid.Name = "lblVoid"
        Me.lblVoid.Style = "color: Black; font-size: 127pt; font-weight: normal; text-align: center"
        Me.lblVoid.Tag = ""
        Me.lblVoid.Text = "**VOID**"
        Me.lblVoid.Top = 0.6666667!
        Me.lblVoid.Visible = False
        Me.lblVoid.Width = 7.791667!
        '
        'txtPayTo
        '
        Me.txtPayTo.DataField = "PayTo"
        Me.txtPayTo.Height = 0.25!
        Me.txtPayTo.Left = 0.7916667!
        Me.txtPayTo.Name = "txtPayTo"
        Me.txtPayTo.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtPayTo.Tag = ""
        Me.txtPayTo.Text = "PayTo"
        Me.txtPayTo.Top = 1.0!
        Me.txtPayTo.Width = 5.166667!
        '
        'txtPayToAddress
        '
        Me.txtPayToAddress.DataField = "PayToAddress"
        Me.txtPayToAddress.Height = 0.2083333!
        Me.txtPayToAddress.Left = 0.7916667!
        Me.txtPayToAddress.Name = "txtPayToAddress"
        Me.txtPayToAddress.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" &
    "-align: left"
        Me.txtPayToAddress.Tag = ""
        Me.txtPayToAddress.Text = "PayToAddress"
        Me.txtPayToAddress.Top = 1.875!
        Me.txtPayToAddress.Width = 3.625!
        '
        'txtPayToCityStateZip
        '
        Me.txtPayToCityStateZip.DataField = "PayToCityStateZip"
        Me.txtPayToCityStateZip.Height = 0.2083333!
        Me.txtPayToCityStateZip.Left = 0.7916667!
        Me.txtPayToCityStateZip.Name = "txtPayToCityStateZip"
        Me.txtPayToCityStateZip.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" &
    "-align: left"
        Me.txtPayToCityStateZip.Tag = ""
        Me.txtPayToCityStateZip.Text = "PayToCityStateZip"
        Me.txtPayToCityStateZip.Top = 2.083333!
        Me.txtPayToCityStateZip.Width = 3.625!
        '
        'txtStringTotal
        '
        Me.txtStringTotal.DataField = "TotalString"
        Me.txtStringTotal.Height = 0.25!
        Me.txtStringTotal.Left = 0.7916667!
        Me.txtStringTotal.Name = "txtStringTotal"
        Me.txtStringTotal.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtStringTotal.Tag = ""
        Me.txtStringTotal.Text = "TotalString"
        Me.txtStringTotal.Top = 1.333333!
        Me.txtStringTotal.Width = 5.166667!
        '
        'txtPayToName
        '
        Me.txtPayToName.DataField = "PayTo"
        Me.txtPayToName.Height = 0.2083333!
        Me.txtPayToName.Left = 0.7916667!
        Me.txtPayToName.Name = "txtPayToName"
        Me.txtPayToName.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" &
    "-align: left"
        Me.txtPayToName.Tag = ""
        Me.txtPayToName.Text = "PayTo"
        Me.txtPayToName.Top = 1.666667!
        Me.txtPayToName.Width = 3.625!
        '
        'txtCheckTotal
        '
        Me.txtCheckTotal.DataField = "CheckTotal"
        Me.txtCheckTotal.Height = 0.25!
        Me.txtCheckTotal.Left = 6.583333!
        Me.txtCheckTotal.Name = "txtCheckTotal"
        Me.txtCheckTotal.OutputFormat = resources.GetString("txtCheckTotal.OutputFormat")
        Me.txtCheckTotal.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: left"
        Me.txtCheckTotal.Tag = ""
        Me.txtCheckTotal.Text = "CheckTotal"
        Me.txtCheckTotal.Top = 0.9583333!
        Me.txtCheckTotal.Width = 1.291667!
        '
        'txtCheckDate
        '
        Me.txtCheckDate.DataField = "CheckDate"
        Me.txtCheckDate.Height = 0.25!
        Me.txtCheckDate.Left = 6.583333!
        Me.txtCheckDate.Name = "txtCheckDate"
        Me.txtCheckDate.OutputFormat = resources.GetString("txtCheckDate.OutputFormat")
        Me.txtCheckDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtCheckDate.Tag = ""
        Me.txtCheckDate.Text = "CheckDate"
        Me.txtCheckDate.Top = 0.5!
        Me.txtCheckDate.Width = 1.208333!
        '
        'Label15
        '
        Me.Label15.Height = 0.2083333!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 1.083333!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Check Stub"
        Me.Label15.Top = 3.458333!
        Me.Label15.Width = 5.708333!
        '
        'Text18
        '
        Me.Text18.DataField = "CurrentTime"
        Me.Text18.Height = 0.1666667!
        Me.Text18.Left = 0!
        Me.Text18.Name = "Text18"
        Me.Text18.OutputFormat = resources.GetString("Text18.OutputFormat")
        Me.Text18.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.Text18.Tag = ""
        Me.Text18.Text = "CurrentTime"
        Me.Text18.Top = 3.46875!
        Me.Text18.Width = 1.0!
        '
        'Label20
        '
        Me.Label20.Height = 0.2916667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Check #" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Provider"
        Me.Label20.Top = 3.708333!
        Me.Label20.Width = 0.7916667!
        '
        'Label22
        '
        Me.Label22.Height = 0.2916667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.7916667!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Prog" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ID"
        Me.Label22.Top = 3.708333!
        Me.Label22.Width = 0.2916667!
        '
        'Label23
        '
        Me.Label23.Height = 0.2916667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 1.083333!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label23.Tag = ""
        Me.Label23.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Child Name"
        Me.Label23.Top = 3.708333!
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
        Me.Label25.Top = 3.708333!
        Me.Label25.Width = 1.708333!
        '
        'Label27
        '
        Me.Label27.Height = 0.2916667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 2.791667!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Start"
        Me.Label27.Top = 3.708333!
        Me.Label27.Width = 0.8333333!
        '
        'Label28
        '
        Me.Label28.Height = 0.2916667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 3.708333!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Stop"
        Me.Label28.Top = 3.708333!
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
        Me.lblDescription.Top = 3.708333!
        Me.lblDescription.Width = 0.8333333!
        '
        'lblUnits
        '
        Me.lblUnits.Height = 0.2916667!
        Me.lblUnits.HyperLink = Nothing
        Me.lblUnits.Left = 4.541667!
        Me.lblUnits.Name = "lblUnits"
        Me.lblUnits.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblUnits.Tag = ""
        Me.lblUnits.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quan."
        Me.lblUnits.Top = 3.708333!
        Me.lblUnits.Width = 0.75!
        '
        'lblRate
        '
        Me.lblRate.Height = 0.2916667!
        Me.lblRate.HyperLink = Nothing
        Me.lblRate.Left = 5.291667!
        Me.lblRate.Name = "lblRate"
        Me.lblRate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.lblRate.Tag = ""
        Me.lblRate.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rate"
        Me.lblRate.Top = 3.708333!
        Me.lblRate.Width = 0.6666667!
        '
        'lblRateType
        '
        Me.lblRateType.Height = 0.2916667!
        Me.lblRateType.HyperLink = Nothing
        Me.lblRateType.Left = 6.0!
        Me.lblRateType.Name = "lblRateType"
        Me.lblRateType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblRateType.Tag = ""
        Me.lblRateType.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Period"
        Me.lblRateType.Top = 3.708333!
        Me.lblRateType.Width = 0.8333333!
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
        Me.Label33.Top = 3.708333!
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
        Me.lblCareTime.Top = 3.708333!
        Me.lblCareTime.Width = 0.2916667!
        '
        'Text37
        '
        Me.Text37.DataField = "ProviderName"
        Me.Text37.Height = 0.1666667!
        Me.Text37.Left = 0!
        Me.Text37.Name = "Text37"
        Me.Text37.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text37.Tag = ""
        Me.Text37.Text = "ProviderName"
        Me.Text37.Top = 4.208333!
        Me.Text37.Width = 5.208333!
        '
        'txtCheckNumber
        '
        Me.txtCheckNumber.DataField = "CheckNumber"
        Me.txtCheckNumber.Height = 0.25!
        Me.txtCheckNumber.Left = 6.583333!
        Me.txtCheckNumber.Name = "txtCheckNumber"
        Me.txtCheckNumber.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-a" &
    "lign: right"
        Me.txtCheckNumber.Tag = ""
        Me.txtCheckNumber.Text = "CheckNumber"
        Me.txtCheckNumber.Top = 0!
        Me.txtCheckNumber.Width = 1.291667!
        '
        'Text39
        '
        Me.Text39.DataField = "CheckNumber"
        Me.Text39.Height = 0.1666667!
        Me.Text39.Left = 0.4583333!
        Me.Text39.Name = "Text39"
        Me.Text39.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text39.Tag = ""
        Me.Text39.Text = "CheckNumber"
        Me.Text39.Top = 4.041667!
        Me.Text39.Width = 1.333333!
        '
        'Label40
        '
        Me.Label40.Height = 0.1666667!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label40.Tag = ""
        Me.Label40.Text = "CHECK:"
        Me.Label40.Top = 4.041667!
        Me.Label40.Width = 0.4583333!
        '
        'txtAgency
        '
        Me.txtAgency.DataField = "AgencyName"
        Me.txtAgency.Height = 0.1875!
        Me.txtAgency.Left = 1.083333!
        Me.txtAgency.Name = "txtAgency"
        Me.txtAgency.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtAgency.Tag = ""
        Me.txtAgency.Text = "AgencyName"
        Me.txtAgency.Top = 3.291667!
        Me.txtAgency.Width = 5.708333!
        '
        'txtCheckTotal_LANTEMEX
        '
        Me.txtCheckTotal_LANTEMEX.DataField = "CheckTotal"
        Me.txtCheckTotal_LANTEMEX.Height = 0.25!
        Me.txtCheckTotal_LANTEMEX.Left = 6.916667!
        Me.txtCheckTotal_LANTEMEX.Name = "txtCheckTotal_LANTEMEX"
        Me.txtCheckTotal_LANTEMEX.OutputFormat = resources.GetString("txtCheckTotal_LANTEMEX.OutputFormat")
        Me.txtCheckTotal_LANTEMEX.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: left"
        Me.txtCheckTotal_LANTEMEX.Tag = ""
        Me.txtCheckTotal_LANTEMEX.Text = "CheckTotal"
        Me.txtCheckTotal_LANTEMEX.Top = 0.9583333!
        Me.txtCheckTotal_LANTEMEX.Visible = False
        Me.txtCheckTotal_LANTEMEX.Width = 1.041667!
        '
        'lblNonNegotiable
        '
        Me.lblNonNegotiable.Height = 0.25!
        Me.lblNonNegotiable.HyperLink = Nothing
        Me.lblNonNegotiable.Left = 5!
        Me.lblNonNegotiable.Name = "lblNonNegotiable"
        Me.lblNonNegotiable.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.lblNonNegotiable.Tag = ""
        Me.lblNonNegotiable.Text = "COPY NON-NEGOTIABLE"
        Me.lblNonNegotiable.Top = 1.666667!
        Me.lblNonNegotiable.Visible = False
        Me.lblNonNegotiable.Width = 2.833333!
        '
        'txtDirectDeposit
        '
        Me.txtDirectDeposit.DataField = "DirectDeposit"
        Me.txtDirectDeposit.Height = 0.1666667!
        Me.txtDirectDeposit.Left = 2.0!
        Me.txtDirectDeposit.Name = "txtDirectDeposit"
        Me.txtDirectDeposit.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDirectDeposit.Tag = ""
        Me.txtDirectDeposit.Text = "DirectDeposit"
        Me.txtDirectDeposit.Top = 0.1666667!
        Me.txtDirectDeposit.Visible = False
        Me.txtDirectDeposit.Width = 1.0!
        '
        'Line21
        '
        Me.Line21.Height = 0!
        Me.Line21.Left = 0!
        Me.Line21.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
        Me.Line21.LineWeight = 0!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = ""
        Me.Line21.Top = 4.0!
        Me.Line21.Width = 7.875!
        Me.Line21.X1 = 0.0!
        Me.Line21.X2 = 7.875!
        Me.Line21.Y1 = 4.0!
        Me.Line21.Y2 = 4.0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy}"
        Me.ReportInfo1.Height = 0.1660001!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-style: normal; font-weig" &
    "ht: normal"
        Me.ReportInfo1.SummaryGroup = "DuplicateValueHeader"
        Me.ReportInfo1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.ReportInfo1.Top = 3.292!
        Me.ReportInfo1.Width = 1.948!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber}"
        Me.ReportInfo2.Height = 0.2080001!
        Me.ReportInfo2.Left = 6.125!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Arial; font-size: 10pt; font-style: normal; font-weight" &
    ": normal; text-align: right"
        Me.ReportInfo2.SummaryGroup = "DuplicateValueHeader"
        Me.ReportInfo2.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.ReportInfo2.Top = 3.292!
        Me.ReportInfo2.Width = 1.75!
        '
        'txtDuplicateValue
        '
        Me.txtDuplicateValue.DataField = "DuplicateValue"
        Me.txtDuplicateValue.Height = 0.1666667!
        Me.txtDuplicateValue.Left = 2.0!
        Me.txtDuplicateValue.Name = "txtDuplicateValue"
        Me.txtDuplicateValue.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDuplicateValue.Tag = ""
        Me.txtDuplicateValue.Text = "DuplicateValue"
        Me.txtDuplicateValue.Top = 0.3958334!
        Me.txtDuplicateValue.Visible = False
        Me.txtDuplicateValue.Width = 1.0!
        '
        'DuplicateValueFooter
        '
        Me.DuplicateValueFooter.Height = 0!
        Me.DuplicateValueFooter.Name = "DuplicateValueFooter"
        Me.DuplicateValueFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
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
        '
        'CheckReport
        '
        Me.MasterReport = False
        OleDBDataSource2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CARERepo" &
    "rt2000(5.18p1).mdb"
        OleDBDataSource2.SQL = "Select * from [qrptCheck]"
        Me.DataSource = OleDBDataSource2
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.CheckNumberHeader)
        Me.Sections.Add(Me.DuplicateValueHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.DuplicateValueFooter)
        Me.Sections.Add(Me.CheckNumberFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUnitsAtRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCareTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVoid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayToAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayToCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStringTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayToName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text18, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCareTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckTotal_LANTEMEX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNonNegotiable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDirectDeposit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDuplicateValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents StartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents StopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtUnits As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblUnitsAtRate As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCareTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents DuplicateValueHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents DuplicateValueFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents lblVoid As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPayTo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPayToAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPayToCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStringTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPayToName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCheckTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCheckDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDescription As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblUnits As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblRate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblRateType As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblCareTime As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text37 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCheckNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text39 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgency As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCheckTotal_LANTEMEX As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblNonNegotiable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDirectDeposit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents CheckNumberHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents CheckNumberFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents txtDuplicateValue As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class

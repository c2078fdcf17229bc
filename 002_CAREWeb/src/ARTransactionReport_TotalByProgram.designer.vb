<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARTransactionReport_TotalByProgram
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.
    'Do not modify it using the code editor.
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARTransactionReport_TotalByProgram))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line33 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.txtCheckAmtGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAmountGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCashGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMoneyOrderGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCreditCardGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCounterGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line41 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtACHGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProgramIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSumCash = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSumCheckAmt = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSumMoneyOrder = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSumCreditCard = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSumCounter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSumAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSumACH = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckAmtGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAmountGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCashGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMoneyOrderGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCreditCardGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCounterGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtACHGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSumCash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSumCheckAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSumMoneyOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSumCreditCard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSumCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSumAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSumACH, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail1.Height = 0.0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        Me.Detail1.Visible = False
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label32, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label27, Me.Label28, Me.Label29, Me.Line33, Me.Label42, Me.Label50, Me.Line3})
        Me.ReportHeader.Height = 0.75!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label32
        '
        Me.Label32.Height = 0.2083333!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.04166667!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" & _
            "ont-weight: bold; text-align: left"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Totals by Program"
        Me.Label32.Top = 0.04166667!
        Me.Label32.Width = 1.958333!
        '
        'Label23
        '
        Me.Label23.Height = 0.2083333!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.0!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" & _
            "xt-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Program"
        Me.Label23.Top = 0.5!
        Me.Label23.Width = 0.75!
        '
        'Label24
        '
        Me.Label24.Height = 0.2083333!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 1.458333!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" & _
            "xt-align: center"
        Me.Label24.Tag = ""
        Me.Label24.Text = "# of Payments"
        Me.Label24.Top = 0.5!
        Me.Label24.Width = 0.875!
        '
        'Label25
        '
        Me.Label25.Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 2.333333!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" & _
            "xt-align: right"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Amounts"
        Me.Label25.Top = 0.5!
        Me.Label25.Width = 0.7916667!
        '
        'Label26
        '
        Me.Label26.Height = 0.2083333!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 3.125!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: right"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Cash"
        Me.Label26.Top = 0.5!
        Me.Label26.Width = 0.7916667!
        '
        'Label27
        '
        Me.Label27.Height = 0.2083333!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 3.916667!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: right"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Check"
        Me.Label27.Top = 0.5!
        Me.Label27.Width = 0.7916667!
        '
        'Label28
        '
        Me.Label28.Height = 0.2083333!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 4.708333!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: right"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Money Order"
        Me.Label28.Top = 0.5!
        Me.Label28.Width = 0.7916667!
        '
        'Label29
        '
        Me.Label29.Height = 0.2083333!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 5.5!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: right"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Credit Card"
        Me.Label29.Top = 0.5!
        Me.Label29.Width = 0.7916667!
        '
        'Line33
        '
        Me.Line33.Height = 0.0!
        Me.Line33.Left = 0.0!
        Me.Line33.LineWeight = 2.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Tag = ""
        Me.Line33.Top = 0.2708333!
        Me.Line33.Width = 7.09375!
        Me.Line33.X1 = 0.0!
        Me.Line33.X2 = 7.09375!
        Me.Line33.Y1 = 0.2708333!
        Me.Line33.Y2 = 0.2708333!
        '
        'Label42
        '
        Me.Label42.Height = 0.2083333!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 3.125!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" & _
            "xt-align: center"
        Me.Label42.Tag = ""
        Me.Label42.Text = "Payment Type"
        Me.Label42.Top = 0.2916667!
        Me.Label42.Width = 3.958333!
        '
        'Label50
        '
        Me.Label50.Height = 0.2083333!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 6.291667!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: right"
        Me.Label50.Tag = ""
        Me.Label50.Text = "ACH"
        Me.Label50.Top = 0.5!
        Me.Label50.Width = 0.7916667!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 3.45!
        Me.Line3.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.5!
        Me.Line3.Width = 3.644!
        Me.Line3.X1 = 3.45!
        Me.Line3.X2 = 7.094!
        Me.Line3.Y1 = 0.5!
        Me.Line3.Y2 = 0.5!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCheckAmtGrandTotal, Me.txtAmountGrandTotal, Me.txtCashGrandTotal, Me.txtMoneyOrderGrandTotal, Me.txtCreditCardGrandTotal, Me.txtCounterGrandTotal, Me.Label40, Me.Line41, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label48, Me.Label49, Me.Label53, Me.txtACHGrandTotal, Me.Line1})
        Me.ReportFooter.Height = 1.041667!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'txtCheckAmtGrandTotal
        '
        Me.txtCheckAmtGrandTotal.DataField = ""
        Me.txtCheckAmtGrandTotal.DistinctField = ""
        Me.txtCheckAmtGrandTotal.Height = 0.1666667!
        Me.txtCheckAmtGrandTotal.Left = 3.916667!
        Me.txtCheckAmtGrandTotal.Name = "txtCheckAmtGrandTotal"
        Me.txtCheckAmtGrandTotal.OutputFormat = resources.GetString("txtCheckAmtGrandTotal.OutputFormat")
        Me.txtCheckAmtGrandTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: right"
        Me.txtCheckAmtGrandTotal.SummaryGroup = ""
        Me.txtCheckAmtGrandTotal.Tag = ""
        Me.txtCheckAmtGrandTotal.Text = "CheckAmt"
        Me.txtCheckAmtGrandTotal.Top = 0.8020833!
        Me.txtCheckAmtGrandTotal.Width = 0.7916667!
        '
        'txtAmountGrandTotal
        '
        Me.txtAmountGrandTotal.DistinctField = ""
        Me.txtAmountGrandTotal.Height = 0.1666667!
        Me.txtAmountGrandTotal.Left = 2.333333!
        Me.txtAmountGrandTotal.Name = "txtAmountGrandTotal"
        Me.txtAmountGrandTotal.OutputFormat = resources.GetString("txtAmountGrandTotal.OutputFormat")
        Me.txtAmountGrandTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: right"
        Me.txtAmountGrandTotal.SummaryGroup = ""
        Me.txtAmountGrandTotal.Tag = ""
        Me.txtAmountGrandTotal.Text = "Overall"
        Me.txtAmountGrandTotal.Top = 0.8020833!
        Me.txtAmountGrandTotal.Width = 0.7916667!
        '
        'txtCashGrandTotal
        '
        Me.txtCashGrandTotal.DistinctField = ""
        Me.txtCashGrandTotal.Height = 0.1666667!
        Me.txtCashGrandTotal.Left = 3.125!
        Me.txtCashGrandTotal.Name = "txtCashGrandTotal"
        Me.txtCashGrandTotal.OutputFormat = resources.GetString("txtCashGrandTotal.OutputFormat")
        Me.txtCashGrandTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: right"
        Me.txtCashGrandTotal.SummaryGroup = ""
        Me.txtCashGrandTotal.Tag = ""
        Me.txtCashGrandTotal.Text = "Cash"
        Me.txtCashGrandTotal.Top = 0.8020833!
        Me.txtCashGrandTotal.Width = 0.7916667!
        '
        'txtMoneyOrderGrandTotal
        '
        Me.txtMoneyOrderGrandTotal.DistinctField = ""
        Me.txtMoneyOrderGrandTotal.Height = 0.1666667!
        Me.txtMoneyOrderGrandTotal.Left = 4.708333!
        Me.txtMoneyOrderGrandTotal.Name = "txtMoneyOrderGrandTotal"
        Me.txtMoneyOrderGrandTotal.OutputFormat = resources.GetString("txtMoneyOrderGrandTotal.OutputFormat")
        Me.txtMoneyOrderGrandTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: right"
        Me.txtMoneyOrderGrandTotal.SummaryGroup = ""
        Me.txtMoneyOrderGrandTotal.Tag = ""
        Me.txtMoneyOrderGrandTotal.Text = "MoneyOrder"
        Me.txtMoneyOrderGrandTotal.Top = 0.8020833!
        Me.txtMoneyOrderGrandTotal.Width = 0.7916667!
        '
        'txtCreditCardGrandTotal
        '
        Me.txtCreditCardGrandTotal.DistinctField = ""
        Me.txtCreditCardGrandTotal.Height = 0.1666667!
        Me.txtCreditCardGrandTotal.Left = 5.5!
        Me.txtCreditCardGrandTotal.Name = "txtCreditCardGrandTotal"
        Me.txtCreditCardGrandTotal.OutputFormat = resources.GetString("txtCreditCardGrandTotal.OutputFormat")
        Me.txtCreditCardGrandTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: right"
        Me.txtCreditCardGrandTotal.SummaryGroup = ""
        Me.txtCreditCardGrandTotal.Tag = ""
        Me.txtCreditCardGrandTotal.Text = "CreditCard"
        Me.txtCreditCardGrandTotal.Top = 0.8020833!
        Me.txtCreditCardGrandTotal.Width = 0.7916667!
        '
        'txtCounterGrandTotal
        '
        Me.txtCounterGrandTotal.DistinctField = ""
        Me.txtCounterGrandTotal.Height = 0.1666667!
        Me.txtCounterGrandTotal.Left = 1.458333!
        Me.txtCounterGrandTotal.Name = "txtCounterGrandTotal"
        Me.txtCounterGrandTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtCounterGrandTotal.SummaryGroup = ""
        Me.txtCounterGrandTotal.Tag = ""
        Me.txtCounterGrandTotal.Text = "Counter"
        Me.txtCounterGrandTotal.Top = 0.8020833!
        Me.txtCounterGrandTotal.Width = 0.875!
        '
        'Label40
        '
        Me.Label40.Height = 0.2083333!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.0!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-style: italic; " & _
            "font-weight: bold; text-align: left"
        Me.Label40.Tag = ""
        Me.Label40.Text = "Grand Total"
        Me.Label40.Top = 0.0625!
        Me.Label40.Width = 1.958333!
        '
        'Line41
        '
        Me.Line41.Height = 0.0!
        Me.Line41.Left = 0.0!
        Me.Line41.LineWeight = 2.0!
        Me.Line41.Name = "Line41"
        Me.Line41.Tag = ""
        Me.Line41.Top = 0.2708333!
        Me.Line41.Width = 7.083333!
        Me.Line41.X1 = 0.0!
        Me.Line41.X2 = 7.083333!
        Me.Line41.Y1 = 0.2708333!
        Me.Line41.Y2 = 0.2708333!
        '
        'Label43
        '
        Me.Label43.Height = 0.2083333!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 1.458333!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" & _
            "xt-align: center"
        Me.Label43.Tag = ""
        Me.Label43.Text = "# of Payments"
        Me.Label43.Top = 0.5!
        Me.Label43.Width = 0.875!
        '
        'Label44
        '
        Me.Label44.Height = 0.2083333!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 2.333333!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" & _
            "xt-align: right"
        Me.Label44.Tag = ""
        Me.Label44.Text = "Amounts"
        Me.Label44.Top = 0.5!
        Me.Label44.Width = 0.7916667!
        '
        'Label45
        '
        Me.Label45.Height = 0.2083333!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 3.125!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: right"
        Me.Label45.Tag = ""
        Me.Label45.Text = "Cash"
        Me.Label45.Top = 0.5!
        Me.Label45.Width = 0.7916667!
        '
        'Label46
        '
        Me.Label46.Height = 0.2083333!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 3.916667!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: right"
        Me.Label46.Tag = ""
        Me.Label46.Text = "Check"
        Me.Label46.Top = 0.5!
        Me.Label46.Width = 0.7916667!
        '
        'Label47
        '
        Me.Label47.Height = 0.2083333!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 4.708333!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: right"
        Me.Label47.Tag = ""
        Me.Label47.Text = "Money Order"
        Me.Label47.Top = 0.5!
        Me.Label47.Width = 0.7916667!
        '
        'Label48
        '
        Me.Label48.Height = 0.2083333!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 5.5!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: right"
        Me.Label48.Tag = ""
        Me.Label48.Text = "Credit Card"
        Me.Label48.Top = 0.5!
        Me.Label48.Width = 0.7916667!
        '
        'Label49
        '
        Me.Label49.Height = 0.2083333!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 3.125!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" & _
            "xt-align: center"
        Me.Label49.Tag = ""
        Me.Label49.Text = "Payment Type"
        Me.Label49.Top = 0.2916667!
        Me.Label49.Width = 3.958333!
        '
        'Label53
        '
        Me.Label53.Height = 0.2083333!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 6.291667!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: right"
        Me.Label53.Tag = ""
        Me.Label53.Text = "ACH"
        Me.Label53.Top = 0.5!
        Me.Label53.Width = 0.7916667!
        '
        'txtACHGrandTotal
        '
        Me.txtACHGrandTotal.DistinctField = ""
        Me.txtACHGrandTotal.Height = 0.1666667!
        Me.txtACHGrandTotal.Left = 6.291667!
        Me.txtACHGrandTotal.Name = "txtACHGrandTotal"
        Me.txtACHGrandTotal.OutputFormat = resources.GetString("txtACHGrandTotal.OutputFormat")
        Me.txtACHGrandTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: right"
        Me.txtACHGrandTotal.SummaryGroup = ""
        Me.txtACHGrandTotal.Tag = ""
        Me.txtACHGrandTotal.Text = "ACH"
        Me.txtACHGrandTotal.Top = 0.8020833!
        Me.txtACHGrandTotal.Width = 0.7916667!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 3.45!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.5!
        Me.Line1.Width = 3.644001!
        Me.Line1.X1 = 3.45!
        Me.Line1.X2 = 7.094001!
        Me.Line1.Y1 = 0.5!
        Me.Line1.Y2 = 0.5!
        '
        'ProgramIDHeader
        '
        Me.ProgramIDHeader.BackColor = System.Drawing.Color.White
        Me.ProgramIDHeader.CanGrow = False
        Me.ProgramIDHeader.DataField = "ProgramID"
        Me.ProgramIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.ProgramIDHeader.Height = 0.0!
        Me.ProgramIDHeader.Name = "ProgramIDHeader"
        '
        'ProgramIDFooter
        '
        Me.ProgramIDFooter.BackColor = System.Drawing.Color.White
        Me.ProgramIDFooter.CanGrow = False
        Me.ProgramIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProgramID, Me.txtSumCash, Me.txtSumCheckAmt, Me.txtSumMoneyOrder, Me.txtSumCreditCard, Me.txtSumCounter, Me.txtSumAmount, Me.txtSumACH})
        Me.ProgramIDFooter.Height = 0.2083333!
        Me.ProgramIDFooter.KeepTogether = True
        Me.ProgramIDFooter.Name = "ProgramIDFooter"
        '
        'ProgramID
        '
        Me.ProgramID.DataField = "ProgramName"
        Me.ProgramID.Height = 0.1666667!
        Me.ProgramID.Left = 0.0!
        Me.ProgramID.Name = "ProgramID"
        Me.ProgramID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.ProgramID.Tag = ""
        Me.ProgramID.Text = "ProgramName"
        Me.ProgramID.Top = 0.02083333!
        Me.ProgramID.Width = 1.458333!
        '
        'txtSumCash
        '
        Me.txtSumCash.Height = 0.1666667!
        Me.txtSumCash.Left = 3.125!
        Me.txtSumCash.Name = "txtSumCash"
        Me.txtSumCash.OutputFormat = resources.GetString("txtSumCash.OutputFormat")
        Me.txtSumCash.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: right"
        Me.txtSumCash.Tag = ""
        Me.txtSumCash.Text = "Cash"
        Me.txtSumCash.Top = 0.02083333!
        Me.txtSumCash.Width = 0.7916667!
        '
        'txtSumCheckAmt
        '
        Me.txtSumCheckAmt.Height = 0.1666667!
        Me.txtSumCheckAmt.Left = 3.916667!
        Me.txtSumCheckAmt.Name = "txtSumCheckAmt"
        Me.txtSumCheckAmt.OutputFormat = resources.GetString("txtSumCheckAmt.OutputFormat")
        Me.txtSumCheckAmt.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: right"
        Me.txtSumCheckAmt.Tag = ""
        Me.txtSumCheckAmt.Text = "CheckAmt"
        Me.txtSumCheckAmt.Top = 0.02083333!
        Me.txtSumCheckAmt.Width = 0.7916667!
        '
        'txtSumMoneyOrder
        '
        Me.txtSumMoneyOrder.Height = 0.1666667!
        Me.txtSumMoneyOrder.Left = 4.708333!
        Me.txtSumMoneyOrder.Name = "txtSumMoneyOrder"
        Me.txtSumMoneyOrder.OutputFormat = resources.GetString("txtSumMoneyOrder.OutputFormat")
        Me.txtSumMoneyOrder.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: right"
        Me.txtSumMoneyOrder.Tag = ""
        Me.txtSumMoneyOrder.Text = "MoneyOrder"
        Me.txtSumMoneyOrder.Top = 0.02083333!
        Me.txtSumMoneyOrder.Width = 0.7916667!
        '
        'txtSumCreditCard
        '
        Me.txtSumCreditCard.Height = 0.1666667!
        Me.txtSumCreditCard.Left = 5.5!
        Me.txtSumCreditCard.Name = "txtSumCreditCard"
        Me.txtSumCreditCard.OutputFormat = resources.GetString("txtSumCreditCard.OutputFormat")
        Me.txtSumCreditCard.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: right"
        Me.txtSumCreditCard.Tag = ""
        Me.txtSumCreditCard.Text = "CreditCard"
        Me.txtSumCreditCard.Top = 0.02083333!
        Me.txtSumCreditCard.Width = 0.7916667!
        '
        'txtSumCounter
        '
        Me.txtSumCounter.DistinctField = ""
        Me.txtSumCounter.Height = 0.1666667!
        Me.txtSumCounter.Left = 1.458333!
        Me.txtSumCounter.Name = "txtSumCounter"
        Me.txtSumCounter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtSumCounter.Tag = ""
        Me.txtSumCounter.Text = "Counter"
        Me.txtSumCounter.Top = 0.02083333!
        Me.txtSumCounter.Width = 0.875!
        '
        'txtSumAmount
        '
        Me.txtSumAmount.DataField = "=(Cash+CheckAmt+MoneyOrder+CreditCard+ACH)*-1"
        Me.txtSumAmount.Height = 0.1666667!
        Me.txtSumAmount.Left = 2.333333!
        Me.txtSumAmount.Name = "txtSumAmount"
        Me.txtSumAmount.OutputFormat = resources.GetString("txtSumAmount.OutputFormat")
        Me.txtSumAmount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: right"
        Me.txtSumAmount.Tag = ""
        Me.txtSumAmount.Text = "Overall"
        Me.txtSumAmount.Top = 0.02083333!
        Me.txtSumAmount.Width = 0.7916667!
        '
        'txtSumACH
        '
        Me.txtSumACH.DistinctField = ""
        Me.txtSumACH.Height = 0.1666667!
        Me.txtSumACH.Left = 6.291667!
        Me.txtSumACH.Name = "txtSumACH"
        Me.txtSumACH.OutputFormat = resources.GetString("txtSumACH.OutputFormat")
        Me.txtSumACH.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: right"
        Me.txtSumACH.SummaryGroup = ""
        Me.txtSumACH.Tag = ""
        Me.txtSumACH.Text = "ACH"
        Me.txtSumACH.Top = 0.02083333!
        Me.txtSumACH.Width = 0.7916667!
        '
        'ARTransactionReport_TotalByProgram
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" & _
            "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptARLedgerTransaction_TotalbyPrograms]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.104167!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProgramIDHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.ProgramIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" & _
                    ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckAmtGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAmountGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCashGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMoneyOrderGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCreditCardGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounterGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtACHGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSumCash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSumCheckAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSumMoneyOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSumCreditCard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSumCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSumAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSumACH, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line33 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents txtCheckAmtGrandTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAmountGrandTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCashGrandTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtMoneyOrderGrandTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCreditCardGrandTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCounterGrandTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line41 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtACHGrandTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProgramIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents ProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSumCash As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSumCheckAmt As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSumMoneyOrder As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSumCreditCard As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSumCounter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSumAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSumACH As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PreVoucherReport_ProviderPaymentEntry_GARNEVIA_old
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PreVoucherReport_ProviderPaymentEntry_GARNEVIA_old))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.BatchDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderAPID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ServiceMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.UserName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.txtTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderAPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServiceMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Line16})
        Me.PageHeader.Name = "PageHeader"
        '
        'Label0
        '
        Me.Label0.Height = 0.1666667!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
    "left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Submit Date"
        Me.Label0.Top = 0!
        Me.Label0.Width = 1.0!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
    "left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Payment Month"
        Me.Label1.Top = 0!
        Me.Label1.Width = 1.0!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
    "left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Provider Name"
        Me.Label2.Top = 0!
        Me.Label2.Width = 2.0!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 4.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
    "left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Provider APID"
        Me.Label3.Top = 0!
        Me.Label3.Width = 1.0!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 5.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
    "left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Child Name"
        Me.Label4.Top = 0!
        Me.Label4.Width = 1.5!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.5!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
    "left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Program Name"
        Me.Label5.Top = 0!
        Me.Label5.Width = 1.5!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 8.0!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
    "left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Service Month"
        Me.Label6.Top = 0!
        Me.Label6.Width = 1.0!
        '
        'Label7
        '
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 9.0!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
    "left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Payment Amount"
        Me.Label7.Top = 0!
        Me.Label7.Width = 1.0!
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 0!
        Me.Line16.LineWeight = 0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.2083333!
        Me.Line16.Width = 10.0!
        Me.Line16.X1 = 0!
        Me.Line16.X2 = 10.0!
        Me.Line16.Y1 = 0.2083333!
        Me.Line16.Y2 = 0.2083333!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.BatchDate, Me.PaymentMonth, Me.ProviderName, Me.ProviderAPID, Me.ChildName, Me.ProgramName, Me.ServiceMonth, Me.PaymentAmount})
        Me.Detail1.Height = 0.2083333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'BatchDate
        '
        Me.BatchDate.DataField = "BatchDate"
        Me.BatchDate.Height = 0.1666667!
        Me.BatchDate.Left = 0!
        Me.BatchDate.Name = "BatchDate"
        Me.BatchDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.BatchDate.Tag = ""
        Me.BatchDate.Text = "BatchDate"
        Me.BatchDate.Top = 0!
        Me.BatchDate.Width = 1.0!
        '
        'PaymentMonth
        '
        Me.PaymentMonth.DataField = "PaymentMonth"
        Me.PaymentMonth.Height = 0.1666667!
        Me.PaymentMonth.Left = 1.0!
        Me.PaymentMonth.Name = "PaymentMonth"
        Me.PaymentMonth.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.PaymentMonth.Tag = ""
        Me.PaymentMonth.Text = "PaymentMonth"
        Me.PaymentMonth.Top = 0!
        Me.PaymentMonth.Width = 1.0!
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.1666667!
        Me.ProviderName.Left = 2.0!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 0!
        Me.ProviderName.Width = 2.0!
        '
        'ProviderAPID
        '
        Me.ProviderAPID.DataField = "ProviderAPID"
        Me.ProviderAPID.Height = 0.1666667!
        Me.ProviderAPID.Left = 4.0!
        Me.ProviderAPID.Name = "ProviderAPID"
        Me.ProviderAPID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.ProviderAPID.Tag = ""
        Me.ProviderAPID.Text = "ProviderAPID"
        Me.ProviderAPID.Top = 0!
        Me.ProviderAPID.Width = 1.0!
        '
        'ChildName
        '
        Me.ChildName.DataField = "ChildName"
        Me.ChildName.Height = 0.1666667!
        Me.ChildName.Left = 5.0!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.ChildName.Tag = ""
        Me.ChildName.Text = "ChildName"
        Me.ChildName.Top = 0!
        Me.ChildName.Width = 1.5!
        '
        'ProgramName
        '
        Me.ProgramName.DataField = "ProgramName"
        Me.ProgramName.Height = 0.1666667!
        Me.ProgramName.Left = 6.5!
        Me.ProgramName.Name = "ProgramName"
        Me.ProgramName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.ProgramName.Tag = ""
        Me.ProgramName.Text = "ProgramName"
        Me.ProgramName.Top = 0!
        Me.ProgramName.Width = 1.5!
        '
        'ServiceMonth
        '
        Me.ServiceMonth.DataField = "ServiceMonth"
        Me.ServiceMonth.Height = 0.1666667!
        Me.ServiceMonth.Left = 8.0!
        Me.ServiceMonth.Name = "ServiceMonth"
        Me.ServiceMonth.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.ServiceMonth.Tag = ""
        Me.ServiceMonth.Text = "ServiceMonth"
        Me.ServiceMonth.Top = 0!
        Me.ServiceMonth.Width = 1.0!
        '
        'PaymentAmount
        '
        Me.PaymentAmount.DataField = "PaymentAmount"
        Me.PaymentAmount.Height = 0.1666667!
        Me.PaymentAmount.Left = 9.0!
        Me.PaymentAmount.Name = "PaymentAmount"
        Me.PaymentAmount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.PaymentAmount.Tag = ""
        Me.PaymentAmount.Text = "PaymentAmount"
        Me.PaymentAmount.Top = 0!
        Me.PaymentAmount.Width = 1.0!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.Label119})
        Me.PageFooter.Height = 0.2083333!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label11, Me.Line12, Me.UserName, Me.Label18, Me.Text19, Me.Label20, Me.Text21, Me.Label22})
        Me.ReportHeader.Height = 0.7083333!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label11
        '
        Me.Label11.Height = 0.3333333!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 20pt; font-weight: bold; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "PRE-VOUCHER REPORT"
        Me.Label11.Top = 0!
        Me.Label11.Width = 10.0!
        '
        'Line12
        '
        Me.Line12.Height = 0!
        Me.Line12.Left = 0!
        Me.Line12.LineWeight = 2.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 0.375!
        Me.Line12.Width = 10.0!
        Me.Line12.X1 = 0!
        Me.Line12.X2 = 10.0!
        Me.Line12.Y1 = 0.375!
        Me.Line12.Y2 = 0.375!
        '
        'UserName
        '
        Me.UserName.DataField = "UserName"
        Me.UserName.Height = 0.1666667!
        Me.UserName.Left = 0.4166667!
        Me.UserName.Name = "UserName"
        Me.UserName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.UserName.Tag = ""
        Me.UserName.Text = "UserName"
        Me.UserName.Top = 0.4583333!
        Me.UserName.Width = 2.583333!
        '
        'Label18
        '
        Me.Label18.Height = 0.1666667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-alig" &
    "n: left"
        Me.Label18.Tag = ""
        Me.Label18.Text = "User:"
        Me.Label18.Top = 0.4583333!
        Me.Label18.Width = 0.375!
        '
        'Text19
        '
        Me.Text19.Height = 0.1666667!
        Me.Text19.Left = 6.166667!
        Me.Text19.Name = "Text19"
        Me.Text19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.Text19.Tag = ""
        Me.Text19.Text = "=[Forms]![frptPreVoucherTS_GARNEVIA]![txtStartDate]"
        Me.Text19.Top = 0.4583333!
        Me.Text19.Width = 1.0!
        '
        'Label20
        '
        Me.Label20.Height = 0.1666667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 5.0!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-alig" &
    "n: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Submitted between:"
        Me.Label20.Top = 0.4583333!
        Me.Label20.Width = 1.125!
        '
        'Text21
        '
        Me.Text21.Height = 0.1666667!
        Me.Text21.Left = 7.5!
        Me.Text21.Name = "Text21"
        Me.Text21.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.Text21.Tag = ""
        Me.Text21.Text = "=[Forms]![frptPreVoucherTS_GARNEVIA]![txtStopDate]"
        Me.Text21.Top = 0.4583333!
        Me.Text21.Width = 1.0!
        '
        'Label22
        '
        Me.Label22.Height = 0.1666667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 7.208333!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-alig" &
    "n: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "and"
        Me.Label22.Top = 0.4583333!
        Me.Label22.Width = 0.25!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTotal, Me.Label13, Me.Text14, Me.Label15, Me.Line17})
        Me.ReportFooter.Height = 0.2083333!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'txtTotal
        '
        Me.txtTotal.Height = 0.1666667!
        Me.txtTotal.Left = 9.0!
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtTotal.Tag = ""
        Me.txtTotal.Text = "=Sum([PaymentAmount])"
        Me.txtTotal.Top = 0.04166667!
        Me.txtTotal.Width = 1.0!
        '
        'Label13
        '
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 8.0!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Total Payment:"
        Me.Label13.Top = 0.04166667!
        Me.Label13.Width = 1.0!
        '
        'Text14
        '
        Me.Text14.Height = 0.1666667!
        Me.Text14.Left = 6.5!
        Me.Text14.Name = "Text14"
        Me.Text14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.Text14.Tag = ""
        Me.Text14.Text = "=Count([BatchDate])"
        Me.Text14.Top = 0.04166667!
        Me.Text14.Width = 1.0!
        '
        'Label15
        '
        Me.Label15.Height = 0.1666667!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 5.5!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Total Records:"
        Me.Label15.Top = 0.04166667!
        Me.Label15.Width = 1.0!
        '
        'Line17
        '
        Me.Line17.Height = 0!
        Me.Line17.Left = 0!
        Me.Line17.LineWeight = 0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 0!
        Me.Line17.Width = 10.0!
        Me.Line17.X1 = 0!
        Me.Line17.X2 = 10.0!
        Me.Line17.Y1 = 0!
        Me.Line17.Y2 = 0!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 6.87!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.004166648!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.005000114!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal"
        Me.ReportInfo1.Top = 0.004166648!
        Me.ReportInfo1.Width = 3.1667!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.627!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; " &
    "font-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.00516665!
        Me.Label119.Width = 0.7565833!
        '
        'PreVoucherReport_ProviderPaymentEntry_GARNEVIA_old
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREREPO" &
    "RTS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptPreVoucherTS_GARNEVIA]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.0!
        Me.Script = resources.GetString("$this.Script")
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
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderAPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServiceMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents BatchDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents PaymentMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProviderAPID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ServiceMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents PaymentAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents UserName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents txtTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

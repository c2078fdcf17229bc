<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class VoucherHistoryReport_ControlNumber
Inherits GrapeCity.ActiveReports.SectionReport
Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

Protected Overrides Sub Dispose(ByVal disposing As Boolean)
MyBase.Dispose(disposing)
End Sub

<System.Diagnostics.DebuggerStepThrough()>
Private Sub InitializeComponent()
Dim OleDBDataSource1 As New GrapeCity.ActiveReports.Data.OleDBDataSource
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VoucherHistoryReport_ControlNumber))
Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
Me.BatchDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.txtControlNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.txtPaymentAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
Me.Line44 = New GrapeCity.ActiveReports.SectionReportModel.Line
Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line
Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
Me.txtTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Text14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line
Me.CriteriaHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
Me.txtVoucherDateStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.txtVoucherDateStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.txtProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.txtVoucherNoStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.txtVoucherNoStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.txtBatchNoStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.txtBatchNoStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.txtServStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.txtServDateStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.txtPayeeStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.txtPayeeStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.txtFiscalYearStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.txtFiscalYearStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.txtCheckNoStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.txtCheckNoStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.txtSpecialistID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.txtControlNoStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.txtControlNoStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.Text16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.CriteriaFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
Me.LabelHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line
Me.LabelFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
CType(Me.BatchDate, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtControlNumber, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtPaymentAmount, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Text14, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtVoucherDateStart, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtVoucherDateStop, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtVoucherNoStart, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtVoucherNoStop, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtBatchNoStart, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtBatchNoStop, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtServStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtServDateStop, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtPayeeStart, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtPayeeStop, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFiscalYearStart, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtFiscalYearStop, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtCheckNoStart, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtCheckNoStop, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtSpecialistID, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtControlNoStart, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtControlNoStop, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Text16, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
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
Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.BatchDate, Me.txtControlNumber, Me.txtPaymentAmount})
Me.Detail1.Height = 0.2083333!
Me.Detail1.KeepTogether = True
Me.Detail1.Name = "Detail1"
'
'BatchDate
'
Me.BatchDate.DataField = "BatchDate"
Me.BatchDate.Height = 0.1666667!
Me.BatchDate.Left = 0.0!
Me.BatchDate.Name = "BatchDate"
Me.BatchDate.OutputFormat = resources.GetString("BatchDate.OutputFormat")
Me.BatchDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
"align: left; ddo-char-set: 1"
Me.BatchDate.Tag = ""
Me.BatchDate.Text = "BatchDate"
Me.BatchDate.Top = 0.0!
Me.BatchDate.Width = 1.0!
'
'txtControlNumber
'
Me.txtControlNumber.DataField = "ControlNumber"
Me.txtControlNumber.Height = 0.1666667!
Me.txtControlNumber.Left = 1.291667!
Me.txtControlNumber.Name = "txtControlNumber"
Me.txtControlNumber.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
"-align: left; ddo-char-set: 1"
Me.txtControlNumber.Tag = ""
Me.txtControlNumber.Text = "ControlNumber"
Me.txtControlNumber.Top = 0.0!
Me.txtControlNumber.Width = 2.0!
'
'txtPaymentAmount
'
Me.txtPaymentAmount.DataField = "Total"
Me.txtPaymentAmount.Height = 0.1666667!
Me.txtPaymentAmount.Left = 3.5!
Me.txtPaymentAmount.Name = "txtPaymentAmount"
Me.txtPaymentAmount.OutputFormat = resources.GetString("txtPaymentAmount.OutputFormat")
Me.txtPaymentAmount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
"-align: left; ddo-char-set: 1"
Me.txtPaymentAmount.Tag = ""
Me.txtPaymentAmount.Text = "Total"
Me.txtPaymentAmount.Top = 0.0!
Me.txtPaymentAmount.Width = 1.0!
'
'PageFooter
'
Me.PageFooter.BackColor = System.Drawing.Color.White
Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.ReportInfo1, Me.ReportInfo2, Me.Line44})
Me.PageFooter.Height = 0.37!
Me.PageFooter.Name = "PageFooter"
'
'Label1
'
Me.Label1.Height = 0.1667!
Me.Label1.HyperLink = Nothing
Me.Label1.Left = 0.0!
Me.Label1.Name = "Label1"
Me.Label1.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
"nt-weight: normal; text-align: center; text-decoration: none"
Me.Label1.Tag = ""
Me.Label1.Text = "CARE"
Me.Label1.Top = 0.162!
Me.Label1.Width = 7.5!
'
'ReportInfo1
'
Me.ReportInfo1.CanShrink = True
Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
Me.ReportInfo1.Height = 0.2!
Me.ReportInfo1.Left = 0.0!
Me.ReportInfo1.Name = "ReportInfo1"
Me.ReportInfo1.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
"nt-weight: normal"
Me.ReportInfo1.Top = 0.17!
Me.ReportInfo1.Width = 3.1667!
'
'ReportInfo2
'
Me.ReportInfo2.CanShrink = True
Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
Me.ReportInfo2.Height = 0.2!
Me.ReportInfo2.Left = 4.312!
Me.ReportInfo2.Name = "ReportInfo2"
Me.ReportInfo2.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
"nt-weight: normal; text-align: right"
Me.ReportInfo2.Top = 0.17!
Me.ReportInfo2.Width = 3.125!
'
'Line44
'
Me.Line44.Height = 0.0!
Me.Line44.Left = 0.0!
Me.Line44.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
Me.Line44.LineWeight = 3.0!
Me.Line44.Name = "Line44"
Me.Line44.Tag = ""
Me.Line44.Top = 0.17!
Me.Line44.Width = 10.5!
Me.Line44.X1 = 0.0!
Me.Line44.X2 = 10.5!
Me.Line44.Y1 = 0.17!
Me.Line44.Y2 = 0.17!
'
'ReportHeader
'
Me.ReportHeader.BackColor = System.Drawing.Color.White
Me.ReportHeader.CanGrow = False
Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label11, Me.Line12})
Me.ReportHeader.Height = 0.4583333!
Me.ReportHeader.Name = "ReportHeader"
'
'Label11
'
Me.Label11.Height = 0.3333333!
Me.Label11.HyperLink = Nothing
Me.Label11.Left = 0.0!
Me.Label11.Name = "Label11"
Me.Label11.Style = "color: Navy; font-size: 20pt; font-weight: bold; text-align: left"
Me.Label11.Tag = ""
Me.Label11.Text = "VOUCHER HISTORY REPORT BY CONTROL NUMBER"
Me.Label11.Top = 0.0!
Me.Label11.Width = 7.5!
'
'Line12
'
Me.Line12.Height = 0.0!
Me.Line12.Left = 0.0!
Me.Line12.LineColor = System.Drawing.Color.Navy
Me.Line12.LineWeight = 2.0!
Me.Line12.Name = "Line12"
Me.Line12.Tag = ""
Me.Line12.Top = 0.375!
Me.Line12.Width = 7.5!
Me.Line12.X1 = 0.0!
Me.Line12.X2 = 7.5!
Me.Line12.Y1 = 0.375!
Me.Line12.Y2 = 0.375!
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
Me.txtTotal.DataField = "Total"
Me.txtTotal.Height = 0.1666667!
Me.txtTotal.Left = 3.5!
Me.txtTotal.Name = "txtTotal"
Me.txtTotal.OutputFormat = resources.GetString("txtTotal.OutputFormat")
Me.txtTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
"align: left; ddo-char-set: 1"
Me.txtTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
Me.txtTotal.Tag = ""
Me.txtTotal.Text = "Total"
Me.txtTotal.Top = 0.0!
Me.txtTotal.Width = 1.0!
'
'Label13
'
Me.Label13.Height = 0.1666667!
Me.Label13.HyperLink = Nothing
Me.Label13.Left = 2.5!
Me.Label13.Name = "Label13"
Me.Label13.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
Me.Label13.Tag = ""
Me.Label13.Text = "Total Payment:"
Me.Label13.Top = 0.0!
Me.Label13.Width = 1.0!
'
'Text14
'
Me.Text14.DataField = "ControlNumber"
Me.Text14.Height = 0.1666667!
Me.Text14.Left = 1.0!
Me.Text14.Name = "Text14"
Me.Text14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
"align: left; ddo-char-set: 1"
Me.Text14.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
Me.Text14.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
Me.Text14.Tag = ""
Me.Text14.Text = "ControlNumber"
Me.Text14.Top = 0.0!
Me.Text14.Width = 1.0!
'
'Label15
'
Me.Label15.Height = 0.1666667!
Me.Label15.HyperLink = Nothing
Me.Label15.Left = 0.0!
Me.Label15.Name = "Label15"
Me.Label15.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
Me.Label15.Tag = ""
Me.Label15.Text = "Total Records:"
Me.Label15.Top = 0.0!
Me.Label15.Width = 1.0!
'
'Line17
'
Me.Line17.Height = 0.0!
Me.Line17.Left = 0.0!
Me.Line17.LineWeight = 0.0!
Me.Line17.Name = "Line17"
Me.Line17.Tag = ""
Me.Line17.Top = 0.0!
Me.Line17.Width = 7.5!
Me.Line17.X1 = 0.0!
Me.Line17.X2 = 7.5!
Me.Line17.Y1 = 0.0!
Me.Line17.Y2 = 0.0!
'
'CriteriaHeader
'
Me.CriteriaHeader.BackColor = System.Drawing.Color.White
Me.CriteriaHeader.CanGrow = False
Me.CriteriaHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtVoucherDateStart, Me.Label27, Me.Label28, Me.txtVoucherDateStop, Me.txtProgramID, Me.Label39, Me.txtFamilyID, Me.Label41, Me.txtVoucherNoStart, Me.Label43, Me.Label44, Me.txtVoucherNoStop, Me.txtChildID, Me.Label47, Me.txtBatchNoStart, Me.Label49, Me.Label50, Me.txtBatchNoStop, Me.txtProviderID, Me.Label54, Me.Label37, Me.txtServStartDate, Me.Label67, Me.Label68, Me.txtServDateStop, Me.Label48, Me.txtPayeeStart, Me.Label71, Me.Label72, Me.txtPayeeStop, Me.Label3, Me.txtFiscalYearStart, Me.Label5, Me.Label6, Me.txtFiscalYearStop, Me.txtCheckNoStart, Me.Label9, Me.Label10, Me.txtCheckNoStop, Me.txtSpecialistID, Me.Label19, Me.txtControlNoStart, Me.Label21, Me.Label22, Me.txtControlNoStop, Me.Text16, Me.Label17, Me.Label42, Me.Label63, Me.Label62, Me.Label4, Me.Label8})
Me.CriteriaHeader.Height = 1.958667!
Me.CriteriaHeader.Name = "CriteriaHeader"
'
'txtVoucherDateStart
'
Me.txtVoucherDateStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtVoucherDateStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtVoucherDateStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtVoucherDateStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtVoucherDateStart.DataField = "Cri_VoucherDateStart"
Me.txtVoucherDateStart.Height = 0.1666667!
Me.txtVoucherDateStart.Left = 4.447917!
Me.txtVoucherDateStart.Name = "txtVoucherDateStart"
Me.txtVoucherDateStart.OutputFormat = resources.GetString("txtVoucherDateStart.OutputFormat")
Me.txtVoucherDateStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtVoucherDateStart.Tag = "SourceCriteria=VoucherDateStart;DataType=8"
Me.txtVoucherDateStart.Text = "Cri_VoucherDateStart"
Me.txtVoucherDateStart.Top = 1.041667!
Me.txtVoucherDateStart.Width = 0.8333333!
'
'Label27
'
Me.Label27.Height = 0.1666667!
Me.Label27.HyperLink = Nothing
Me.Label27.Left = 3.614583!
Me.Label27.Name = "Label27"
Me.Label27.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
"t-size: 8pt; font-weight: bold; text-align: left"
Me.Label27.Tag = ""
Me.Label27.Text = "Voucher Date:"
Me.Label27.Top = 1.041667!
Me.Label27.Width = 0.8020833!
'
'Label28
'
Me.Label28.Height = 0.1666667!
Me.Label28.HyperLink = Nothing
Me.Label28.Left = 5.28125!
Me.Label28.Name = "Label28"
Me.Label28.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
"mal; text-align: center"
Me.Label28.Tag = ""
Me.Label28.Text = "to:"
Me.Label28.Top = 1.041667!
Me.Label28.Width = 0.25!
'
'txtVoucherDateStop
'
Me.txtVoucherDateStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtVoucherDateStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtVoucherDateStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtVoucherDateStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtVoucherDateStop.DataField = "Cri_VoucherDateStop"
Me.txtVoucherDateStop.Height = 0.1666667!
Me.txtVoucherDateStop.Left = 5.53125!
Me.txtVoucherDateStop.Name = "txtVoucherDateStop"
Me.txtVoucherDateStop.OutputFormat = resources.GetString("txtVoucherDateStop.OutputFormat")
Me.txtVoucherDateStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtVoucherDateStop.Tag = "SourceCriteria=VoucherDateStop;DataType=8"
Me.txtVoucherDateStop.Text = "Cri_VoucherDateStop"
Me.txtVoucherDateStop.Top = 1.041667!
Me.txtVoucherDateStop.Width = 0.8333333!
'
'txtProgramID
'
Me.txtProgramID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtProgramID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtProgramID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtProgramID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtProgramID.DataField = "Cri_ProgramID"
Me.txtProgramID.Height = 0.1666667!
Me.txtProgramID.Left = 0.9583333!
Me.txtProgramID.Name = "txtProgramID"
Me.txtProgramID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtProgramID.Tag = "SourceCriteria=ProgramID;DataType=19"
Me.txtProgramID.Text = "Cri_ProgramID"
Me.txtProgramID.Top = 0.8541667!
Me.txtProgramID.Width = 2.458333!
'
'Label39
'
Me.Label39.Height = 0.1666667!
Me.Label39.HyperLink = Nothing
Me.Label39.Left = 0.03125!
Me.Label39.Name = "Label39"
Me.Label39.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
"t-size: 8pt; font-weight: bold; text-align: left"
Me.Label39.Tag = ""
Me.Label39.Text = "Program ID:"
Me.Label39.Top = 0.8541667!
Me.Label39.Width = 0.8645833!
'
'txtFamilyID
'
Me.txtFamilyID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtFamilyID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtFamilyID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtFamilyID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtFamilyID.DataField = "Cri_FamilyID"
Me.txtFamilyID.Height = 0.1666667!
Me.txtFamilyID.Left = 0.9583333!
Me.txtFamilyID.Name = "txtFamilyID"
Me.txtFamilyID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtFamilyID.Tag = "SourceCriteria=FamilyID;DataType=19"
Me.txtFamilyID.Text = "Cri_FamilyID"
Me.txtFamilyID.Top = 1.0625!
Me.txtFamilyID.Width = 2.458333!
'
'Label41
'
Me.Label41.Height = 0.1666667!
Me.Label41.HyperLink = Nothing
Me.Label41.Left = 0.03125!
Me.Label41.Name = "Label41"
Me.Label41.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
"t-size: 8pt; font-weight: bold; text-align: left"
Me.Label41.Tag = ""
Me.Label41.Text = "Family ID:"
Me.Label41.Top = 1.0625!
Me.Label41.Width = 0.8645833!
'
'txtVoucherNoStart
'
Me.txtVoucherNoStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtVoucherNoStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtVoucherNoStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtVoucherNoStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtVoucherNoStart.DataField = "Cri_VoucherIDStart"
Me.txtVoucherNoStart.Height = 0.1666667!
Me.txtVoucherNoStart.Left = 4.447917!
Me.txtVoucherNoStart.Name = "txtVoucherNoStart"
Me.txtVoucherNoStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtVoucherNoStart.Tag = "SourceCriteria=VoucherIDStart;DataType=19"
Me.txtVoucherNoStart.Text = "Cri_VoucherIDStart"
Me.txtVoucherNoStart.Top = 0.4166667!
Me.txtVoucherNoStart.Width = 0.8333333!
'
'Label43
'
Me.Label43.Height = 0.1666667!
Me.Label43.HyperLink = Nothing
Me.Label43.Left = 3.614583!
Me.Label43.Name = "Label43"
Me.Label43.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
"t-size: 8pt; font-weight: bold; text-align: left"
Me.Label43.Tag = ""
Me.Label43.Text = "Voucher No:"
Me.Label43.Top = 0.4166667!
Me.Label43.Width = 0.8020833!
'
'Label44
'
Me.Label44.Height = 0.1666667!
Me.Label44.HyperLink = Nothing
Me.Label44.Left = 5.28125!
Me.Label44.Name = "Label44"
Me.Label44.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
"mal; text-align: center"
Me.Label44.Tag = ""
Me.Label44.Text = "to:"
Me.Label44.Top = 0.4166667!
Me.Label44.Width = 0.25!
'
'txtVoucherNoStop
'
Me.txtVoucherNoStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtVoucherNoStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtVoucherNoStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtVoucherNoStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtVoucherNoStop.DataField = "Cri_VoucherIDStop"
Me.txtVoucherNoStop.Height = 0.1666667!
Me.txtVoucherNoStop.Left = 5.53125!
Me.txtVoucherNoStop.Name = "txtVoucherNoStop"
Me.txtVoucherNoStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtVoucherNoStop.Tag = "SourceCriteria=VoucherIDStop;DataType=19"
Me.txtVoucherNoStop.Text = "Cri_VoucherIDStop"
Me.txtVoucherNoStop.Top = 0.4166667!
Me.txtVoucherNoStop.Width = 0.8333333!
'
'txtChildID
'
Me.txtChildID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtChildID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtChildID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtChildID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtChildID.DataField = "Cri_ChildID"
Me.txtChildID.Height = 0.1666667!
Me.txtChildID.Left = 0.9583333!
Me.txtChildID.Name = "txtChildID"
Me.txtChildID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtChildID.Tag = "SourceCriteria=ChildID;DataType=19"
Me.txtChildID.Text = "Cri_ChildID"
Me.txtChildID.Top = 1.270833!
Me.txtChildID.Width = 2.458333!
'
'Label47
'
Me.Label47.Height = 0.1666667!
Me.Label47.HyperLink = Nothing
Me.Label47.Left = 0.03125!
Me.Label47.Name = "Label47"
Me.Label47.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
"t-size: 8pt; font-weight: bold; text-align: left"
Me.Label47.Tag = ""
Me.Label47.Text = "Child ID:"
Me.Label47.Top = 1.270833!
Me.Label47.Width = 0.8645833!
'
'txtBatchNoStart
'
Me.txtBatchNoStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtBatchNoStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtBatchNoStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtBatchNoStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtBatchNoStart.DataField = "Cri_BatchIDStart"
Me.txtBatchNoStart.Height = 0.1666667!
Me.txtBatchNoStart.Left = 4.447917!
Me.txtBatchNoStart.Name = "txtBatchNoStart"
Me.txtBatchNoStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtBatchNoStart.Tag = "SourceCriteria=BatchIDStart;DataType=19"
Me.txtBatchNoStart.Text = "Cri_BatchIDStart"
Me.txtBatchNoStart.Top = 0.2083333!
Me.txtBatchNoStart.Width = 0.8333333!
'
'Label49
'
Me.Label49.Height = 0.1666667!
Me.Label49.HyperLink = Nothing
Me.Label49.Left = 3.614583!
Me.Label49.Name = "Label49"
Me.Label49.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
"t-size: 8pt; font-weight: bold; text-align: left"
Me.Label49.Tag = ""
Me.Label49.Text = "Batch No:"
Me.Label49.Top = 0.2083333!
Me.Label49.Width = 0.7916667!
'
'Label50
'
Me.Label50.Height = 0.1666667!
Me.Label50.HyperLink = Nothing
Me.Label50.Left = 5.28125!
Me.Label50.Name = "Label50"
Me.Label50.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
"mal; text-align: center"
Me.Label50.Tag = ""
Me.Label50.Text = "to:"
Me.Label50.Top = 0.2083333!
Me.Label50.Width = 0.25!
'
'txtBatchNoStop
'
Me.txtBatchNoStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtBatchNoStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtBatchNoStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtBatchNoStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtBatchNoStop.DataField = "Cri_BatchIDStop"
Me.txtBatchNoStop.Height = 0.1666667!
Me.txtBatchNoStop.Left = 5.53125!
Me.txtBatchNoStop.Name = "txtBatchNoStop"
Me.txtBatchNoStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtBatchNoStop.Tag = "SourceCriteria=BatchIDStop;DataType=19"
Me.txtBatchNoStop.Text = "Cri_BatchIDStop"
Me.txtBatchNoStop.Top = 0.2083333!
Me.txtBatchNoStop.Width = 0.8333333!
'
'txtProviderID
'
Me.txtProviderID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtProviderID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtProviderID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtProviderID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtProviderID.DataField = "Cri_ProviderID"
Me.txtProviderID.Height = 0.1666667!
Me.txtProviderID.Left = 0.9583333!
Me.txtProviderID.Name = "txtProviderID"
Me.txtProviderID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtProviderID.Tag = "SourceCriteria=ProviderID;DataType=19"
Me.txtProviderID.Text = "Cri_ProviderID"
Me.txtProviderID.Top = 0.2083333!
Me.txtProviderID.Width = 2.458333!
'
'Label54
'
Me.Label54.Height = 0.1666667!
Me.Label54.HyperLink = Nothing
Me.Label54.Left = 0.03125!
Me.Label54.Name = "Label54"
Me.Label54.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
"t-size: 8pt; font-weight: bold; text-align: left"
Me.Label54.Tag = ""
Me.Label54.Text = "Provider ID:"
Me.Label54.Top = 0.2083333!
Me.Label54.Width = 0.8645833!
'
'Label37
'
Me.Label37.Height = 0.1666667!
Me.Label37.HyperLink = Nothing
Me.Label37.Left = 0.03125!
Me.Label37.Name = "Label37"
Me.Label37.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
"t-size: 8pt; font-weight: bold; text-align: left"
Me.Label37.Tag = ""
Me.Label37.Text = "Payment Type:"
Me.Label37.Top = 1.6875!
Me.Label37.Width = 0.8645833!
'
'txtServStartDate
'
Me.txtServStartDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtServStartDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtServStartDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtServStartDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtServStartDate.DataField = "Cri_ServDateStart"
Me.txtServStartDate.Height = 0.1666667!
Me.txtServStartDate.Left = 4.447917!
Me.txtServStartDate.Name = "txtServStartDate"
Me.txtServStartDate.OutputFormat = resources.GetString("txtServStartDate.OutputFormat")
Me.txtServStartDate.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtServStartDate.Tag = "SourceCriteria=ServDateStart;DataType=8"
Me.txtServStartDate.Text = "Cri_ServDateStart"
Me.txtServStartDate.Top = 1.25!
Me.txtServStartDate.Width = 0.8333333!
'
'Label67
'
Me.Label67.Height = 0.1666667!
Me.Label67.HyperLink = Nothing
Me.Label67.Left = 3.614583!
Me.Label67.Name = "Label67"
Me.Label67.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
"t-size: 8pt; font-weight: bold; text-align: left"
Me.Label67.Tag = ""
Me.Label67.Text = "Service Date:"
Me.Label67.Top = 1.25!
Me.Label67.Width = 0.8020833!
'
'Label68
'
Me.Label68.Height = 0.1666667!
Me.Label68.HyperLink = Nothing
Me.Label68.Left = 5.28125!
Me.Label68.Name = "Label68"
Me.Label68.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
"mal; text-align: center"
Me.Label68.Tag = ""
Me.Label68.Text = "to:"
Me.Label68.Top = 1.25!
Me.Label68.Width = 0.25!
'
'txtServDateStop
'
Me.txtServDateStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtServDateStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtServDateStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtServDateStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtServDateStop.DataField = "Cri_ServDateStop"
Me.txtServDateStop.Height = 0.1666667!
Me.txtServDateStop.Left = 5.53125!
Me.txtServDateStop.Name = "txtServDateStop"
Me.txtServDateStop.OutputFormat = resources.GetString("txtServDateStop.OutputFormat")
Me.txtServDateStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtServDateStop.Tag = "SourceCriteria=ServDateStop;DataType=8"
Me.txtServDateStop.Text = "Cri_ServDateStop"
Me.txtServDateStop.Top = 1.25!
Me.txtServDateStop.Width = 0.8333333!
'
'Label48
'
Me.Label48.Height = 0.1666667!
Me.Label48.HyperLink = Nothing
Me.Label48.Left = 0.03125!
Me.Label48.Name = "Label48"
Me.Label48.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
"t-size: 8pt; font-weight: bold; text-align: left"
Me.Label48.Tag = ""
Me.Label48.Text = "Division:"
Me.Label48.Top = 0.0!
Me.Label48.Width = 0.8645833!
'
'txtPayeeStart
'
Me.txtPayeeStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtPayeeStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtPayeeStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtPayeeStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtPayeeStart.DataField = "Cri_PayeeStart"
Me.txtPayeeStart.Height = 0.1666667!
Me.txtPayeeStart.Left = 4.447917!
Me.txtPayeeStart.Name = "txtPayeeStart"
Me.txtPayeeStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtPayeeStart.Tag = "SourceCriteria=PayeeStart;DataType=10"
Me.txtPayeeStart.Text = "Cri_PayeeStart"
Me.txtPayeeStart.Top = 0.0!
Me.txtPayeeStart.Width = 0.8333333!
'
'Label71
'
Me.Label71.Height = 0.1666667!
Me.Label71.HyperLink = Nothing
Me.Label71.Left = 3.614583!
Me.Label71.Name = "Label71"
Me.Label71.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
"t-size: 8pt; font-weight: bold; text-align: left"
Me.Label71.Tag = ""
Me.Label71.Text = "Payee:"
Me.Label71.Top = 0.0!
Me.Label71.Width = 0.7916667!
'
'Label72
'
Me.Label72.Height = 0.1666667!
Me.Label72.HyperLink = Nothing
Me.Label72.Left = 5.28125!
Me.Label72.Name = "Label72"
Me.Label72.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
"mal; text-align: center"
Me.Label72.Tag = ""
Me.Label72.Text = "to:"
Me.Label72.Top = 0.0!
Me.Label72.Width = 0.25!
'
'txtPayeeStop
'
Me.txtPayeeStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtPayeeStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtPayeeStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtPayeeStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtPayeeStop.DataField = "Cri_PayeeStop"
Me.txtPayeeStop.Height = 0.1666667!
Me.txtPayeeStop.Left = 5.53125!
Me.txtPayeeStop.Name = "txtPayeeStop"
Me.txtPayeeStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtPayeeStop.Tag = "SourceCriteria=PayeeStop;DataType=10"
Me.txtPayeeStop.Text = "Cri_PayeeStop"
Me.txtPayeeStop.Top = 0.0!
Me.txtPayeeStop.Width = 0.8333333!
'
'Label3
'
Me.Label3.Height = 0.1666667!
Me.Label3.HyperLink = Nothing
Me.Label3.Left = 0.03125!
Me.Label3.Name = "Label3"
Me.Label3.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
"t-size: 8pt; font-weight: bold; text-align: left"
Me.Label3.Tag = ""
Me.Label3.Text = "Provider Type:"
Me.Label3.Top = 0.4166667!
Me.Label3.Width = 0.8645833!
'
'txtFiscalYearStart
'
Me.txtFiscalYearStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtFiscalYearStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtFiscalYearStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtFiscalYearStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtFiscalYearStart.DataField = "Cri_FiscalStart"
Me.txtFiscalYearStart.Height = 0.1666667!
Me.txtFiscalYearStart.Left = 4.447917!
Me.txtFiscalYearStart.Name = "txtFiscalYearStart"
Me.txtFiscalYearStart.OutputFormat = resources.GetString("txtFiscalYearStart.OutputFormat")
Me.txtFiscalYearStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtFiscalYearStart.Tag = "SourceCriteria=VoucherDateStart;DataType=8"
Me.txtFiscalYearStart.Text = "Cri_FiscalStart"
Me.txtFiscalYearStart.Top = 0.8333333!
Me.txtFiscalYearStart.Width = 0.8333333!
'
'Label5
'
Me.Label5.Height = 0.1666667!
Me.Label5.HyperLink = Nothing
Me.Label5.Left = 3.614583!
Me.Label5.Name = "Label5"
Me.Label5.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
"t-size: 8pt; font-weight: bold; text-align: left"
Me.Label5.Tag = ""
Me.Label5.Text = "Fiscal Year:"
Me.Label5.Top = 0.8333333!
Me.Label5.Width = 0.8020833!
'
'Label6
'
Me.Label6.Height = 0.1666667!
Me.Label6.HyperLink = Nothing
Me.Label6.Left = 5.28125!
Me.Label6.Name = "Label6"
Me.Label6.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
"mal; text-align: center"
Me.Label6.Tag = ""
Me.Label6.Text = "to:"
Me.Label6.Top = 0.8333333!
Me.Label6.Width = 0.25!
'
'txtFiscalYearStop
'
Me.txtFiscalYearStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtFiscalYearStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtFiscalYearStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtFiscalYearStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtFiscalYearStop.DataField = "Cri_FiscalStop"
Me.txtFiscalYearStop.Height = 0.1666667!
Me.txtFiscalYearStop.Left = 5.53125!
Me.txtFiscalYearStop.Name = "txtFiscalYearStop"
Me.txtFiscalYearStop.OutputFormat = resources.GetString("txtFiscalYearStop.OutputFormat")
Me.txtFiscalYearStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtFiscalYearStop.Tag = "SourceCriteria=VoucherDateStop;DataType=8"
Me.txtFiscalYearStop.Text = "Cri_FiscalStop"
Me.txtFiscalYearStop.Top = 0.8333333!
Me.txtFiscalYearStop.Width = 0.8333333!
'
'txtCheckNoStart
'
Me.txtCheckNoStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtCheckNoStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtCheckNoStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtCheckNoStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtCheckNoStart.DataField = "Cri_CheckStart"
Me.txtCheckNoStart.Height = 0.1666667!
Me.txtCheckNoStart.Left = 4.447917!
Me.txtCheckNoStart.Name = "txtCheckNoStart"
Me.txtCheckNoStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtCheckNoStart.Tag = "SourceCriteria=VoucherIDStart;DataType=19"
Me.txtCheckNoStart.Text = "Cri_CheckStart"
Me.txtCheckNoStart.Top = 0.625!
Me.txtCheckNoStart.Width = 0.8326389!
'
'Label9
'
Me.Label9.Height = 0.1666667!
Me.Label9.HyperLink = Nothing
Me.Label9.Left = 3.614583!
Me.Label9.Name = "Label9"
Me.Label9.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
"t-size: 8pt; font-weight: bold; text-align: left"
Me.Label9.Tag = ""
Me.Label9.Text = "Check No:"
Me.Label9.Top = 0.625!
Me.Label9.Width = 0.8020833!
'
'Label10
'
Me.Label10.Height = 0.1666667!
Me.Label10.HyperLink = Nothing
Me.Label10.Left = 5.28125!
Me.Label10.Name = "Label10"
Me.Label10.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
"mal; text-align: center"
Me.Label10.Tag = ""
Me.Label10.Text = "to:"
Me.Label10.Top = 0.625!
Me.Label10.Width = 0.25!
'
'txtCheckNoStop
'
Me.txtCheckNoStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtCheckNoStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtCheckNoStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtCheckNoStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtCheckNoStop.DataField = "Cri_CheckStop"
Me.txtCheckNoStop.Height = 0.1666667!
Me.txtCheckNoStop.Left = 5.53125!
Me.txtCheckNoStop.Name = "txtCheckNoStop"
Me.txtCheckNoStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtCheckNoStop.Tag = "SourceCriteria=VoucherIDStop;DataType=19"
Me.txtCheckNoStop.Text = "Cri_CheckStop"
Me.txtCheckNoStop.Top = 0.625!
Me.txtCheckNoStop.Width = 0.8326389!
'
'txtSpecialistID
'
Me.txtSpecialistID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtSpecialistID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtSpecialistID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtSpecialistID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtSpecialistID.DataField = "Cri_SpecialistID"
Me.txtSpecialistID.Height = 0.1666667!
Me.txtSpecialistID.Left = 0.9583333!
Me.txtSpecialistID.Name = "txtSpecialistID"
Me.txtSpecialistID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtSpecialistID.Tag = "SourceCriteria=SpecialistID;DataType=19"
Me.txtSpecialistID.Text = "Cri_SpecialistID"
Me.txtSpecialistID.Top = 1.479167!
Me.txtSpecialistID.Width = 2.458333!
'
'Label19
'
Me.Label19.Height = 0.1666667!
Me.Label19.HyperLink = Nothing
Me.Label19.Left = 0.03125!
Me.Label19.Name = "Label19"
Me.Label19.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
"t-size: 8pt; font-weight: bold; text-align: left"
Me.Label19.Tag = ""
Me.Label19.Text = "Specialist ID:"
Me.Label19.Top = 1.479167!
Me.Label19.Width = 0.8645833!
'
'txtControlNoStart
'
Me.txtControlNoStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtControlNoStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtControlNoStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtControlNoStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtControlNoStart.DataField = "Cri_ControlNumberStart"
Me.txtControlNoStart.Height = 0.1666667!
Me.txtControlNoStart.Left = 4.447917!
Me.txtControlNoStart.Name = "txtControlNoStart"
Me.txtControlNoStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtControlNoStart.Tag = "SourceCriteria=ControlNoStart;DataType=8"
Me.txtControlNoStart.Text = "Cri_ControlNumberStart"
Me.txtControlNoStart.Top = 1.458333!
Me.txtControlNoStart.Width = 0.8333333!
'
'Label21
'
Me.Label21.Height = 0.1666667!
Me.Label21.HyperLink = Nothing
Me.Label21.Left = 3.614583!
Me.Label21.Name = "Label21"
Me.Label21.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
"t-size: 8pt; font-weight: bold; text-align: left"
Me.Label21.Tag = ""
Me.Label21.Text = "Control No:"
Me.Label21.Top = 1.458333!
Me.Label21.Width = 0.8020833!
'
'Label22
'
Me.Label22.Height = 0.1666667!
Me.Label22.HyperLink = Nothing
Me.Label22.Left = 5.28125!
Me.Label22.Name = "Label22"
Me.Label22.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
"mal; text-align: center"
Me.Label22.Tag = ""
Me.Label22.Text = "to:"
Me.Label22.Top = 1.458333!
Me.Label22.Width = 0.25!
'
'txtControlNoStop
'
Me.txtControlNoStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtControlNoStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtControlNoStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtControlNoStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.txtControlNoStop.DataField = "Cri_ControlNumberStop"
Me.txtControlNoStop.Height = 0.1666667!
Me.txtControlNoStop.Left = 5.53125!
Me.txtControlNoStop.Name = "txtControlNoStop"
Me.txtControlNoStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.txtControlNoStop.Tag = "SourceCriteria=ControlNoStop;DataType=8"
Me.txtControlNoStop.Text = "Cri_ControlNumberStop"
Me.txtControlNoStop.Top = 1.458333!
Me.txtControlNoStop.Width = 0.8333333!
'
'Text16
'
Me.Text16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.Text16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.Text16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.Text16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
Me.Text16.DataField = "Cri_ProgramGroup"
Me.Text16.Height = 0.1666667!
Me.Text16.Left = 0.9583333!
Me.Text16.Name = "Text16"
Me.Text16.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
"ize: 8pt; font-weight: normal; text-align: left"
Me.Text16.Tag = "SourceCriteria=ProgramID;DataType=19"
Me.Text16.Text = "Cri_ProgramGroup"
Me.Text16.Top = 0.6354167!
Me.Text16.Width = 2.458333!
'
'Label17
'
Me.Label17.Height = 0.1666667!
Me.Label17.HyperLink = Nothing
Me.Label17.Left = 0.03125!
Me.Label17.Name = "Label17"
Me.Label17.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
"t-size: 8pt; font-weight: bold; text-align: left"
Me.Label17.Tag = ""
Me.Label17.Text = "Program Group:"
Me.Label17.Top = 0.6354167!
Me.Label17.Width = 0.8645833!
'
'Label42
'
Me.Label42.DataField = "Cri_PaymentType"
Me.Label42.Height = 0.2!
Me.Label42.HyperLink = Nothing
Me.Label42.Left = 0.9580001!
Me.Label42.Name = "Label42"
Me.Label42.Style = ""
Me.Label42.Text = "Cri_PaymentType"
Me.Label42.Top = 1.687!
Me.Label42.Width = 1.907!
'
'Label63
'
Me.Label63.DataField = "Cri_ProviderType"
Me.Label63.Height = 0.2!
Me.Label63.HyperLink = Nothing
Me.Label63.Left = 1.0!
Me.Label63.Name = "Label63"
Me.Label63.Style = ""
Me.Label63.Text = "Cri_ProviderType"
Me.Label63.Top = 0.417!
Me.Label63.Width = 2.449!
'
'Label62
'
Me.Label62.DataField = "Cri_DivisionName"
Me.Label62.Height = 0.167!
Me.Label62.HyperLink = Nothing
Me.Label62.Left = 0.9580001!
Me.Label62.Name = "Label62"
Me.Label62.Style = ""
Me.Label62.Text = "Cri_DivisionName"
Me.Label62.Top = 0.0!
Me.Label62.Width = 2.449!
'
'Label4
'
Me.Label4.Height = 0.1666667!
Me.Label4.HyperLink = Nothing
Me.Label4.Left = 3.583!
Me.Label4.Name = "Label4"
Me.Label4.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
"t-size: 8pt; font-weight: bold; text-align: left"
Me.Label4.Tag = ""
Me.Label4.Text = "Provider APID:"
Me.Label4.Top = 1.687!
Me.Label4.Width = 0.8645833!
'
'Label8
'
Me.Label8.DataField = "Cri_ProviderAPID"
Me.Label8.Height = 0.2!
Me.Label8.HyperLink = Nothing
Me.Label8.Left = 4.448!
Me.Label8.Name = "Label8"
Me.Label8.Style = ""
Me.Label8.Text = "Cri_ProviderAPID"
Me.Label8.Top = 1.654!
Me.Label8.Width = 1.854746!
'
'CriteriaFooter
'
Me.CriteriaFooter.Height = 0.0!
Me.CriteriaFooter.Name = "CriteriaFooter"
Me.CriteriaFooter.Visible = False
'
'LabelHeader
'
Me.LabelHeader.BackColor = System.Drawing.Color.White
Me.LabelHeader.CanGrow = False
Me.LabelHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.Label2, Me.Label7, Me.Line16})
Me.LabelHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
Me.LabelHeader.Name = "LabelHeader"
'
'Label0
'
Me.Label0.Height = 0.1666667!
Me.Label0.HyperLink = Nothing
Me.Label0.Left = 0.0!
Me.Label0.Name = "Label0"
Me.Label0.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: l" &
"eft"
Me.Label0.Tag = ""
Me.Label0.Text = "Batch Date"
Me.Label0.Top = 0.0!
Me.Label0.Width = 1.0!
'
'Label2
'
Me.Label2.Height = 0.1666667!
Me.Label2.HyperLink = Nothing
Me.Label2.Left = 1.291667!
Me.Label2.Name = "Label2"
Me.Label2.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: l" &
"eft"
Me.Label2.Tag = ""
Me.Label2.Text = "Control Number"
Me.Label2.Top = 0.0!
Me.Label2.Width = 2.0!
'
'Label7
'
Me.Label7.Height = 0.1666667!
Me.Label7.HyperLink = Nothing
Me.Label7.Left = 3.5!
Me.Label7.Name = "Label7"
Me.Label7.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: l" &
"eft"
Me.Label7.Tag = ""
Me.Label7.Text = "Payment Amount"
Me.Label7.Top = 0.0!
Me.Label7.Width = 1.0!
'
'Line16
'
Me.Line16.Height = 0.0!
Me.Line16.Left = 0.0!
Me.Line16.LineWeight = 0.0!
Me.Line16.Name = "Line16"
Me.Line16.Tag = ""
Me.Line16.Top = 0.2083333!
Me.Line16.Width = 7.5!
Me.Line16.X1 = 0.0!
Me.Line16.X2 = 7.5!
Me.Line16.Y1 = 0.2083333!
Me.Line16.Y2 = 0.2083333!
'
'LabelFooter
'
Me.LabelFooter.Height = 0.0!
Me.LabelFooter.Name = "LabelFooter"
Me.LabelFooter.Visible = False
'
'VoucherHistoryReport_ControlNumber
'
Me.MasterReport = False
OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
"s2000.mdb"
OleDBDataSource1.SQL = "Select * from [qrptVoucherHistoryByControlNumber]"
Me.DataSource = OleDBDataSource1
Me.PageSettings.Margins.Bottom = 0.5!
Me.PageSettings.Margins.Left = 0.5!
Me.PageSettings.Margins.Right = 0.5!
Me.PageSettings.Margins.Top = 0.5!
Me.PageSettings.PaperHeight = 11.0!
Me.PageSettings.PaperWidth = 8.5!
Me.PrintWidth = 7.5!
Me.Script = resources.GetString("$this.Script")
Me.Sections.Add(Me.ReportHeader)
Me.Sections.Add(Me.PageHeader)
Me.Sections.Add(Me.CriteriaHeader)
Me.Sections.Add(Me.LabelHeader)
Me.Sections.Add(Me.Detail1)
Me.Sections.Add(Me.LabelFooter)
Me.Sections.Add(Me.CriteriaFooter)
Me.Sections.Add(Me.PageFooter)
Me.Sections.Add(Me.ReportFooter)
Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
"e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading" &
"2", "Normal"))
Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
CType(Me.BatchDate, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtControlNumber, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtPaymentAmount, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Text14, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtVoucherDateStart, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtVoucherDateStop, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtProgramID, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtVoucherNoStart, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtVoucherNoStop, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtBatchNoStart, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtBatchNoStop, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtServStartDate, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtServDateStop, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtPayeeStart, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtPayeeStop, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtFiscalYearStart, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtFiscalYearStop, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtCheckNoStart, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtCheckNoStop, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtSpecialistID, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtControlNoStart, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtControlNoStop, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Text16, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()

End Sub
Friend WithEvents BatchDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents txtControlNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents txtPaymentAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
Friend WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
Friend WithEvents txtTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents Text14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
Private WithEvents CriteriaHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
Private WithEvents CriteriaFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
Private WithEvents LabelHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
Private WithEvents LabelFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
Private WithEvents Line44 As GrapeCity.ActiveReports.SectionReportModel.Line
Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents txtVoucherDateStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents txtVoucherDateStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents txtProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents txtVoucherNoStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents txtVoucherNoStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents txtBatchNoStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents txtBatchNoStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents txtServStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents txtServDateStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents txtPayeeStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents txtPayeeStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents txtFiscalYearStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents txtFiscalYearStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents txtCheckNoStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents txtCheckNoStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents txtSpecialistID As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents txtControlNoStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
Friend WithEvents txtControlNoStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents Text16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
Friend WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

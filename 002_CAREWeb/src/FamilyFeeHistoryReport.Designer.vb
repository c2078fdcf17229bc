<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FamilyFeeHistoryReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyFeeHistoryReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblBatchNumber = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblInvoiceNumber = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblInvoiceDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblChild = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblProgram = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTransactionType = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDescription = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblAmount = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblUser = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblEntryDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtARBatchNo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtInvoiceNo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtInvoiceDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChild = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTransactionType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtUser = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEntryDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoid = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblReportTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCriteriaString = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text40 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCriteriaInvoiceIDStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCriteriaProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCriteriaBatchStopID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCriteriaBatchStartID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCriteriaInvoiceStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCriteriaInvoiceIDStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCriteriaServiceStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCriteriaServiceStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCriteriaFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCriteriaInvoiceStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCriteriaChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCriteriaTransactionTypeID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblCriteria = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Text69 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line74 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text70 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text72 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text73 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblFamily = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamily = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Text24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line38 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FamilyNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FamilyNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.lblBatchNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInvoiceNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInvoiceDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTransactionType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEntryDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtARBatchNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTransactionType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntryDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblReportTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCriteriaString, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCriteriaInvoiceIDStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCriteriaProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCriteriaBatchStopID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCriteriaBatchStartID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCriteriaInvoiceStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCriteriaInvoiceIDStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCriteriaServiceStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCriteriaServiceStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCriteriaFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCriteriaInvoiceStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCriteriaChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCriteriaTransactionTypeID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCriteria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblBatchNumber, Me.lblInvoiceNumber, Me.lblInvoiceDate, Me.lblChild, Me.lblProgram, Me.lblTransactionType, Me.lblDescription, Me.lblAmount, Me.lblUser, Me.lblEntryDate, Me.Label22, Me.Label72})
        Me.PageHeader.Height = 0.3541667!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblBatchNumber
        '
        Me.lblBatchNumber.Height = 0.3333333!
        Me.lblBatchNumber.HyperLink = Nothing
        Me.lblBatchNumber.Left = 0.0!
        Me.lblBatchNumber.Name = "lblBatchNumber"
        Me.lblBatchNumber.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblBatchNumber.Tag = ""
        Me.lblBatchNumber.Text = "Batch" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Number"
        Me.lblBatchNumber.Top = 0.0!
        Me.lblBatchNumber.Width = 0.625!
        '
        'lblInvoiceNumber
        '
        Me.lblInvoiceNumber.Height = 0.3333333!
        Me.lblInvoiceNumber.HyperLink = Nothing
        Me.lblInvoiceNumber.Left = 0.625!
        Me.lblInvoiceNumber.Name = "lblInvoiceNumber"
        Me.lblInvoiceNumber.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblInvoiceNumber.Tag = ""
        Me.lblInvoiceNumber.Text = "Invoice" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Number"
        Me.lblInvoiceNumber.Top = 0.0!
        Me.lblInvoiceNumber.Width = 0.5826389!
        '
        'lblInvoiceDate
        '
        Me.lblInvoiceDate.Height = 0.3333333!
        Me.lblInvoiceDate.HyperLink = Nothing
        Me.lblInvoiceDate.Left = 1.208333!
        Me.lblInvoiceDate.Name = "lblInvoiceDate"
        Me.lblInvoiceDate.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblInvoiceDate.Tag = ""
        Me.lblInvoiceDate.Text = "Invoice" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Date"
        Me.lblInvoiceDate.Top = 0.0!
        Me.lblInvoiceDate.Width = 0.7083333!
        '
        'lblChild
        '
        Me.lblChild.Height = 0.3333333!
        Me.lblChild.HyperLink = Nothing
        Me.lblChild.Left = 1.916667!
        Me.lblChild.Name = "lblChild"
        Me.lblChild.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblChild.Tag = ""
        Me.lblChild.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Child"
        Me.lblChild.Top = 0.0!
        Me.lblChild.Width = 1.583333!
        '
        'lblProgram
        '
        Me.lblProgram.Height = 0.3333333!
        Me.lblProgram.HyperLink = Nothing
        Me.lblProgram.Left = 3.5!
        Me.lblProgram.Name = "lblProgram"
        Me.lblProgram.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblProgram.Tag = ""
        Me.lblProgram.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Program"
        Me.lblProgram.Top = 0.0!
        Me.lblProgram.Width = 1.666667!
        '
        'lblTransactionType
        '
        Me.lblTransactionType.Height = 0.3333333!
        Me.lblTransactionType.HyperLink = Nothing
        Me.lblTransactionType.Left = 5.166667!
        Me.lblTransactionType.Name = "lblTransactionType"
        Me.lblTransactionType.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblTransactionType.Tag = ""
        Me.lblTransactionType.Text = "Transaction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type"
        Me.lblTransactionType.Top = 0.0!
        Me.lblTransactionType.Width = 0.8326389!
        '
        'lblDescription
        '
        Me.lblDescription.Height = 0.3333333!
        Me.lblDescription.HyperLink = Nothing
        Me.lblDescription.Left = 6.333333!
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblDescription.Tag = ""
        Me.lblDescription.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Description"
        Me.lblDescription.Top = 0.0!
        Me.lblDescription.Width = 1.041667!
        '
        'lblAmount
        '
        Me.lblAmount.Height = 0.3333333!
        Me.lblAmount.HyperLink = Nothing
        Me.lblAmount.Left = 7.375!
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblAmount.Tag = ""
        Me.lblAmount.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amount"
        Me.lblAmount.Top = 0.0!
        Me.lblAmount.Width = 0.625!
        '
        'lblUser
        '
        Me.lblUser.Height = 0.3333333!
        Me.lblUser.HyperLink = Nothing
        Me.lblUser.Left = 8.0!
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblUser.Tag = ""
        Me.lblUser.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "User"
        Me.lblUser.Top = 0.0!
        Me.lblUser.Width = 1.166667!
        '
        'lblEntryDate
        '
        Me.lblEntryDate.Height = 0.3333333!
        Me.lblEntryDate.HyperLink = Nothing
        Me.lblEntryDate.Left = 9.166667!
        Me.lblEntryDate.Name = "lblEntryDate"
        Me.lblEntryDate.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblEntryDate.Tag = ""
        Me.lblEntryDate.Text = "Service Start Date"
        Me.lblEntryDate.Top = 0.0!
        Me.lblEntryDate.Width = 0.6666667!
        '
        'Label22
        '
        Me.Label22.Height = 0.3333333!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 9.833333!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Service Stop Date"
        Me.Label22.Top = 0.0!
        Me.Label22.Width = 0.6666667!
        '
        'Label72
        '
        Me.Label72.Height = 0.3333333!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 6.0!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label72.Tag = ""
        Me.Label72.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Void"
        Me.Label72.Top = 0.0!
        Me.Label72.Width = 0.3333333!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtARBatchNo, Me.txtInvoiceNo, Me.txtInvoiceDate, Me.txtChild, Me.txtProgram, Me.txtTransactionType, Me.txtDescription, Me.txtAmount, Me.txtUser, Me.txtEntryDate, Me.Text23, Me.txtVoid})
        Me.Detail.Height = 0.2083333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtARBatchNo
        '
        Me.txtARBatchNo.CanGrow = False
        Me.txtARBatchNo.DataField = "BatchID"
        Me.txtARBatchNo.Height = 0.1666667!
        Me.txtARBatchNo.Left = 0.0!
        Me.txtARBatchNo.Name = "txtARBatchNo"
        Me.txtARBatchNo.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: center"
        Me.txtARBatchNo.Tag = ""
        Me.txtARBatchNo.Text = "BatchID"
        Me.txtARBatchNo.Top = 0.0!
        Me.txtARBatchNo.Width = 0.625!
        '
        'txtInvoiceNo
        '
        Me.txtInvoiceNo.CanGrow = False
        Me.txtInvoiceNo.DataField = "InvoiceID"
        Me.txtInvoiceNo.Height = 0.1666667!
        Me.txtInvoiceNo.Left = 0.625!
        Me.txtInvoiceNo.Name = "txtInvoiceNo"
        Me.txtInvoiceNo.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: center"
        Me.txtInvoiceNo.Tag = ""
        Me.txtInvoiceNo.Text = "InvoiceID"
        Me.txtInvoiceNo.Top = 0.0!
        Me.txtInvoiceNo.Width = 0.5826389!
        '
        'txtInvoiceDate
        '
        Me.txtInvoiceDate.CanGrow = False
        Me.txtInvoiceDate.DataField = "StopDate"
        Me.txtInvoiceDate.Height = 0.1666667!
        Me.txtInvoiceDate.Left = 9.833333!
        Me.txtInvoiceDate.Name = "txtInvoiceDate"
        Me.txtInvoiceDate.OutputFormat = resources.GetString("txtInvoiceDate.OutputFormat")
        Me.txtInvoiceDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtInvoiceDate.Tag = ""
        Me.txtInvoiceDate.Text = "StopDate"
        Me.txtInvoiceDate.Top = 0.0!
        Me.txtInvoiceDate.Width = 0.6666667!
        '
        'txtChild
        '
        Me.txtChild.DataField = "Child"
        Me.txtChild.Height = 0.1666667!
        Me.txtChild.Left = 1.916667!
        Me.txtChild.Name = "txtChild"
        Me.txtChild.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtChild.Tag = ""
        Me.txtChild.Text = "=[ChildID] & "" - "" & [ChildName]"
        Me.txtChild.Top = 0.0!
        Me.txtChild.Width = 1.583333!
        '
        'txtProgram
        '
        Me.txtProgram.DataField = "Program"
        Me.txtProgram.Height = 0.1666667!
        Me.txtProgram.Left = 3.5!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtProgram.Tag = ""
        Me.txtProgram.Text = "=[ProgramID] & "" - "" & [ProgramName]"
        Me.txtProgram.Top = 0.0!
        Me.txtProgram.Width = 1.666667!
        '
        'txtTransactionType
        '
        Me.txtTransactionType.DataField = "TransactionType"
        Me.txtTransactionType.Height = 0.1666667!
        Me.txtTransactionType.Left = 5.166667!
        Me.txtTransactionType.Name = "txtTransactionType"
        Me.txtTransactionType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtTransactionType.Tag = ""
        Me.txtTransactionType.Text = "TransactionType"
        Me.txtTransactionType.Top = 0.0!
        Me.txtTransactionType.Width = 0.8326389!
        '
        'txtDescription
        '
        Me.txtDescription.DataField = "Description"
        Me.txtDescription.Height = 0.1666667!
        Me.txtDescription.Left = 6.333333!
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtDescription.Tag = ""
        Me.txtDescription.Text = "Description"
        Me.txtDescription.Top = 0.0!
        Me.txtDescription.Width = 1.083333!
        '
        'txtAmount
        '
        Me.txtAmount.CanGrow = False
        Me.txtAmount.DataField = "Amount"
        Me.txtAmount.Height = 0.1666667!
        Me.txtAmount.Left = 7.375!
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.OutputFormat = resources.GetString("txtAmount.OutputFormat")
        Me.txtAmount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: right"
        Me.txtAmount.Tag = ""
        Me.txtAmount.Text = "Amount"
        Me.txtAmount.Top = 0.0!
        Me.txtAmount.Width = 0.625!
        '
        'txtUser
        '
        Me.txtUser.DataField = "User"
        Me.txtUser.Height = 0.1666667!
        Me.txtUser.Left = 8.0!
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtUser.Tag = ""
        Me.txtUser.Text = "=[UserID] & "" - "" & [UserName]"
        Me.txtUser.Top = 0.0!
        Me.txtUser.Width = 1.166667!
        '
        'txtEntryDate
        '
        Me.txtEntryDate.CanGrow = False
        Me.txtEntryDate.DataField = "InvoiceDate"
        Me.txtEntryDate.Height = 0.1666667!
        Me.txtEntryDate.Left = 1.208333!
        Me.txtEntryDate.Name = "txtEntryDate"
        Me.txtEntryDate.OutputFormat = resources.GetString("txtEntryDate.OutputFormat")
        Me.txtEntryDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtEntryDate.Tag = ""
        Me.txtEntryDate.Text = "InvoiceDate"
        Me.txtEntryDate.Top = 0.0!
        Me.txtEntryDate.Width = 0.7041667!
        '
        'Text23
        '
        Me.Text23.CanGrow = False
        Me.Text23.DataField = "StartDate"
        Me.Text23.Height = 0.1666667!
        Me.Text23.Left = 9.166667!
        Me.Text23.Name = "Text23"
        Me.Text23.OutputFormat = resources.GetString("Text23.OutputFormat")
        Me.Text23.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.Text23.Tag = ""
        Me.Text23.Text = "StartDate"
        Me.Text23.Top = 0.0!
        Me.Text23.Width = 0.6666667!
        '
        'txtVoid
        '
        Me.txtVoid.DataField = "Void"
        Me.txtVoid.Height = 0.1666667!
        Me.txtVoid.Left = 6.0!
        Me.txtVoid.Name = "txtVoid"
        Me.txtVoid.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtVoid.Tag = ""
        Me.txtVoid.Text = "Void"
        Me.txtVoid.Top = 0.0!
        Me.txtVoid.Width = 0.3333333!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Label15})
        Me.PageFooter.Height = 0.325!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" & _
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.092!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 7.333!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" & _
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.09200001!
        Me.ReportInfo2.Width = 3.125!
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.599!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: nor" & _
    "mal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.092!
        Me.Label15.Width = 1.3021!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblReportTitle, Me.txtCriteriaString, Me.Text40, Me.txtCriteriaInvoiceIDStart, Me.txtCriteriaProgramID, Me.txtCriteriaBatchStopID, Me.txtCriteriaBatchStartID, Me.txtCriteriaInvoiceStopDate, Me.txtCriteriaInvoiceIDStop, Me.txtCriteriaServiceStart, Me.txtCriteriaServiceStop, Me.txtCriteriaFamilyID, Me.txtCriteriaInvoiceStartDate, Me.txtCriteriaChildID, Me.txtCriteriaTransactionTypeID, Me.lblCriteria})
        Me.ReportHeader.Height = 0.8333333!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Height = 0.2916667!
        Me.lblReportTitle.HyperLink = Nothing
        Me.lblReportTitle.Left = 0.0!
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Style = "color: Navy; font-size: 20pt; font-weight: bold; text-align: left"
        Me.lblReportTitle.Tag = ""
        Me.lblReportTitle.Text = "FAMILY FEE HISTORY REPORT"
        Me.lblReportTitle.Top = 0.0!
        Me.lblReportTitle.Width = 4.458333!
        '
        'txtCriteriaString
        '
        Me.txtCriteriaString.Height = 0.25!
        Me.txtCriteriaString.Left = 0.0!
        Me.txtCriteriaString.Name = "txtCriteriaString"
        Me.txtCriteriaString.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtCriteriaString.Tag = ""
        Me.txtCriteriaString.Text = Nothing
        Me.txtCriteriaString.Top = 0.5!
        Me.txtCriteriaString.Width = 4.458333!
        '
        'Text40
        '
        Me.Text40.Height = 0.1666667!
        Me.Text40.Left = 7.666667!
        Me.Text40.Name = "Text40"
        Me.Text40.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.Text40.Tag = ""
        Me.Text40.Text = Nothing
        Me.Text40.Top = 0.1666667!
        Me.Text40.Visible = False
        Me.Text40.Width = 0.5!
        '
        'txtCriteriaInvoiceIDStart
        '
        Me.txtCriteriaInvoiceIDStart.Height = 0.1666667!
        Me.txtCriteriaInvoiceIDStart.Left = 9.375!
        Me.txtCriteriaInvoiceIDStart.Name = "txtCriteriaInvoiceIDStart"
        Me.txtCriteriaInvoiceIDStart.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtCriteriaInvoiceIDStart.Tag = ""
        Me.txtCriteriaInvoiceIDStart.Text = "=[Forms]![frptFamilyFeeHistory]![txtVoucherNoStop]"
        Me.txtCriteriaInvoiceIDStart.Top = 0.1666667!
        Me.txtCriteriaInvoiceIDStart.Visible = False
        Me.txtCriteriaInvoiceIDStart.Width = 1.125!
        '
        'txtCriteriaProgramID
        '
        Me.txtCriteriaProgramID.Height = 0.1666667!
        Me.txtCriteriaProgramID.Left = 7.375!
        Me.txtCriteriaProgramID.Name = "txtCriteriaProgramID"
        Me.txtCriteriaProgramID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtCriteriaProgramID.Tag = ""
        Me.txtCriteriaProgramID.Text = "=[Forms]![frptFamilyFeeHistory]![txtProgramID]"
        Me.txtCriteriaProgramID.Top = 0.3333333!
        Me.txtCriteriaProgramID.Visible = False
        Me.txtCriteriaProgramID.Width = 1.0!
        '
        'txtCriteriaBatchStopID
        '
        Me.txtCriteriaBatchStopID.Height = 0.1666667!
        Me.txtCriteriaBatchStopID.Left = 8.375!
        Me.txtCriteriaBatchStopID.Name = "txtCriteriaBatchStopID"
        Me.txtCriteriaBatchStopID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtCriteriaBatchStopID.Tag = ""
        Me.txtCriteriaBatchStopID.Text = "=[Forms]![frptFamilyFeeHistory]![txtBatchNoStop]"
        Me.txtCriteriaBatchStopID.Top = 0.3333333!
        Me.txtCriteriaBatchStopID.Visible = False
        Me.txtCriteriaBatchStopID.Width = 1.0!
        '
        'txtCriteriaBatchStartID
        '
        Me.txtCriteriaBatchStartID.Height = 0.1666667!
        Me.txtCriteriaBatchStartID.Left = 8.375!
        Me.txtCriteriaBatchStartID.Name = "txtCriteriaBatchStartID"
        Me.txtCriteriaBatchStartID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtCriteriaBatchStartID.Tag = ""
        Me.txtCriteriaBatchStartID.Text = "=[Forms]![frptFamilyFeeHistory]![txtBatchNoStart]"
        Me.txtCriteriaBatchStartID.Top = 0.1666667!
        Me.txtCriteriaBatchStartID.Visible = False
        Me.txtCriteriaBatchStartID.Width = 1.0!
        '
        'txtCriteriaInvoiceStopDate
        '
        Me.txtCriteriaInvoiceStopDate.Height = 0.1666667!
        Me.txtCriteriaInvoiceStopDate.Left = 9.375!
        Me.txtCriteriaInvoiceStopDate.Name = "txtCriteriaInvoiceStopDate"
        Me.txtCriteriaInvoiceStopDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtCriteriaInvoiceStopDate.Tag = ""
        Me.txtCriteriaInvoiceStopDate.Text = "=[Forms]![frptFamilyFeeHistory]![txtVoucherDateStop]"
        Me.txtCriteriaInvoiceStopDate.Top = 0.0!
        Me.txtCriteriaInvoiceStopDate.Visible = False
        Me.txtCriteriaInvoiceStopDate.Width = 1.125!
        '
        'txtCriteriaInvoiceIDStop
        '
        Me.txtCriteriaInvoiceIDStop.Height = 0.1666667!
        Me.txtCriteriaInvoiceIDStop.Left = 9.375!
        Me.txtCriteriaInvoiceIDStop.Name = "txtCriteriaInvoiceIDStop"
        Me.txtCriteriaInvoiceIDStop.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtCriteriaInvoiceIDStop.Tag = ""
        Me.txtCriteriaInvoiceIDStop.Text = "=[Forms]![frptFamilyFeeHistory]![txtVoucherNoStop]"
        Me.txtCriteriaInvoiceIDStop.Top = 0.3333333!
        Me.txtCriteriaInvoiceIDStop.Visible = False
        Me.txtCriteriaInvoiceIDStop.Width = 1.125!
        '
        'txtCriteriaServiceStart
        '
        Me.txtCriteriaServiceStart.Height = 0.1666667!
        Me.txtCriteriaServiceStart.Left = 7.375!
        Me.txtCriteriaServiceStart.Name = "txtCriteriaServiceStart"
        Me.txtCriteriaServiceStart.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtCriteriaServiceStart.Tag = ""
        Me.txtCriteriaServiceStart.Text = "=[Forms]![frptFamilyFeeHistory]![txtReportDate]"
        Me.txtCriteriaServiceStart.Top = 0.0!
        Me.txtCriteriaServiceStart.Visible = False
        Me.txtCriteriaServiceStart.Width = 1.0!
        '
        'txtCriteriaServiceStop
        '
        Me.txtCriteriaServiceStop.Height = 0.1666667!
        Me.txtCriteriaServiceStop.Left = 7.375!
        Me.txtCriteriaServiceStop.Name = "txtCriteriaServiceStop"
        Me.txtCriteriaServiceStop.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtCriteriaServiceStop.Tag = ""
        Me.txtCriteriaServiceStop.Text = "=[Forms]![frptFamilyFeeHistory]![txtServiceStop]"
        Me.txtCriteriaServiceStop.Top = 0.1666667!
        Me.txtCriteriaServiceStop.Visible = False
        Me.txtCriteriaServiceStop.Width = 1.0!
        '
        'txtCriteriaFamilyID
        '
        Me.txtCriteriaFamilyID.Height = 0.1666667!
        Me.txtCriteriaFamilyID.Left = 7.375!
        Me.txtCriteriaFamilyID.Name = "txtCriteriaFamilyID"
        Me.txtCriteriaFamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtCriteriaFamilyID.Tag = ""
        Me.txtCriteriaFamilyID.Text = "=[Forms]![frptFamilyFeeHistory]![txtFamilyID]"
        Me.txtCriteriaFamilyID.Top = 0.5!
        Me.txtCriteriaFamilyID.Visible = False
        Me.txtCriteriaFamilyID.Width = 1.0!
        '
        'txtCriteriaInvoiceStartDate
        '
        Me.txtCriteriaInvoiceStartDate.Height = 0.1666667!
        Me.txtCriteriaInvoiceStartDate.Left = 8.375!
        Me.txtCriteriaInvoiceStartDate.Name = "txtCriteriaInvoiceStartDate"
        Me.txtCriteriaInvoiceStartDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtCriteriaInvoiceStartDate.Tag = ""
        Me.txtCriteriaInvoiceStartDate.Text = "=[Forms]![frptFamilyFeeHistory]![txtVoucherDateStart]"
        Me.txtCriteriaInvoiceStartDate.Top = 0.5!
        Me.txtCriteriaInvoiceStartDate.Visible = False
        Me.txtCriteriaInvoiceStartDate.Width = 1.0!
        '
        'txtCriteriaChildID
        '
        Me.txtCriteriaChildID.Height = 0.1666667!
        Me.txtCriteriaChildID.Left = 8.375!
        Me.txtCriteriaChildID.Name = "txtCriteriaChildID"
        Me.txtCriteriaChildID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtCriteriaChildID.Tag = ""
        Me.txtCriteriaChildID.Text = "=[Forms]![frptFamilyFeeHistory]![txtChildID]"
        Me.txtCriteriaChildID.Top = 0.0!
        Me.txtCriteriaChildID.Visible = False
        Me.txtCriteriaChildID.Width = 1.0!
        '
        'txtCriteriaTransactionTypeID
        '
        Me.txtCriteriaTransactionTypeID.Height = 0.1666667!
        Me.txtCriteriaTransactionTypeID.Left = 9.375!
        Me.txtCriteriaTransactionTypeID.Name = "txtCriteriaTransactionTypeID"
        Me.txtCriteriaTransactionTypeID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtCriteriaTransactionTypeID.Tag = ""
        Me.txtCriteriaTransactionTypeID.Text = "=[Forms]![frptFamilyFeeHistory]![cmbPaymentTypeID]"
        Me.txtCriteriaTransactionTypeID.Top = 0.5!
        Me.txtCriteriaTransactionTypeID.Visible = False
        Me.txtCriteriaTransactionTypeID.Width = 1.125!
        '
        'lblCriteria
        '
        Me.lblCriteria.Height = 0.2083333!
        Me.lblCriteria.HyperLink = Nothing
        Me.lblCriteria.Left = 0.0!
        Me.lblCriteria.Name = "lblCriteria"
        Me.lblCriteria.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblCriteria.Tag = ""
        Me.lblCriteria.Text = "Criteria:"
        Me.lblCriteria.Top = 0.2916667!
        Me.lblCriteria.Visible = False
        Me.lblCriteria.Width = 0.7083333!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text69, Me.Label70, Me.Line74})
        Me.ReportFooter.Height = 0.3333333!
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Text69
        '
        Me.Text69.CanGrow = False
        Me.Text69.DataField = "Amount"
        Me.Text69.Height = 0.2083333!
        Me.Text69.Left = 7.083333!
        Me.Text69.Name = "Text69"
        Me.Text69.OutputFormat = resources.GetString("Text69.OutputFormat")
        Me.Text69.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" & _
    "ign: right"
        Me.Text69.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text69.Tag = ""
        Me.Text69.Text = "=Sum([amount])"
        Me.Text69.Top = 0.08333334!
        Me.Text69.Width = 0.875!
        '
        'Label70
        '
        Me.Label70.Height = 0.25!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 0.0!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "background-color: White; color: Black; font-style: italic; font-weight: bold; tex" & _
    "t-align: left"
        Me.Label70.Tag = ""
        Me.Label70.Text = "Grand Total"
        Me.Label70.Top = 0.08333334!
        Me.Label70.Width = 3.291667!
        '
        'Line74
        '
        Me.Line74.Height = 0.0!
        Me.Line74.Left = 0.0!
        Me.Line74.LineWeight = 0.0!
        Me.Line74.Name = "Line74"
        Me.Line74.Tag = ""
        Me.Line74.Top = 0.04166667!
        Me.Line74.Width = 10.5!
        Me.Line74.X1 = 0.0!
        Me.Line74.X2 = 10.5!
        Me.Line74.Y1 = 0.04166667!
        Me.Line74.Y2 = 0.04166667!
        '
        'GroupIDHeader
        '
        Me.GroupIDHeader.BackColor = System.Drawing.Color.Silver
        Me.GroupIDHeader.CanGrow = False
        Me.GroupIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label69, Me.Text70})
        Me.GroupIDHeader.DataField = "GroupID"
        Me.GroupIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupIDHeader.Name = "GroupIDHeader"
        '
        'Label69
        '
        Me.Label69.DataField = "GroupType"
        Me.Label69.Height = 0.25!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 0.0!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-size: 12pt; font-style: italic; font-weight: normal; text-alig" & _
    "n: left"
        Me.Label69.Tag = ""
        Me.Label69.Text = "Program"
        Me.Label69.Top = 0.0!
        Me.Label69.Width = 0.7083333!
        '
        'Text70
        '
        Me.Text70.DataField = "GroupTypeDisplay"
        Me.Text70.Height = 0.25!
        Me.Text70.Left = 0.75!
        Me.Text70.Name = "Text70"
        Me.Text70.Style = "color: Black; font-size: 12pt; font-style: italic; font-weight: normal; text-alig" & _
    "n: left"
        Me.Text70.Tag = ""
        Me.Text70.Text = "=[ProgramID] & "" - "" & [ProgramName]"
        Me.Text70.Top = 0.0!
        Me.Text70.Width = 7.625!
        '
        'GroupIDFooter
        '
        Me.GroupIDFooter.BackColor = System.Drawing.Color.White
        Me.GroupIDFooter.CanGrow = False
        Me.GroupIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label71, Me.Text72, Me.Text73})
        Me.GroupIDFooter.KeepTogether = True
        Me.GroupIDFooter.Name = "GroupIDFooter"
        '
        'Label71
        '
        Me.Label71.DataField = "=""Sub Total for "" + GroupType"
        Me.Label71.Height = 0.25!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 0.0!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label71.Tag = ""
        Me.Label71.Text = "Sub Total for Program"
        Me.Label71.Top = 0.0!
        Me.Label71.Width = 1.625!
        '
        'Text72
        '
        Me.Text72.CanGrow = False
        Me.Text72.DataField = "GroupTypeDisplay"
        Me.Text72.Height = 0.25!
        Me.Text72.Left = 1.625!
        Me.Text72.Name = "Text72"
        Me.Text72.Style = "background-color: White; color: Black; font-style: italic; font-weight: bold; tex" & _
    "t-align: left"
        Me.Text72.Tag = ""
        Me.Text72.Text = "=[ProgramID] & "" - "" & [ProgramName]"
        Me.Text72.Top = 0.0!
        Me.Text72.Width = 5.041667!
        '
        'Text73
        '
        Me.Text73.CanGrow = False
        Me.Text73.DataField = "Amount"
        Me.Text73.Height = 0.2083333!
        Me.Text73.Left = 7.083333!
        Me.Text73.Name = "Text73"
        Me.Text73.OutputFormat = resources.GetString("Text73.OutputFormat")
        Me.Text73.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" & _
    "ign: right"
        Me.Text73.SummaryGroup = "GroupIDHeader"
        Me.Text73.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text73.Tag = ""
        Me.Text73.Text = "=Sum([amount])"
        Me.Text73.Top = 0.0!
        Me.Text73.Width = 0.875!
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.BackColor = System.Drawing.Color.White
        Me.FamilyIDHeader.CanGrow = False
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line20, Me.lblFamily, Me.txtFamily})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.FamilyIDHeader.KeepTogether = True
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Line20
        '
        Me.Line20.Height = 0.0!
        Me.Line20.Left = 0.0!
        Me.Line20.LineWeight = 0.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 0.2395833!
        Me.Line20.Width = 10.45833!
        Me.Line20.X1 = 0.0!
        Me.Line20.X2 = 10.45833!
        Me.Line20.Y1 = 0.2395833!
        Me.Line20.Y2 = 0.2395833!
        '
        'lblFamily
        '
        Me.lblFamily.Height = 0.25!
        Me.lblFamily.HyperLink = Nothing
        Me.lblFamily.Left = 0.7083333!
        Me.lblFamily.Name = "lblFamily"
        Me.lblFamily.Style = "color: Black; font-size: 12pt; font-style: italic; font-weight: normal; text-alig" & _
    "n: left"
        Me.lblFamily.Tag = ""
        Me.lblFamily.Text = "Family:"
        Me.lblFamily.Top = 0.0!
        Me.lblFamily.Width = 0.7083333!
        '
        'txtFamily
        '
        Me.txtFamily.CanGrow = False
        Me.txtFamily.DataField = "Family"
        Me.txtFamily.Height = 0.25!
        Me.txtFamily.Left = 1.458333!
        Me.txtFamily.Name = "txtFamily"
        Me.txtFamily.Style = "color: Black; font-size: 12pt; font-style: italic; font-weight: normal; text-alig" & _
    "n: left"
        Me.txtFamily.Tag = ""
        Me.txtFamily.Text = "=[FamilyID] & "" - "" & [FamilyName]"
        Me.txtFamily.Top = 0.0!
        Me.txtFamily.Width = 7.625!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.BackColor = System.Drawing.Color.White
        Me.FamilyIDFooter.CanGrow = False
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text24, Me.Text27, Me.Label29, Me.Line38, Me.Line1})
        Me.FamilyIDFooter.KeepTogether = True
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'Text24
        '
        Me.Text24.CanGrow = False
        Me.Text24.DataField = "Amount"
        Me.Text24.Height = 0.2083333!
        Me.Text24.Left = 7.083333!
        Me.Text24.Name = "Text24"
        Me.Text24.OutputFormat = resources.GetString("Text24.OutputFormat")
        Me.Text24.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" & _
    "ign: right"
        Me.Text24.SummaryGroup = "FamilyIDHeader"
        Me.Text24.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text24.Tag = ""
        Me.Text24.Text = "=Sum([amount])"
        Me.Text24.Top = 0.0!
        Me.Text24.Width = 0.875!
        '
        'Text27
        '
        Me.Text27.CanGrow = False
        Me.Text27.DataField = "Family"
        Me.Text27.Height = 0.25!
        Me.Text27.Left = 2.375!
        Me.Text27.Name = "Text27"
        Me.Text27.Style = "background-color: White; color: Black; font-style: italic; font-weight: bold; tex" & _
    "t-align: left"
        Me.Text27.Tag = ""
        Me.Text27.Text = "=[FamilyID] & "" - "" & [FamilyName]"
        Me.Text27.Top = 0.0!
        Me.Text27.Width = 4.416667!
        '
        'Label29
        '
        Me.Label29.Height = 0.25!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.7083333!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Sub Total for Family"
        Me.Label29.Top = 0.0!
        Me.Label29.Width = 1.625!
        '
        'Line38
        '
        Me.Line38.Height = 0.0!
        Me.Line38.Left = 0.0!
        Me.Line38.LineWeight = 0.0!
        Me.Line38.Name = "Line38"
        Me.Line38.Tag = ""
        Me.Line38.Top = 0.0!
        Me.Line38.Width = 10.45833!
        Me.Line38.X1 = 0.0!
        Me.Line38.X2 = 10.45833!
        Me.Line38.Y1 = 0.0!
        Me.Line38.Y2 = 0.0!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 10.5!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.5!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.0!
        '
        'GroupNameHeader
        '
        Me.GroupNameHeader.DataField = "GroupName"
        Me.GroupNameHeader.Height = 0.0!
        Me.GroupNameHeader.Name = "GroupNameHeader"
        '
        'GroupNameFooter
        '
        Me.GroupNameFooter.Height = 0.0!
        Me.GroupNameFooter.Name = "GroupNameFooter"
        '
        'FamilyNameHeader
        '
        Me.FamilyNameHeader.DataField = "FamilyName"
        Me.FamilyNameHeader.Height = 0.0!
        Me.FamilyNameHeader.Name = "FamilyNameHeader"
        '
        'FamilyNameFooter
        '
        Me.FamilyNameFooter.Height = 0.0!
        Me.FamilyNameFooter.Name = "FamilyNameFooter"
        '
        'FamilyFeeHistoryReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports" & _
    "2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyFeeHistory]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.3!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupNameHeader)
        Me.Sections.Add(Me.GroupIDHeader)
        Me.Sections.Add(Me.FamilyNameHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.FamilyNameFooter)
        Me.Sections.Add(Me.GroupIDFooter)
        Me.Sections.Add(Me.GroupNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" & _
            "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblBatchNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInvoiceNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInvoiceDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTransactionType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEntryDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtARBatchNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransactionType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntryDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblReportTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCriteriaString, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCriteriaInvoiceIDStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCriteriaProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCriteriaBatchStopID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCriteriaBatchStartID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCriteriaInvoiceStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCriteriaInvoiceIDStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCriteriaServiceStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCriteriaServiceStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCriteriaFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCriteriaInvoiceStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCriteriaChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCriteriaTransactionTypeID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCriteria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtARBatchNo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtInvoiceNo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtInvoiceDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChild As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTransactionType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtUser As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtEntryDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVoid As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents lblReportTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtCriteriaString As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text40 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCriteriaInvoiceIDStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCriteriaProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCriteriaBatchStopID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCriteriaBatchStartID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCriteriaInvoiceStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCriteriaInvoiceIDStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCriteriaServiceStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCriteriaServiceStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCriteriaFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCriteriaInvoiceStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCriteriaChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCriteriaTransactionTypeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblCriteria As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Text69 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line74 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lblBatchNumber As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblInvoiceNumber As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblInvoiceDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblChild As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblProgram As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblTransactionType As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblDescription As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblAmount As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblUser As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblEntryDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text70 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text72 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text73 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lblFamily As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFamily As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents Text24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line38 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents GroupNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FamilyNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CheckReport_QUADELIO
    Inherits GrapeCity.ActiveReports.SectionReport

  'NOTE: The following procedure is required by the ActiveReports Designer
  'It can be modified using the ActiveReports Designer.
  'Do not modify it using the code editor.
  Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
  Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
  Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
  Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
    MyBase.Dispose(disposing)
  End Sub

  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CheckReport_QUADELIO))
    Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
    Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
    Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
    Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.StartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.StopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text90 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text100 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
    Me.imgSignature_2 = New GrapeCity.ActiveReports.SectionReportModel.Picture()
    Me.lblVoid = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblDirectDeposit = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.imgSignature_1 = New GrapeCity.ActiveReports.SectionReportModel.Picture()
    Me.txtPayTo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtTotalString = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtCheckTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtCheckDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lblNonNegotiable = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtDirectDeposit = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lblTotalString = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblPayTo = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblAmount = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line79 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line80 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.txtCheckNumberMICR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtTransitNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtAccountNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtDuplicateRun = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtQUADELIOPage = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtCheckNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lnBankIdentification = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtAgency = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtAgencyCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtBankIdentificationNumber1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtBankIdentificationNumber2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtBankName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtBankAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtBankAddress2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtBankCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.imgLogo = New GrapeCity.ActiveReports.SectionReportModel.Picture()
    Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.CheckNumberHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.CheckNumberFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.DuplicateValueHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Text37 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtPayToAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtPayToCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtPayToName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text81 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text82 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text83 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text84 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text85 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text86 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text87 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Text89 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label99 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.DuplicateValueFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.txtDuplicateRunHidden = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtDirectDepositHidden = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtCheckTotalHidden = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtCheckDateHidden = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtCheckNumberHidden = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtTotalStringHidden = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtPayToHidden = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtCheckNumberMICRHidden = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.StartDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.StopDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text14, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text90, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text100, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.imgSignature_2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblVoid, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblDirectDeposit, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.imgSignature_1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPayTo, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtTotalString, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCheckTotal, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCheckDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblNonNegotiable, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtDirectDeposit, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblTotalString, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPayTo, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblAmount, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCheckNumberMICR, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtTransitNumber, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtAccountNumber, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtDuplicateRun, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtQUADELIOPage, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCheckNumber, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtAgency, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtBankIdentificationNumber1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtBankIdentificationNumber2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtBankName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtBankAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtBankAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtBankCityStateZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text37, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPayToAddress, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPayToCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPayToName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text81, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text82, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text83, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text84, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text85, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text86, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text87, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text89, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtDuplicateRunHidden, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtDirectDepositHidden, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCheckTotalHidden, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCheckDateHidden, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCheckNumberHidden, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtTotalStringHidden, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPayToHidden, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCheckNumberMICRHidden, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'PageHeader
    '
    Me.PageHeader.BackColor = System.Drawing.Color.White
    Me.PageHeader.Height = 0!
    Me.PageHeader.Name = "PageHeader"
    '
    'Detail
    '
    Me.Detail.BackColor = System.Drawing.Color.White
    Me.Detail.CanGrow = False
    Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ChildName, Me.StartDate, Me.StopDate, Me.Text14, Me.Text90, Me.Text100})
    Me.Detail.Height = 0.1666667!
    Me.Detail.KeepTogether = True
    Me.Detail.Name = "Detail"
    '
    'ChildName
    '
    Me.ChildName.DataField = "ChildName"
    Me.ChildName.Height = 0.1666667!
    Me.ChildName.Left = 0!
    Me.ChildName.Name = "ChildName"
    Me.ChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
    Me.ChildName.Tag = ""
    Me.ChildName.Text = "ChildName"
    Me.ChildName.Top = 0!
    Me.ChildName.Width = 2.083333!
    '
    'StartDate
    '
    Me.StartDate.DataField = "StartDate"
    Me.StartDate.Height = 0.1666667!
    Me.StartDate.Left = 2.166667!
    Me.StartDate.Name = "StartDate"
    Me.StartDate.OutputFormat = resources.GetString("StartDate.OutputFormat")
    Me.StartDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
    Me.StartDate.Tag = ""
    Me.StartDate.Text = "StartDate"
    Me.StartDate.Top = 0!
    Me.StartDate.Width = 0.8333333!
    '
    'StopDate
    '
    Me.StopDate.DataField = "StopDate"
    Me.StopDate.Height = 0.1666667!
    Me.StopDate.Left = 3.041667!
    Me.StopDate.Name = "StopDate"
    Me.StopDate.OutputFormat = resources.GetString("StopDate.OutputFormat")
    Me.StopDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
    Me.StopDate.Tag = ""
    Me.StopDate.Text = "StopDate"
    Me.StopDate.Top = 0!
    Me.StopDate.Width = 0.8333333!
    '
    'Text14
    '
    Me.Text14.DataField = "Total"
    Me.Text14.Height = 0.1666667!
    Me.Text14.Left = 7.208333!
    Me.Text14.Name = "Text14"
    Me.Text14.OutputFormat = resources.GetString("Text14.OutputFormat")
    Me.Text14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
    Me.Text14.Tag = ""
    Me.Text14.Text = "Total"
    Me.Text14.Top = 0!
    Me.Text14.Width = 0.75!
    '
    'Text90
    '
    Me.Text90.DataField = "ProgramName"
    Me.Text90.Height = 0.1666667!
    Me.Text90.Left = 5.041667!
    Me.Text90.Name = "Text90"
    Me.Text90.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
    Me.Text90.Tag = ""
    Me.Text90.Text = "ProgramName"
    Me.Text90.Top = 0!
    Me.Text90.Width = 2.083333!
    '
    'Text100
    '
    Me.Text100.DataField = "VoucherID"
    Me.Text100.Height = 0.1666667!
    Me.Text100.Left = 3.958333!
    Me.Text100.Name = "Text100"
    Me.Text100.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
    Me.Text100.Tag = ""
    Me.Text100.Text = "VoucherID"
    Me.Text100.Top = 0!
    Me.Text100.Width = 1!
    '
    'PageFooter
    '
    Me.PageFooter.BackColor = System.Drawing.Color.White
    Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.imgSignature_2, Me.lblVoid, Me.lblDirectDeposit, Me.imgSignature_1, Me.txtPayTo, Me.txtTotalString, Me.txtCheckTotal, Me.txtCheckDate, Me.lblNonNegotiable, Me.txtDirectDeposit, Me.lblTotalString, Me.lblPayTo, Me.lblDate, Me.lblAmount, Me.Label78, Me.Line79, Me.Line80, Me.txtCheckNumberMICR, Me.txtTransitNumber, Me.txtAccountNumber, Me.txtDuplicateRun, Me.txtQUADELIOPage, Me.txtCheckNumber, Me.lnBankIdentification, Me.Label72, Me.Label73, Me.Label74, Me.txtAgency, Me.txtAgencyAddress, Me.txtAgencyPhone, Me.txtAgencyCityStateZip, Me.txtProgramName, Me.txtBankIdentificationNumber1, Me.txtBankIdentificationNumber2, Me.txtBankName, Me.txtBankAddress1, Me.txtBankAddress2, Me.txtBankCityStateZipCode, Me.imgLogo, Me.TextBox1, Me.TextBox2})
    Me.PageFooter.Height = 3.25!
    Me.PageFooter.Name = "PageFooter"
    '
    'imgSignature_2
    '
    Me.imgSignature_2.DataField = "Signature2"
    Me.imgSignature_2.Height = 0.375!
    Me.imgSignature_2.HyperLink = Nothing
    Me.imgSignature_2.ImageData = Nothing
    Me.imgSignature_2.Left = 4.9583!
    Me.imgSignature_2.Name = "imgSignature_2"
    Me.imgSignature_2.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
    Me.imgSignature_2.Top = 2.125!
    Me.imgSignature_2.Width = 3.0!
    '
    'lblVoid
    '
    Me.lblVoid.Height = 2.083333!
    Me.lblVoid.HyperLink = Nothing
    Me.lblVoid.Left = 0.2083333!
    Me.lblVoid.Name = "lblVoid"
    Me.lblVoid.Style = "color: Black; font-size: 127pt; font-weight: normal; text-align: center"
    Me.lblVoid.Tag = ""
    Me.lblVoid.Text = "**VOID**"
    Me.lblVoid.Top = 0.9166667!
    Me.lblVoid.Visible = False
    Me.lblVoid.Width = 7.791667!
    '
    'lblDirectDeposit
    '
    Me.lblDirectDeposit.Height = 0.25!
    Me.lblDirectDeposit.HyperLink = Nothing
    Me.lblDirectDeposit.Left = 1.416667!
    Me.lblDirectDeposit.Name = "lblDirectDeposit"
    Me.lblDirectDeposit.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center"
    Me.lblDirectDeposit.Tag = ""
    Me.lblDirectDeposit.Text = "DIRECT DEPOSIT"
    Me.lblDirectDeposit.Top = 3.0!
    Me.lblDirectDeposit.Visible = False
    Me.lblDirectDeposit.Width = 5.0!
    '
    'imgSignature_1
    '
    Me.imgSignature_1.DataField = "Signature1"
    Me.imgSignature_1.Height = 0.375!
    Me.imgSignature_1.HyperLink = Nothing
    Me.imgSignature_1.ImageData = Nothing
    Me.imgSignature_1.Left = 4.9583!
    Me.imgSignature_1.Name = "imgSignature_1"
    Me.imgSignature_1.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
    Me.imgSignature_1.Top = 1.625!
    Me.imgSignature_1.Width = 3.0!
    '
    'txtPayTo
    '
    Me.txtPayTo.Height = 0.3960001!
    Me.txtPayTo.Left = 0.75!
    Me.txtPayTo.Name = "txtPayTo"
    Me.txtPayTo.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
    Me.txtPayTo.Tag = ""
    Me.txtPayTo.Text = Nothing
    Me.txtPayTo.Top = 1.875!
    Me.txtPayTo.Width = 3.875!
    '
    'txtTotalString
    '
    Me.txtTotalString.Height = 0.25!
    Me.txtTotalString.Left = 0.75!
    Me.txtTotalString.Name = "txtTotalString"
    Me.txtTotalString.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
    Me.txtTotalString.Tag = ""
    Me.txtTotalString.Text = Nothing
    Me.txtTotalString.Top = 1.458333!
    Me.txtTotalString.Width = 5.166667!
    '
    'txtCheckTotal
    '
    Me.txtCheckTotal.Height = 0.25!
    Me.txtCheckTotal.Left = 6.541667!
    Me.txtCheckTotal.Name = "txtCheckTotal"
    Me.txtCheckTotal.OutputFormat = resources.GetString("txtCheckTotal.OutputFormat")
    Me.txtCheckTotal.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; te" &
    "xt-align: center"
    Me.txtCheckTotal.Tag = ""
    Me.txtCheckTotal.Text = Nothing
    Me.txtCheckTotal.Top = 1.083333!
    Me.txtCheckTotal.Width = 1.291667!
    '
    'txtCheckDate
    '
    Me.txtCheckDate.Height = 0.25!
    Me.txtCheckDate.Left = 5.166667!
    Me.txtCheckDate.Name = "txtCheckDate"
    Me.txtCheckDate.OutputFormat = resources.GetString("txtCheckDate.OutputFormat")
    Me.txtCheckDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
    Me.txtCheckDate.Tag = ""
    Me.txtCheckDate.Text = Nothing
    Me.txtCheckDate.Top = 1.083333!
    Me.txtCheckDate.Width = 1.208333!
    '
    'lblNonNegotiable
    '
    Me.lblNonNegotiable.Height = 0.25!
    Me.lblNonNegotiable.HyperLink = Nothing
    Me.lblNonNegotiable.Left = 5.0!
    Me.lblNonNegotiable.Name = "lblNonNegotiable"
    Me.lblNonNegotiable.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: center"
    Me.lblNonNegotiable.Tag = ""
    Me.lblNonNegotiable.Text = "COPY NON-NEGOTIABLE"
    Me.lblNonNegotiable.Top = 2.125!
    Me.lblNonNegotiable.Visible = False
    Me.lblNonNegotiable.Width = 2.958333!
    '
    'txtDirectDeposit
    '
    Me.txtDirectDeposit.DataField = "DirectDeposit"
    Me.txtDirectDeposit.Height = 0.1666667!
    Me.txtDirectDeposit.Left = 6.916667!
    Me.txtDirectDeposit.Name = "txtDirectDeposit"
    Me.txtDirectDeposit.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: left"
    Me.txtDirectDeposit.Tag = ""
    Me.txtDirectDeposit.Text = "DirectDeposit"
    Me.txtDirectDeposit.Top = 2.833333!
    Me.txtDirectDeposit.Visible = False
    Me.txtDirectDeposit.Width = 1.0!
    '
    'lblTotalString
    '
    Me.lblTotalString.Height = 0.2083333!
    Me.lblTotalString.HyperLink = Nothing
    Me.lblTotalString.Left = 0.1666667!
    Me.lblTotalString.Name = "lblTotalString"
    Me.lblTotalString.Style = "color: Black; font-weight: bold; text-align: left"
    Me.lblTotalString.Tag = ""
    Me.lblTotalString.Text = "PAY"
    Me.lblTotalString.Top = 1.458333!
    Me.lblTotalString.Width = 0.4166667!
    '
    'lblPayTo
    '
    Me.lblPayTo.Height = 0.5208333!
    Me.lblPayTo.HyperLink = Nothing
    Me.lblPayTo.Left = 0.1666667!
    Me.lblPayTo.Name = "lblPayTo"
    Me.lblPayTo.Style = "color: Black; font-weight: bold; text-align: left"
    Me.lblPayTo.Tag = ""
    Me.lblPayTo.Text = "TO THE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OF"
    Me.lblPayTo.Top = 1.75!
    Me.lblPayTo.Width = 0.5416667!
    '
    'lblDate
    '
    Me.lblDate.Height = 0.2083333!
    Me.lblDate.HyperLink = Nothing
    Me.lblDate.Left = 5.166667!
    Me.lblDate.Name = "lblDate"
    Me.lblDate.Style = "color: Black; font-weight: bold; text-align: center"
    Me.lblDate.Tag = ""
    Me.lblDate.Text = "DATE"
    Me.lblDate.Top = 0.8333333!
    Me.lblDate.Width = 1.208333!
    '
    'lblAmount
    '
    Me.lblAmount.Height = 0.2083333!
    Me.lblAmount.HyperLink = Nothing
    Me.lblAmount.Left = 6.541667!
    Me.lblAmount.Name = "lblAmount"
    Me.lblAmount.Style = "color: Black; font-weight: bold; text-align: center"
    Me.lblAmount.Tag = ""
    Me.lblAmount.Text = "AMOUNT"
    Me.lblAmount.Top = 0.8333333!
    Me.lblAmount.Width = 1.291667!
    '
    'Label78
    '
    Me.Label78.Height = 0.1666667!
    Me.Label78.HyperLink = Nothing
    Me.Label78.Left = 6.541667!
    Me.Label78.Name = "Label78"
    Me.Label78.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
    Me.Label78.Tag = ""
    Me.Label78.Text = "Void After 180 Days"
    Me.Label78.Top = 1.416667!
    Me.Label78.Width = 1.291667!
    '
    'Line79
    '
    Me.Line79.Height = 0.0!
    Me.Line79.Left = 4.958333!
    Me.Line79.LineWeight = 0.0!
    Me.Line79.Name = "Line79"
    Me.Line79.Tag = ""
    Me.Line79.Top = 2.0!
    Me.Line79.Width = 3.0!
    Me.Line79.X1 = 4.958333!
    Me.Line79.X2 = 7.958333!
    Me.Line79.Y1 = 2.0!
    Me.Line79.Y2 = 2.0!
    '
    'Line80
    '
    Me.Line80.Height = 0.0!
    Me.Line80.Left = 4.958333!
    Me.Line80.LineWeight = 0.0!
    Me.Line80.Name = "Line80"
    Me.Line80.Tag = ""
    Me.Line80.Top = 2.5!
    Me.Line80.Width = 3.0!
    Me.Line80.X1 = 4.958333!
    Me.Line80.X2 = 7.958333!
    Me.Line80.Y1 = 2.5!
    Me.Line80.Y2 = 2.5!
    '
    'txtCheckNumberMICR
    '
    Me.txtCheckNumberMICR.Height = 0.25!
    Me.txtCheckNumberMICR.Left = 1.416667!
    Me.txtCheckNumberMICR.Name = "txtCheckNumberMICR"
    Me.txtCheckNumberMICR.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-" &
    "size: 12pt; font-weight: bold; text-align: right"
    Me.txtCheckNumberMICR.Tag = ""
    Me.txtCheckNumberMICR.Text = Nothing
    Me.txtCheckNumberMICR.Top = 3.0!
    Me.txtCheckNumberMICR.Width = 1.458333!
    '
    'txtTransitNumber
    '
    Me.txtTransitNumber.DataField = "TransitNumberMICR"
    Me.txtTransitNumber.Height = 0.25!
    Me.txtTransitNumber.Left = 2.916667!
    Me.txtTransitNumber.Name = "txtTransitNumber"
    Me.txtTransitNumber.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-" &
    "size: 12pt; font-weight: bold; text-align: center"
    Me.txtTransitNumber.Tag = ""
    Me.txtTransitNumber.Text = "=""A"" & [TransitNumber] & ""A"""
    Me.txtTransitNumber.Top = 3.0!
    Me.txtTransitNumber.Width = 1.625!
    '
    'txtAccountNumber
    '
    Me.txtAccountNumber.DataField = "AccountNumberMICR"
    Me.txtAccountNumber.Height = 0.25!
    Me.txtAccountNumber.Left = 4.583333!
    Me.txtAccountNumber.Name = "txtAccountNumber"
    Me.txtAccountNumber.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-" &
    "size: 12pt; font-weight: bold; text-align: left"
    Me.txtAccountNumber.Tag = ""
    Me.txtAccountNumber.Text = "=[AccountNumber] & ""C"""
    Me.txtAccountNumber.Top = 3.0!
    Me.txtAccountNumber.Width = 1.833333!
    '
    'txtDuplicateRun
    '
    Me.txtDuplicateRun.DataField = "DuplicateRun"
    Me.txtDuplicateRun.Height = 0.1666667!
    Me.txtDuplicateRun.Left = 5.75!
    Me.txtDuplicateRun.Name = "txtDuplicateRun"
    Me.txtDuplicateRun.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: left"
    Me.txtDuplicateRun.Tag = ""
    Me.txtDuplicateRun.Text = "DuplicateRun"
    Me.txtDuplicateRun.Top = 2.833333!
    Me.txtDuplicateRun.Visible = False
    Me.txtDuplicateRun.Width = 1.0!
    '
    'txtQUADELIOPage
    '
    Me.txtQUADELIOPage.Height = 0.1666667!
    Me.txtQUADELIOPage.Left = 0.125!
    Me.txtQUADELIOPage.Name = "txtQUADELIOPage"
    Me.txtQUADELIOPage.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
    Me.txtQUADELIOPage.SummaryGroup = "DuplicateValueHeader"
    Me.txtQUADELIOPage.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
    Me.txtQUADELIOPage.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
    Me.txtQUADELIOPage.Tag = ""
    Me.txtQUADELIOPage.Text = Nothing
    Me.txtQUADELIOPage.Top = 3.041667!
    Me.txtQUADELIOPage.Visible = False
    Me.txtQUADELIOPage.Width = 1.0!
    '
    'txtCheckNumber
    '
    Me.txtCheckNumber.Height = 0.25!
    Me.txtCheckNumber.Left = 6.625!
    Me.txtCheckNumber.Name = "txtCheckNumber"
    Me.txtCheckNumber.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text" &
    "-align: right"
    Me.txtCheckNumber.Tag = ""
    Me.txtCheckNumber.Text = Nothing
    Me.txtCheckNumber.Top = 0.08333334!
    Me.txtCheckNumber.Width = 1.333333!
    '
    'lnBankIdentification
    '
    Me.lnBankIdentification.Height = 0.0!
    Me.lnBankIdentification.Left = 5.416667!
    Me.lnBankIdentification.LineWeight = 0.0!
    Me.lnBankIdentification.Name = "lnBankIdentification"
    Me.lnBankIdentification.Tag = ""
    Me.lnBankIdentification.Top = 0.2916667!
    Me.lnBankIdentification.Width = 0.416666!
    Me.lnBankIdentification.X1 = 5.416667!
    Me.lnBankIdentification.X2 = 5.833333!
    Me.lnBankIdentification.Y1 = 0.2916667!
    Me.lnBankIdentification.Y2 = 0.2916667!
    '
    'Label72
    '
    Me.Label72.Height = 0.25!
    Me.Label72.HyperLink = Nothing
    Me.Label72.Left = 6.208333!
    Me.Label72.Name = "Label72"
    Me.Label72.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
    Me.Label72.Tag = ""
    Me.Label72.Text = "No."
    Me.Label72.Top = 0.08333334!
    Me.Label72.Width = 0.375!
    '
    'Label73
    '
    Me.Label73.Height = 0.1666667!
    Me.Label73.HyperLink = Nothing
    Me.Label73.Left = 6.458333!
    Me.Label73.Name = "Label73"
    Me.Label73.Style = "color: Black; font-weight: normal; text-align: center"
    Me.Label73.Tag = ""
    Me.Label73.Text = "NON-EMPLOYEE"
    Me.Label73.Top = 0.375!
    Me.Label73.Width = 1.166667!
    '
    'Label74
    '
    Me.Label74.Height = 0.1666667!
    Me.Label74.HyperLink = Nothing
    Me.Label74.Left = 6.458333!
    Me.Label74.Name = "Label74"
    Me.Label74.Style = "color: Black; font-weight: normal; text-align: center"
    Me.Label74.Tag = ""
    Me.Label74.Text = "COMPENSATION"
    Me.Label74.Top = 0.5416667!
    Me.Label74.Width = 1.166667!
    '
    'txtAgency
    '
    Me.txtAgency.DataField = "AgencyName"
    Me.txtAgency.Height = 0.2083333!
    Me.txtAgency.Left = 1.125!
    Me.txtAgency.Name = "txtAgency"
    Me.txtAgency.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
    Me.txtAgency.Tag = ""
    Me.txtAgency.Text = "AgencyName"
    Me.txtAgency.Top = 0!
    Me.txtAgency.Width = 2.791667!
    '
    'txtAgencyAddress
    '
    Me.txtAgencyAddress.DataField = "AgencyAddress"
    Me.txtAgencyAddress.Height = 0.1666667!
    Me.txtAgencyAddress.Left = 1.125!
    Me.txtAgencyAddress.Name = "txtAgencyAddress"
    Me.txtAgencyAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
    Me.txtAgencyAddress.Tag = ""
    Me.txtAgencyAddress.Text = "AgencyAddress"
    Me.txtAgencyAddress.Top = 0.375!
    Me.txtAgencyAddress.Width = 2.791667!
    '
    'txtAgencyPhone
    '
    Me.txtAgencyPhone.DataField = "AgencyPhoneFormat"
    Me.txtAgencyPhone.Height = 0.1666667!
    Me.txtAgencyPhone.Left = 1.125!
    Me.txtAgencyPhone.Name = "txtAgencyPhone"
    Me.txtAgencyPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
    Me.txtAgencyPhone.Tag = ""
    Me.txtAgencyPhone.Text = "=FixPhoneFormat([AgencyPhone])"
    Me.txtAgencyPhone.Top = 0.7083333!
    Me.txtAgencyPhone.Width = 2.791667!
    '
    'txtAgencyCityStateZip
    '
    Me.txtAgencyCityStateZip.DataField = "AgencyCityStateZip"
    Me.txtAgencyCityStateZip.Height = 0.1666667!
    Me.txtAgencyCityStateZip.Left = 1.125!
    Me.txtAgencyCityStateZip.Name = "txtAgencyCityStateZip"
    Me.txtAgencyCityStateZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: left"
    Me.txtAgencyCityStateZip.Tag = ""
    Me.txtAgencyCityStateZip.Text = "AgencyCityStateZip"
    Me.txtAgencyCityStateZip.Top = 0.5416667!
    Me.txtAgencyCityStateZip.Width = 2.791667!
    '
    'txtProgramName
    '
    Me.txtProgramName.DataField = "ProgramName"
    Me.txtProgramName.Height = 0.1666667!
    Me.txtProgramName.Left = 1.125!
    Me.txtProgramName.Name = "txtProgramName"
    Me.txtProgramName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
    Me.txtProgramName.Tag = ""
    Me.txtProgramName.Text = "ProgramName"
    Me.txtProgramName.Top = 0.2083333!
    Me.txtProgramName.Width = 2.791667!
    '
    'txtBankIdentificationNumber1
    '
    Me.txtBankIdentificationNumber1.DataField = "BankIdentificationNumber1"
    Me.txtBankIdentificationNumber1.Height = 0.1666667!
    Me.txtBankIdentificationNumber1.Left = 5.416667!
    Me.txtBankIdentificationNumber1.Name = "txtBankIdentificationNumber1"
    Me.txtBankIdentificationNumber1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center"
    Me.txtBankIdentificationNumber1.Tag = ""
    Me.txtBankIdentificationNumber1.Text = "BankIdentificationNumber1"
    Me.txtBankIdentificationNumber1.Top = 0.125!
    Me.txtBankIdentificationNumber1.Width = 0.4166667!
    '
    'txtBankIdentificationNumber2
    '
    Me.txtBankIdentificationNumber2.DataField = "BankIdentificationNumber2"
    Me.txtBankIdentificationNumber2.Height = 0.1666667!
    Me.txtBankIdentificationNumber2.Left = 5.416667!
    Me.txtBankIdentificationNumber2.Name = "txtBankIdentificationNumber2"
    Me.txtBankIdentificationNumber2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center"
    Me.txtBankIdentificationNumber2.Tag = ""
    Me.txtBankIdentificationNumber2.Text = "BankIdentificationNumber2"
    Me.txtBankIdentificationNumber2.Top = 0.2916667!
    Me.txtBankIdentificationNumber2.Width = 0.4166667!
    '
    'txtBankName
    '
    Me.txtBankName.DataField = "BankName"
    Me.txtBankName.Height = 0.1666667!
    Me.txtBankName.Left = 4.0!
    Me.txtBankName.Name = "txtBankName"
    Me.txtBankName.Style = "background-color: White; color: Black; font-size: 8pt; font-style: italic; font" &
    "-weight: bold; text-align: center"
    Me.txtBankName.Tag = ""
    Me.txtBankName.Text = "BankName"
    Me.txtBankName.Top = 0.125!
    Me.txtBankName.Width = 1.333333!
    '
    'txtBankAddress1
    '
    Me.txtBankAddress1.DataField = "BankAddress1"
    Me.txtBankAddress1.Height = 0.1666667!
    Me.txtBankAddress1.Left = 4.0!
    Me.txtBankAddress1.Name = "txtBankAddress1"
    Me.txtBankAddress1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center"
    Me.txtBankAddress1.Tag = ""
    Me.txtBankAddress1.Text = "BankAddress1"
    Me.txtBankAddress1.Top = 0.2916667!
    Me.txtBankAddress1.Width = 1.333333!
    '
    'txtBankAddress2
    '
    Me.txtBankAddress2.DataField = "BankAddress2"
    Me.txtBankAddress2.Height = 0.1666667!
    Me.txtBankAddress2.Left = 4.0!
    Me.txtBankAddress2.Name = "txtBankAddress2"
    Me.txtBankAddress2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center"
    Me.txtBankAddress2.Tag = ""
    Me.txtBankAddress2.Text = "BankAddress2"
    Me.txtBankAddress2.Top = 0.4583333!
    Me.txtBankAddress2.Width = 1.333333!
    '
    'txtBankCityStateZipCode
    '
    Me.txtBankCityStateZipCode.DataField = "BankCityStateZip"
    Me.txtBankCityStateZipCode.Height = 0.1666667!
    Me.txtBankCityStateZipCode.Left = 4.0!
    Me.txtBankCityStateZipCode.Name = "txtBankCityStateZipCode"
    Me.txtBankCityStateZipCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center"
    Me.txtBankCityStateZipCode.Tag = ""
    Me.txtBankCityStateZipCode.Text = "=FixCityStateZip([BankCity],[BankState],[BankZipCode],True)"
    Me.txtBankCityStateZipCode.Top = 0.625!
    Me.txtBankCityStateZipCode.Width = 1.333333!
    '
    'imgLogo
    '
    Me.imgLogo.DataField = "Logo"
    Me.imgLogo.Height = 0.875!
    Me.imgLogo.HyperLink = Nothing
    Me.imgLogo.ImageData = Nothing
    Me.imgLogo.Left = 0!
    Me.imgLogo.Name = "imgLogo"
    Me.imgLogo.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
    Me.imgLogo.Top = 0!
    Me.imgLogo.Width = 1.0833!
    '
    'TextBox1
    '
    Me.TextBox1.DataField = "DuplicateRun"
    Me.TextBox1.Height = 0.1666667!
    Me.TextBox1.Left = 2.792!
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.Style = "background-color: PaleGreen; color: Black; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
    Me.TextBox1.Tag = ""
    Me.TextBox1.Text = "DuplicateRun"
    Me.TextBox1.Top = 0.8330001!
    Me.TextBox1.Visible = False
    Me.TextBox1.Width = 1.0!
    '
    'TextBox2
    '
    Me.TextBox2.DataField = "DirectDeposit"
    Me.TextBox2.Height = 0.1666667!
    Me.TextBox2.Left = 3.958666!
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.Style = "background-color: PaleGreen; color: Black; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
    Me.TextBox2.Tag = ""
    Me.TextBox2.Text = "DirectDeposit"
    Me.TextBox2.Top = 0.8330001!
    Me.TextBox2.Visible = False
    Me.TextBox2.Width = 1.0!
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
    'DuplicateValueHeader
    '
    Me.DuplicateValueHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label23, Me.Label25, Me.Label27, Me.Label28, Me.Label33, Me.Text37, Me.txtPayToAddress, Me.txtPayToCityStateZip, Me.txtPayToName, Me.Text81, Me.Text82, Me.Text83, Me.Text84, Me.Text85, Me.Text86, Me.Text87, Me.Label88, Me.Text89, Me.Label91, Me.Label99, Me.Line1})
    Me.DuplicateValueHeader.DataField = "DuplicateValue"
    Me.DuplicateValueHeader.Height = 4.333333!
    Me.DuplicateValueHeader.KeepTogether = True
    Me.DuplicateValueHeader.Name = "DuplicateValueHeader"
    Me.DuplicateValueHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
    '
    'Label23
    '
    Me.Label23.Height = 0.2916667!
    Me.Label23.HyperLink = Nothing
    Me.Label23.Left = 0!
    Me.Label23.Name = "Label23"
    Me.Label23.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
    Me.Label23.Tag = ""
    Me.Label23.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Child Name"
    Me.Label23.Top = 4.041667!
    Me.Label23.Width = 2.083333!
    '
    'Label25
    '
    Me.Label25.Height = 0.2916667!
    Me.Label25.HyperLink = Nothing
    Me.Label25.Left = 2.166667!
    Me.Label25.Name = "Label25"
    Me.Label25.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
    Me.Label25.Tag = ""
    Me.Label25.Text = "                Care"
    Me.Label25.Top = 4.041667!
    Me.Label25.Width = 1.708333!
    '
    'Label27
    '
    Me.Label27.Height = 0.2916667!
    Me.Label27.HyperLink = Nothing
    Me.Label27.Left = 2.166667!
    Me.Label27.Name = "Label27"
    Me.Label27.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
    Me.Label27.Tag = ""
    Me.Label27.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Start"
    Me.Label27.Top = 4.041667!
    Me.Label27.Width = 0.8333333!
    '
    'Label28
    '
    Me.Label28.Height = 0.2916667!
    Me.Label28.HyperLink = Nothing
    Me.Label28.Left = 3.041667!
    Me.Label28.Name = "Label28"
    Me.Label28.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
    Me.Label28.Tag = ""
    Me.Label28.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Stop"
    Me.Label28.Top = 4.041667!
    Me.Label28.Width = 0.8333333!
    '
    'Label33
    '
    Me.Label33.Height = 0.2916667!
    Me.Label33.HyperLink = Nothing
    Me.Label33.Left = 7.208333!
    Me.Label33.Name = "Label33"
    Me.Label33.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
    Me.Label33.Tag = ""
    Me.Label33.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amount"
    Me.Label33.Top = 4.041667!
    Me.Label33.Width = 0.75!
    '
    'Text37
    '
    Me.Text37.DataField = "ProviderName"
    Me.Text37.Height = 0.1666667!
    Me.Text37.Left = 0!
    Me.Text37.Name = "Text37"
    Me.Text37.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
    Me.Text37.Tag = ""
    Me.Text37.Text = "ProviderName"
    Me.Text37.Top = 3.75!
    Me.Text37.Width = 3.0!
    '
    'txtPayToAddress
    '
    Me.txtPayToAddress.DataField = "PayToAddress"
    Me.txtPayToAddress.Height = 0.2083333!
    Me.txtPayToAddress.Left = 0.5!
    Me.txtPayToAddress.Name = "txtPayToAddress"
    Me.txtPayToAddress.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; te" &
    "xt-align: left"
    Me.txtPayToAddress.Tag = ""
    Me.txtPayToAddress.Text = "PayToAddress"
    Me.txtPayToAddress.Top = 2.458333!
    Me.txtPayToAddress.Width = 3.625!
    '
    'txtPayToCityStateZip
    '
    Me.txtPayToCityStateZip.DataField = "PayToCityStateZip"
    Me.txtPayToCityStateZip.Height = 0.2083333!
    Me.txtPayToCityStateZip.Left = 0.5!
    Me.txtPayToCityStateZip.Name = "txtPayToCityStateZip"
    Me.txtPayToCityStateZip.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; te" &
    "xt-align: left"
    Me.txtPayToCityStateZip.Tag = ""
    Me.txtPayToCityStateZip.Text = "PayToCityStateZip"
    Me.txtPayToCityStateZip.Top = 2.666667!
    Me.txtPayToCityStateZip.Width = 3.625!
    '
    'txtPayToName
    '
    Me.txtPayToName.CanGrow = False
    Me.txtPayToName.DataField = "PayTo"
    Me.txtPayToName.Height = 0.2083333!
    Me.txtPayToName.Left = 0.5!
    Me.txtPayToName.Name = "txtPayToName"
    Me.txtPayToName.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; te" &
    "xt-align: left"
    Me.txtPayToName.Tag = ""
    Me.txtPayToName.Text = "PayTo"
    Me.txtPayToName.Top = 2.25!
    Me.txtPayToName.Width = 6.5!
    '
    'Text81
    '
    Me.Text81.DataField = "CheckDate"
    Me.Text81.Height = 0.1666667!
    Me.Text81.Left = 5.75!
    Me.Text81.Name = "Text81"
    Me.Text81.OutputFormat = resources.GetString("Text81.OutputFormat")
    Me.Text81.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
    Me.Text81.Tag = ""
    Me.Text81.Text = "CheckDate"
    Me.Text81.Top = 3.75!
    Me.Text81.Width = 0.8333333!
    '
    'Text82
    '
    Me.Text82.DataField = "AgencyName"
    Me.Text82.Height = 0.2083333!
    Me.Text82.Left = 0!
    Me.Text82.Name = "Text82"
    Me.Text82.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
    Me.Text82.Tag = ""
    Me.Text82.Text = "AgencyName"
    Me.Text82.Top = 0.375!
    Me.Text82.Width = 4.0!
    '
    'Text83
    '
    Me.Text83.DataField = "AgencyAddress"
    Me.Text83.Height = 0.1666667!
    Me.Text83.Left = 0!
    Me.Text83.Name = "Text83"
    Me.Text83.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
    Me.Text83.Tag = ""
    Me.Text83.Text = "AgencyAddress"
    Me.Text83.Top = 0.75!
    Me.Text83.Width = 4.0!
    '
    'Text84
    '
    Me.Text84.DataField = "AgencyPhoneFormat"
    Me.Text84.Height = 0.1666667!
    Me.Text84.Left = 0!
    Me.Text84.Name = "Text84"
    Me.Text84.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
    Me.Text84.Tag = ""
    Me.Text84.Text = "=FixPhoneFormat([AgencyPhone])"
    Me.Text84.Top = 1.083333!
    Me.Text84.Width = 4.0!
    '
    'Text85
    '
    Me.Text85.DataField = "AgencyCityStateZip"
    Me.Text85.Height = 0.1666667!
    Me.Text85.Left = 0!
    Me.Text85.Name = "Text85"
    Me.Text85.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
    Me.Text85.Tag = ""
    Me.Text85.Text = "AgencyCityStateZip"
    Me.Text85.Top = 0.9166667!
    Me.Text85.Width = 4.0!
    '
    'Text86
    '
    Me.Text86.DataField = "ProgramName"
    Me.Text86.Height = 0.1666667!
    Me.Text86.Left = 0!
    Me.Text86.Name = "Text86"
    Me.Text86.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
    Me.Text86.Tag = ""
    Me.Text86.Text = "ProgramName"
    Me.Text86.Top = 0.5833333!
    Me.Text86.Width = 4.0!
    '
    'Text87
    '
    Me.Text87.DataField = "CheckNumberFormat"
    Me.Text87.Height = 0.25!
    Me.Text87.Left = 6.625!
    Me.Text87.Name = "Text87"
    Me.Text87.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: right"
    Me.Text87.Tag = ""
    Me.Text87.Text = "=Right(""0000000"" & [CheckNumber],7)"
    Me.Text87.Top = 0!
    Me.Text87.Width = 1.333333!
    '
    'Label88
    '
    Me.Label88.Height = 0.25!
    Me.Label88.HyperLink = Nothing
    Me.Label88.Left = 6.208333!
    Me.Label88.Name = "Label88"
    Me.Label88.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
    Me.Label88.Tag = ""
    Me.Label88.Text = "No."
    Me.Label88.Top = 0!
    Me.Label88.Width = 0.375!
    '
    'Text89
    '
    Me.Text89.DataField = "CheckNumberFormat"
    Me.Text89.Height = 0.1666667!
    Me.Text89.Left = 7.0!
    Me.Text89.Name = "Text89"
    Me.Text89.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: right"
    Me.Text89.Tag = ""
    Me.Text89.Text = "=Right(""0000000"" & [CheckNumber],7)"
    Me.Text89.Top = 3.75!
    Me.Text89.Width = 0.9583333!
    '
    'Label91
    '
    Me.Label91.Height = 0.2916667!
    Me.Label91.HyperLink = Nothing
    Me.Label91.Left = 5.041667!
    Me.Label91.Name = "Label91"
    Me.Label91.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
    Me.Label91.Tag = ""
    Me.Label91.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Program Name"
    Me.Label91.Top = 4.041667!
    Me.Label91.Width = 2.083333!
    '
    'Label99
    '
    Me.Label99.Height = 0.2916667!
    Me.Label99.HyperLink = Nothing
    Me.Label99.Left = 3.958333!
    Me.Label99.Name = "Label99"
    Me.Label99.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
    Me.Label99.Tag = ""
    Me.Label99.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Voucher Number"
    Me.Label99.Top = 4.041667!
    Me.Label99.Width = 1.0!
    '
    'Line1
    '
    Me.Line1.Height = 0.0!
    Me.Line1.Left = 0!
    Me.Line1.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
    Me.Line1.LineWeight = 0.0!
    Me.Line1.Name = "Line1"
    Me.Line1.Top = 4.33!
    Me.Line1.Width = 8.0!
    Me.Line1.X1 = 0!
    Me.Line1.X2 = 8.0!
    Me.Line1.Y1 = 4.33!
    Me.Line1.Y2 = 4.33!
    '
    'DuplicateValueFooter
    '
    Me.DuplicateValueFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDuplicateRunHidden, Me.txtDirectDepositHidden, Me.txtCheckTotalHidden, Me.txtCheckDateHidden, Me.txtCheckNumberHidden, Me.txtTotalStringHidden, Me.txtPayToHidden, Me.txtCheckNumberMICRHidden, Me.Label1})
    Me.DuplicateValueFooter.Height = 3.25!
    Me.DuplicateValueFooter.KeepTogether = True
    Me.DuplicateValueFooter.Name = "DuplicateValueFooter"
    Me.DuplicateValueFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
    Me.DuplicateValueFooter.PrintAtBottom = True
    Me.DuplicateValueFooter.Visible = False
    '
    'txtDuplicateRunHidden
    '
    Me.txtDuplicateRunHidden.DataField = "DuplicateRun"
    Me.txtDuplicateRunHidden.Height = 0.1666667!
    Me.txtDuplicateRunHidden.Left = 5.625!
    Me.txtDuplicateRunHidden.Name = "txtDuplicateRunHidden"
    Me.txtDuplicateRunHidden.Style = "background-color: PaleGreen; color: Black; font-size: 8pt; font-weight: normal;" &
    " text-align: left"
    Me.txtDuplicateRunHidden.Tag = ""
    Me.txtDuplicateRunHidden.Text = "DuplicateRun"
    Me.txtDuplicateRunHidden.Top = 2.75!
    Me.txtDuplicateRunHidden.Visible = False
    Me.txtDuplicateRunHidden.Width = 1.0!
    '
    'txtDirectDepositHidden
    '
    Me.txtDirectDepositHidden.DataField = "DirectDeposit"
    Me.txtDirectDepositHidden.Height = 0.1666667!
    Me.txtDirectDepositHidden.Left = 6.791667!
    Me.txtDirectDepositHidden.Name = "txtDirectDepositHidden"
    Me.txtDirectDepositHidden.Style = "background-color: PaleGreen; color: Black; font-size: 8pt; font-weight: normal;" &
    " text-align: left"
    Me.txtDirectDepositHidden.Tag = ""
    Me.txtDirectDepositHidden.Text = "DirectDeposit"
    Me.txtDirectDepositHidden.Top = 2.75!
    Me.txtDirectDepositHidden.Visible = False
    Me.txtDirectDepositHidden.Width = 1.0!
    '
    'txtCheckTotalHidden
    '
    Me.txtCheckTotalHidden.DataField = "CheckTotal"
    Me.txtCheckTotalHidden.Height = 0.25!
    Me.txtCheckTotalHidden.Left = 6.416667!
    Me.txtCheckTotalHidden.Name = "txtCheckTotalHidden"
    Me.txtCheckTotalHidden.OutputFormat = resources.GetString("txtCheckTotalHidden.OutputFormat")
    Me.txtCheckTotalHidden.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; te" &
    "xt-align: center"
    Me.txtCheckTotalHidden.Tag = ""
    Me.txtCheckTotalHidden.Text = "CheckTotal"
    Me.txtCheckTotalHidden.Top = 1.0!
    Me.txtCheckTotalHidden.Width = 1.291667!
    '
    'txtCheckDateHidden
    '
    Me.txtCheckDateHidden.DataField = "CheckDate"
    Me.txtCheckDateHidden.Height = 0.25!
    Me.txtCheckDateHidden.Left = 5.041667!
    Me.txtCheckDateHidden.Name = "txtCheckDateHidden"
    Me.txtCheckDateHidden.OutputFormat = resources.GetString("txtCheckDateHidden.OutputFormat")
    Me.txtCheckDateHidden.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
    Me.txtCheckDateHidden.Tag = ""
    Me.txtCheckDateHidden.Text = "CheckDate"
    Me.txtCheckDateHidden.Top = 1.0!
    Me.txtCheckDateHidden.Width = 1.208333!
    '
    'txtCheckNumberHidden
    '
    Me.txtCheckNumberHidden.DataField = "CheckNumberFormat"
    Me.txtCheckNumberHidden.Height = 0.25!
    Me.txtCheckNumberHidden.Left = 6.5!
    Me.txtCheckNumberHidden.Name = "txtCheckNumberHidden"
    Me.txtCheckNumberHidden.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; tex" &
    "t-align: right"
    Me.txtCheckNumberHidden.Tag = ""
    Me.txtCheckNumberHidden.Text = "=Right(""0000000"" & [CheckNumber],7)"
    Me.txtCheckNumberHidden.Top = 0!
    Me.txtCheckNumberHidden.Width = 1.333333!
    '
    'txtTotalStringHidden
    '
    Me.txtTotalStringHidden.DataField = "TotalString"
    Me.txtTotalStringHidden.Height = 0.25!
    Me.txtTotalStringHidden.Left = 0.625!
    Me.txtTotalStringHidden.Name = "txtTotalStringHidden"
    Me.txtTotalStringHidden.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
    Me.txtTotalStringHidden.Tag = ""
    Me.txtTotalStringHidden.Text = "TotalString"
    Me.txtTotalStringHidden.Top = 1.375!
    Me.txtTotalStringHidden.Width = 5.166667!
    '
    'txtPayToHidden
    '
    Me.txtPayToHidden.DataField = "PayToFooter"
    Me.txtPayToHidden.Height = 0.25!
    Me.txtPayToHidden.Left = 0.625!
    Me.txtPayToHidden.Name = "txtPayToHidden"
    Me.txtPayToHidden.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
    Me.txtPayToHidden.Tag = ""
    Me.txtPayToHidden.Text = "PayTo"
    Me.txtPayToHidden.Top = 1.791667!
    Me.txtPayToHidden.Width = 3.875!
    '
    'txtCheckNumberMICRHidden
    '
    Me.txtCheckNumberMICRHidden.DataField = "CheckNumberMICR"
    Me.txtCheckNumberMICRHidden.Height = 0.25!
    Me.txtCheckNumberMICRHidden.Left = 1.291667!
    Me.txtCheckNumberMICRHidden.Name = "txtCheckNumberMICRHidden"
    Me.txtCheckNumberMICRHidden.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-" &
    "size: 12pt; font-weight: bold; text-align: right"
    Me.txtCheckNumberMICRHidden.Tag = ""
    Me.txtCheckNumberMICRHidden.Text = "=""C"" & Right(""0000000"" & [CheckNumber],7) & ""C"""
    Me.txtCheckNumberMICRHidden.Top = 2.916667!
    Me.txtCheckNumberMICRHidden.Width = 1.458333!
    '
    'Label1
    '
    Me.Label1.Height = 1.145!
    Me.Label1.HyperLink = Nothing
    Me.Label1.Left = 0.0!
    Me.Label1.Name = "Label1"
    Me.Label1.Style = "background-color: LightBlue"
    Me.Label1.Text = resources.GetString("Label1.Text")
    Me.Label1.Top = 0.0!
    Me.Label1.Visible = False
    Me.Label1.Width = 4.0!
    '
    'CheckReport_QUADELIO
    '
    Me.MasterReport = False
    OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CARERep" &
    "ort2000(5.18p1).mdb"
    OleDBDataSource1.SQL = "Select * from [qrptCheck]"
    Me.DataSource = OleDBDataSource1
    Me.PageSettings.Margins.Bottom = 0.25!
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
    Me.Sections.Add(Me.Detail)
    Me.Sections.Add(Me.DuplicateValueFooter)
    Me.Sections.Add(Me.CheckNumberFooter)
    Me.Sections.Add(Me.PageFooter)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: " &
            "10pt; color: Black; ddo-char-set: 204", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
    CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.StartDate, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.StopDate, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text14, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text90, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text100, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.imgSignature_2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblVoid, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblDirectDeposit, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.imgSignature_1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPayTo, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtTotalString, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCheckTotal, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCheckDate, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblNonNegotiable, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtDirectDeposit, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblTotalString, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPayTo, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblDate, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblAmount, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCheckNumberMICR, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtTransitNumber, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtAccountNumber, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtDuplicateRun, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtQUADELIOPage, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCheckNumber, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtAgency, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtBankIdentificationNumber1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtBankIdentificationNumber2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtBankName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtBankAddress1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtBankAddress2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtBankCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text37, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPayToAddress, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPayToCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPayToName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text81, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text82, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text83, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text84, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text85, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text86, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text87, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text89, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtDuplicateRunHidden, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtDirectDepositHidden, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCheckTotalHidden, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCheckDateHidden, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCheckNumberHidden, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtTotalStringHidden, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPayToHidden, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCheckNumberMICRHidden, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
#Region "Control Definitions"
    Friend WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents StartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents StopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text90 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text100 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents imgSignature2 As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents CheckNumberHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents CheckNumberFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents DuplicateValueHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text37 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPayToAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPayToCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPayToName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text81 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text82 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text83 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text84 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text85 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text86 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text87 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label88 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text89 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents DuplicateValueFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents lblDirectDeposit As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents imgSignature_1 As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents txtPayTo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalString As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCheckTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCheckDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblNonNegotiable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDirectDeposit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblTotalString As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPayTo As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAmount As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line79 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line80 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtCheckNumberMICR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTransitNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAccountNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDuplicateRun As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtQUADELIOPage As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblVoid As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCheckNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lnBankIdentification As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgency As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBankIdentificationNumber1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBankIdentificationNumber2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBankName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBankAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBankAddress2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBankCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents imgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents imgSignature_2 As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents txtDuplicateRunHidden As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDirectDepositHidden As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCheckTotalHidden As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCheckDateHidden As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCheckNumberHidden As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalStringHidden As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPayToHidden As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCheckNumberMICRHidden As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
#End Region
End Class

Partial Public Class FamilyFeeStatementReport_DradeRen
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyFeeStatementReport_DradeRen))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtInvoiceID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtInvoiceDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCredit = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBalance = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrior = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCurrent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFeeStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFeeStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentPlanHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PaymentPlanFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPaymentPlanText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaymentPlanDate_Footer = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCurrentCharges_PPlan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPriorCharges_PPlan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.hdrPageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.txtStatementPeriodEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStatementPeriodSpanish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblStatementHeader = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDate = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.txtSpanishPageHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ftrPageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyCityStZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityStZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaymentPlanDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyFeeContact = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.txtSpanishIDHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFinalCurrentCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTotalAmountDueSpanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblEnclosed = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPPlanDueBy = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPPDueBySpanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPPAmount = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBalanceDueDate_DradeRen = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTotalAmoutDue = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtComments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPPAmountLine = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFinalTotalDue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblMakePayable = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPPDueDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBalanceDueDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblAmountDue = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFinalTotalDueF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFinalPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblMakePayableSpanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPPAmountSpanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpanishFamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txtInvoiceID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCredit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentPlanText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentPlanDate_Footer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrentCharges_PPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorCharges_PPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatementPeriodEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatementPeriodSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblStatementHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpanishPageHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCityStZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityStZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentPlanDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyFeeContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpanishIDHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalCurrentCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalAmountDueSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEnclosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPlanDueBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPDueBySpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBalanceDueDate_DradeRen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalAmoutDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalTotalDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMakePayable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPPDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBalanceDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAmountDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalTotalDueF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalPriorCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMakePayableSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPAmountSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpanishFamilyIDFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtInvoiceID, Me.txtInvoiceDate, Me.txtDescription, Me.txtCharges, Me.txtCredit, Me.txtBalance, Me.txtPrior, Me.txtCurrent, Me.txtTotal, Me.txtFeeStartDate, Me.txtFeeStopDate})
        Me.Detail1.Height = 0.2499999!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtInvoiceID
        '
        Me.txtInvoiceID.DataField = "InvoiceID"
        Me.txtInvoiceID.Height = 0.1979167!
        Me.txtInvoiceID.Left = 0.08333334!
        Me.txtInvoiceID.Name = "txtInvoiceID"
        Me.txtInvoiceID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtInvoiceID.Tag = "Spanish=3"
        Me.txtInvoiceID.Text = "InvoiceID"
        Me.txtInvoiceID.Top = 0.01041667!
        Me.txtInvoiceID.Width = 0.8333333!
        '
        'txtInvoiceDate
        '
        Me.txtInvoiceDate.DataField = "InvoiceDateChar"
        Me.txtInvoiceDate.Height = 0.1979167!
        Me.txtInvoiceDate.Left = 0.9583333!
        Me.txtInvoiceDate.Name = "txtInvoiceDate"
        Me.txtInvoiceDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: center"
        Me.txtInvoiceDate.Tag = "Spanish=3"
        Me.txtInvoiceDate.Text = "InvoiceDateChar"
        Me.txtInvoiceDate.Top = 0.01041667!
        Me.txtInvoiceDate.Width = 0.625!
        '
        'txtDescription
        '
        Me.txtDescription.DataField = "Description"
        Me.txtDescription.Height = 0.1979167!
        Me.txtDescription.Left = 1.625!
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtDescription.Tag = "Spanish=3"
        Me.txtDescription.Text = "Description"
        Me.txtDescription.Top = 0.01041667!
        Me.txtDescription.Width = 2.791667!
        '
        'txtCharges
        '
        Me.txtCharges.DataField = "Charges"
        Me.txtCharges.Height = 0.1979167!
        Me.txtCharges.Left = 4.458333!
        Me.txtCharges.Name = "txtCharges"
        Me.txtCharges.OutputFormat = resources.GetString("txtCharges.OutputFormat")
        Me.txtCharges.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: right"
        Me.txtCharges.Tag = "Spanish=3"
        Me.txtCharges.Text = "Charges"
        Me.txtCharges.Top = 0.01041667!
        Me.txtCharges.Width = 0.9166667!
        '
        'txtCredit
        '
        Me.txtCredit.DataField = "Credit"
        Me.txtCredit.Height = 0.1979167!
        Me.txtCredit.Left = 5.5!
        Me.txtCredit.Name = "txtCredit"
        Me.txtCredit.OutputFormat = resources.GetString("txtCredit.OutputFormat")
        Me.txtCredit.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: right"
        Me.txtCredit.Tag = "Spanish=3"
        Me.txtCredit.Text = "Credit"
        Me.txtCredit.Top = 0.01041667!
        Me.txtCredit.Width = 0.9166667!
        '
        'txtBalance
        '
        Me.txtBalance.DataField = "Balance"
        Me.txtBalance.Height = 0.1979167!
        Me.txtBalance.Left = 6.541667!
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.OutputFormat = resources.GetString("txtBalance.OutputFormat")
        Me.txtBalance.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: right"
        Me.txtBalance.SummaryGroup = "FamilyIDHeader"
        Me.txtBalance.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtBalance.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtBalance.Tag = "Spanish=3"
        Me.txtBalance.Text = "Balance"
        Me.txtBalance.Top = 0.01041667!
        Me.txtBalance.Width = 0.9166667!
        '
        'txtPrior
        '
        Me.txtPrior.DataField = "PriorCharges"
        Me.txtPrior.Height = 0.1979167!
        Me.txtPrior.Left = 2.125!
        Me.txtPrior.Name = "txtPrior"
        Me.txtPrior.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: left"
        Me.txtPrior.Tag = "Spanish=4"
        Me.txtPrior.Text = "PriorCharges"
        Me.txtPrior.Top = 0.01041667!
        Me.txtPrior.Visible = False
        Me.txtPrior.Width = 0.5416667!
        '
        'txtCurrent
        '
        Me.txtCurrent.DataField = "CurrentCharges"
        Me.txtCurrent.Height = 0.1979167!
        Me.txtCurrent.Left = 3.083333!
        Me.txtCurrent.Name = "txtCurrent"
        Me.txtCurrent.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "bold; text-align: left"
        Me.txtCurrent.SummaryGroup = "FamilyIDHeader"
        Me.txtCurrent.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCurrent.Tag = "Spanish=4"
        Me.txtCurrent.Text = "=IIf([InvoiceDate]>=[txtStartDate],[Balance],0)"
        Me.txtCurrent.Top = 0.01041667!
        Me.txtCurrent.Visible = False
        Me.txtCurrent.Width = 0.5416667!
        '
        'txtTotal
        '
        Me.txtTotal.Height = 0.1979167!
        Me.txtTotal.Left = 4.041667!
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "bold; text-align: left"
        Me.txtTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtTotal.Tag = "Spanish=4"
        Me.txtTotal.Text = "=Nz([Balance],0)"
        Me.txtTotal.Top = 0.01041667!
        Me.txtTotal.Visible = False
        Me.txtTotal.Width = 0.5416667!
        '
        'txtFeeStartDate
        '
        Me.txtFeeStartDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFeeStartDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFeeStartDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFeeStartDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFeeStartDate.DataField = "InvoiceDate"
        Me.txtFeeStartDate.Height = 0.1979167!
        Me.txtFeeStartDate.Left = 4.916667!
        Me.txtFeeStartDate.Name = "txtFeeStartDate"
        Me.txtFeeStartDate.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: left"
        Me.txtFeeStartDate.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtFeeStartDate.Tag = "Spanish=4"
        Me.txtFeeStartDate.Text = "InvoiceDate"
        Me.txtFeeStartDate.Top = 0.01041667!
        Me.txtFeeStartDate.Visible = False
        Me.txtFeeStartDate.Width = 0.375!
        '
        'txtFeeStopDate
        '
        Me.txtFeeStopDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFeeStopDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFeeStopDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFeeStopDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFeeStopDate.DataField = "InvoiceDate"
        Me.txtFeeStopDate.Height = 0.1979167!
        Me.txtFeeStopDate.Left = 5.708333!
        Me.txtFeeStopDate.Name = "txtFeeStopDate"
        Me.txtFeeStopDate.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: left"
        Me.txtFeeStopDate.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtFeeStopDate.Tag = "Spanish=4"
        Me.txtFeeStopDate.Text = "InvoiceDate"
        Me.txtFeeStopDate.Top = 0.01041667!
        Me.txtFeeStopDate.Visible = False
        Me.txtFeeStopDate.Width = 0.375!
        '
        'PaymentPlanHeader
        '
        Me.PaymentPlanHeader.Height = 0!
        Me.PaymentPlanHeader.Name = "PaymentPlanHeader"
        Me.PaymentPlanHeader.Visible = False
        '
        'PaymentPlanFooter
        '
        Me.PaymentPlanFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.txtPaymentPlanText, Me.txtPaymentPlanDate_Footer, Me.txtCurrentCharges_PPlan, Me.txtPriorCharges_PPlan})
        Me.PaymentPlanFooter.Height = 0.5305001!
        Me.PaymentPlanFooter.Name = "PaymentPlanFooter"
        '
        'Label1
        '
        Me.Label1.Height = 0.1979167!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Navy; font-family: Times New Roman; font-size: 11.25pt; font-style: italic;" &
    " font-weight: bold"
        Me.Label1.Text = "Payment Plan"
        Me.Label1.Top = 0!
        Me.Label1.Width = 1.792!
        '
        'txtPaymentPlanText
        '
        Me.txtPaymentPlanText.DataField = "PaymentPlanText"
        Me.txtPaymentPlanText.DistinctField = ""
        Me.txtPaymentPlanText.Height = 0.208!
        Me.txtPaymentPlanText.Left = 0!
        Me.txtPaymentPlanText.Name = "txtPaymentPlanText"
        Me.txtPaymentPlanText.Style = "color: Navy; font-family: Times New Roman; font-size: 11.25pt; font-style: italic" &
    "; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.txtPaymentPlanText.SummaryGroup = ""
        Me.txtPaymentPlanText.Tag = "Source=AgencyCityStateZip"
        Me.txtPaymentPlanText.Text = "PaymentPlanText"
        Me.txtPaymentPlanText.Top = 0.26!
        Me.txtPaymentPlanText.Width = 7.5!
        '
        'txtPaymentPlanDate_Footer
        '
        Me.txtPaymentPlanDate_Footer.DataField = "PaymentPlanDate"
        Me.txtPaymentPlanDate_Footer.Height = 0.1979167!
        Me.txtPaymentPlanDate_Footer.Left = 2.125!
        Me.txtPaymentPlanDate_Footer.Name = "txtPaymentPlanDate_Footer"
        Me.txtPaymentPlanDate_Footer.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: left"
        Me.txtPaymentPlanDate_Footer.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtPaymentPlanDate_Footer.Tag = ""
        Me.txtPaymentPlanDate_Footer.Text = "PaymentPlanDate"
        Me.txtPaymentPlanDate_Footer.Top = 0!
        Me.txtPaymentPlanDate_Footer.Visible = False
        Me.txtPaymentPlanDate_Footer.Width = 0.5416667!
        '
        'txtCurrentCharges_PPlan
        '
        Me.txtCurrentCharges_PPlan.DataField = "Charges"
        Me.txtCurrentCharges_PPlan.DistinctField = ""
        Me.txtCurrentCharges_PPlan.Height = 0.1979167!
        Me.txtCurrentCharges_PPlan.Left = 2.99!
        Me.txtCurrentCharges_PPlan.Name = "txtCurrentCharges_PPlan"
        Me.txtCurrentCharges_PPlan.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.txtCurrentCharges_PPlan.SummaryGroup = ""
        Me.txtCurrentCharges_PPlan.Tag = ""
        Me.txtCurrentCharges_PPlan.Text = "CurrentCharges"
        Me.txtCurrentCharges_PPlan.Top = 0!
        Me.txtCurrentCharges_PPlan.Visible = False
        Me.txtCurrentCharges_PPlan.Width = 0.5416667!
        '
        'txtPriorCharges_PPlan
        '
        Me.txtPriorCharges_PPlan.DataField = "PriorCharges"
        Me.txtPriorCharges_PPlan.DistinctField = ""
        Me.txtPriorCharges_PPlan.Height = 0.1979167!
        Me.txtPriorCharges_PPlan.Left = 3.833!
        Me.txtPriorCharges_PPlan.Name = "txtPriorCharges_PPlan"
        Me.txtPriorCharges_PPlan.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.txtPriorCharges_PPlan.SummaryGroup = ""
        Me.txtPriorCharges_PPlan.Tag = ""
        Me.txtPriorCharges_PPlan.Text = "PriorCharges"
        Me.txtPriorCharges_PPlan.Top = 0!
        Me.txtPriorCharges_PPlan.Visible = False
        Me.txtPriorCharges_PPlan.Width = 0.5416667!
        '
        'hdrPageHeader
        '
        Me.hdrPageHeader.BackColor = System.Drawing.Color.White
        Me.hdrPageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtStatementPeriodEnglish, Me.txtStatementPeriodSpanish, Me.Label65, Me.lblStatementHeader, Me.Label66, Me.txtStartDate, Me.txtStopDate, Me.Label6, Me.txtDate, Me.txtSpanishPageHeader})
        Me.hdrPageHeader.Height = 0.6566667!
        Me.hdrPageHeader.Name = "hdrPageHeader"
        '
        'txtStatementPeriodEnglish
        '
        Me.txtStatementPeriodEnglish.DataField = "StatementPeriod"
        Me.txtStatementPeriodEnglish.Height = 0.2083333!
        Me.txtStatementPeriodEnglish.Left = 0!
        Me.txtStatementPeriodEnglish.Name = "txtStatementPeriodEnglish"
        Me.txtStatementPeriodEnglish.Style = "background-color: White; color: #333399; font-size: 12pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: center"
        Me.txtStatementPeriodEnglish.Tag = "Spanish=2"
        Me.txtStatementPeriodEnglish.Text = "=""From "" & [StatementStart] & "" To "" & [StatementStop]"
        Me.txtStatementPeriodEnglish.Top = 0.4166667!
        Me.txtStatementPeriodEnglish.Width = 7.5!
        '
        'txtStatementPeriodSpanish
        '
        Me.txtStatementPeriodSpanish.DataField = "StatementPeriod"
        Me.txtStatementPeriodSpanish.Height = 0.2083333!
        Me.txtStatementPeriodSpanish.Left = 0!
        Me.txtStatementPeriodSpanish.Name = "txtStatementPeriodSpanish"
        Me.txtStatementPeriodSpanish.Style = "background-color: White; color: #333399; font-size: 12pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: center"
        Me.txtStatementPeriodSpanish.Tag = "Spanish=1"
        Me.txtStatementPeriodSpanish.Text = "=""De "" & [StatementStart] & "" A "" & [StatementStop]"
        Me.txtStatementPeriodSpanish.Top = 0.4166667!
        Me.txtStatementPeriodSpanish.Width = 7.5!
        '
        'Label65
        '
        Me.Label65.Height = 0.4166667!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Navy; font-family: Times New Roman; font-size: 24pt; font-style: italic; f" &
    "ont-weight: bold; text-align: center"
        Me.Label65.Tag = "Spanish=2"
        Me.Label65.Text = "Family Fee Statement"
        Me.Label65.Top = 0!
        Me.Label65.Width = 7.5!
        '
        'lblStatementHeader
        '
        Me.lblStatementHeader.Height = 0.4166667!
        Me.lblStatementHeader.HyperLink = Nothing
        Me.lblStatementHeader.Left = 0!
        Me.lblStatementHeader.Name = "lblStatementHeader"
        Me.lblStatementHeader.Style = "color: Navy; font-family: Times New Roman; font-size: 24pt; font-style: italic; " &
    "font-weight: bold; text-align: center"
        Me.lblStatementHeader.Tag = "Spanish=1"
        Me.lblStatementHeader.Text = "Estado de Cuenta Familiar"
        Me.lblStatementHeader.Top = 0!
        Me.lblStatementHeader.Width = 7.5!
        '
        'Label66
        '
        Me.Label66.Height = 0.15625!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 5.75!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label66.Tag = "Spanish=2"
        Me.Label66.Text = "Date Printed:"
        Me.Label66.Top = 0!
        Me.Label66.Width = 0.9583333!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StatementStart"
        Me.txtStartDate.Height = 0.1666667!
        Me.txtStartDate.Left = 0.125!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: n" &
    "ormal; text-align: center"
        Me.txtStartDate.Tag = "Spanish=4"
        Me.txtStartDate.Text = "StatementStart"
        Me.txtStartDate.Top = 0.04166667!
        Me.txtStartDate.Visible = False
        Me.txtStartDate.Width = 0.5833333!
        '
        'txtStopDate
        '
        Me.txtStopDate.Height = 0.1666667!
        Me.txtStopDate.Left = 0.125!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: n" &
    "ormal; text-align: center"
        Me.txtStopDate.Tag = "Spanish=4"
        Me.txtStopDate.Text = "=[Forms]![frmFamilyFeeHistory]![txtStopDate]"
        Me.txtStopDate.Top = 0.2083333!
        Me.txtStopDate.Visible = False
        Me.txtStopDate.Width = 0.5833333!
        '
        'Label6
        '
        Me.Label6.Height = 0.15625!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.75!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label6.Tag = "Spanish=1"
        Me.Label6.Text = "Impreso en:"
        Me.Label6.Top = 0!
        Me.Label6.Width = 0.9583333!
        '
        'txtDate
        '
        Me.txtDate.FormatString = "{RunDateTime:M/d/yyyy}"
        Me.txtDate.Height = 0.1667!
        Me.txtDate.Left = 6.75!
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Style = "font-size: 8pt"
        Me.txtDate.Top = 0!
        Me.txtDate.Width = 0.7083!
        '
        'txtSpanishPageHeader
        '
        Me.txtSpanishPageHeader.DataField = "Spanish"
        Me.txtSpanishPageHeader.Height = 0.2504167!
        Me.txtSpanishPageHeader.Left = 0.864!
        Me.txtSpanishPageHeader.Name = "txtSpanishPageHeader"
        Me.txtSpanishPageHeader.Text = "SPANISH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txtSpanishPageHeader.Top = 0.125!
        Me.txtSpanishPageHeader.Visible = False
        Me.txtSpanishPageHeader.Width = 0.719084!
        '
        'ftrPageFooter
        '
        Me.ftrPageFooter.BackColor = System.Drawing.Color.White
        Me.ftrPageFooter.Height = 0!
        Me.ftrPageFooter.Name = "ftrPageFooter"
        Me.ftrPageFooter.Visible = False
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.CanGrow = False
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label107, Me.Label68, Me.Label28, Me.Label27, Me.Label2, Me.Label29, Me.Label30, Me.txtSpecialistName, Me.Label37, Me.txtAgencyPhone, Me.Label43, Me.Label76, Me.Label75, Me.Label74, Me.Label72, Me.Label73, Me.Label69, Me.Label31, Me.txtProgram, Me.Label32, Me.txtFamilyName, Me.txtFamilyAddress, Me.txtFamilyCityStZip, Me.txtFamilyID, Me.Label35, Me.txtAgencyName, Me.txtAgencyAddress, Me.txtAgencyCityStZip, Me.txtPaymentPlanDate, Me.txtPriorCharges, Me.Label70, Me.Label71, Me.txtFamilyFeeContact, Me.Label106, Me.CheckBox1, Me.txtSpanishIDHeader, Me.Line3})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 1.97!
        Me.FamilyIDHeader.KeepTogether = True
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Label107
        '
        Me.Label107.Height = 0.2083333!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 0!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label107.Tag = "Spanish=2"
        Me.Label107.Text = "Family Fee Contact"
        Me.Label107.Top = 1.291667!
        Me.Label107.Width = 2.833333!
        '
        'Label68
        '
        Me.Label68.Height = 0.2083333!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 0!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label68.Tag = "Spanish=2"
        Me.Label68.Text = "Agency Information"
        Me.Label68.Top = 0!
        Me.Label68.Width = 2.875!
        '
        'Label28
        '
        Me.Label28.Height = 0.2083333!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 5.5!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: right"
        Me.Label28.Tag = "Spanish=1"
        Me.Label28.Text = "Crédito"
        Me.Label28.Top = 1.708333!
        Me.Label28.Width = 0.9166667!
        '
        'Label27
        '
        Me.Label27.Height = 0.2083333!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 4.416667!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: right"
        Me.Label27.Tag = "Spanish=1"
        Me.Label27.Text = "Cargos"
        Me.Label27.Top = 1.708333!
        Me.Label27.Width = 0.9166667!
        '
        'Label2
        '
        Me.Label2.Height = 0.2083333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.916667!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label2.Tag = "Spanish=1"
        Me.Label2.Text = "Descripción"
        Me.Label2.Top = 1.708333!
        Me.Label2.Width = 2.458333!
        '
        'Label29
        '
        Me.Label29.Height = 0.2291667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.9166667!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label29.Tag = "Spanish=1"
        Me.Label29.Text = "Fecha"
        Me.Label29.Top = 1.708333!
        Me.Label29.Width = 0.6666667!
        '
        'Label30
        '
        Me.Label30.Height = 0.2291667!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.03125!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label30.Tag = "Spanish=1"
        Me.Label30.Text = "# de Factura"
        Me.Label30.Top = 1.708333!
        Me.Label30.Width = 0.9375!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.DataField = "SpecialistName"
        Me.txtSpecialistName.Height = 0.1666667!
        Me.txtSpecialistName.Left = 0!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.txtSpecialistName.Tag = "Source=SpecialistName;Spanish=3"
        Me.txtSpecialistName.Text = "SpecialistName"
        Me.txtSpecialistName.Top = 1.125!
        Me.txtSpecialistName.Width = 2.833333!
        '
        'Label37
        '
        Me.Label37.Height = 0.2083333!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label37.Tag = "Spanish=1"
        Me.Label37.Text = "Especialista de Familia"
        Me.Label37.Top = 0.9166667!
        Me.Label37.Width = 2.833333!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1666667!
        Me.txtAgencyPhone.Left = 0!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAgencyPhone.Tag = "Source=AgencyPhone;Spanish=3"
        Me.txtAgencyPhone.Text = "AgencyPhone"
        Me.txtAgencyPhone.Top = 0.7083333!
        Me.txtAgencyPhone.Width = 2.875!
        '
        'Label43
        '
        Me.Label43.Height = 0.2083333!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label43.Tag = "Spanish=1"
        Me.Label43.Text = "Información de Agencia"
        Me.Label43.Top = 0!
        Me.Label43.Width = 2.875!
        '
        'Label76
        '
        Me.Label76.Height = 0.2083333!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 5.5!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: right"
        Me.Label76.Tag = "Spanish=2"
        Me.Label76.Text = "Credits"
        Me.Label76.Top = 1.708333!
        Me.Label76.Width = 0.9166667!
        '
        'Label75
        '
        Me.Label75.Height = 0.2083333!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 4.416667!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: right"
        Me.Label75.Tag = "Spanish=2"
        Me.Label75.Text = "Charges"
        Me.Label75.Top = 1.708333!
        Me.Label75.Width = 0.9166667!
        '
        'Label74
        '
        Me.Label74.Height = 0.2083333!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 1.916667!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label74.Tag = "Spanish=2"
        Me.Label74.Text = "Description"
        Me.Label74.Top = 1.708333!
        Me.Label74.Width = 2.458333!
        '
        'Label72
        '
        Me.Label72.Height = 0.2291667!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 0.9166667!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label72.Tag = "Spanish=2"
        Me.Label72.Text = "Date"
        Me.Label72.Top = 1.708333!
        Me.Label72.Width = 0.6666667!
        '
        'Label73
        '
        Me.Label73.Height = 0.2291667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.04166668!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label73.Tag = "Spanish=2"
        Me.Label73.Text = "Invoice #"
        Me.Label73.Top = 1.708333!
        Me.Label73.Width = 0.6979167!
        '
        'Label69
        '
        Me.Label69.Height = 0.2083333!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 0!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label69.Tag = "Spanish=2"
        Me.Label69.Text = "Family Specialist"
        Me.Label69.Top = 0.9166667!
        Me.Label69.Width = 2.833333!
        '
        'Label31
        '
        Me.Label31.Height = 0.2083333!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 6.5!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: right"
        Me.Label31.Tag = "Spanish=3"
        Me.Label31.Text = "Balance"
        Me.Label31.Top = 1.708333!
        Me.Label31.Width = 0.9166667!
        '
        'txtProgram
        '
        Me.txtProgram.DataField = "ProgramName"
        Me.txtProgram.Height = 0.1666667!
        Me.txtProgram.Left = 6.290972!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: " &
    "nowrap"
        Me.txtProgram.Tag = "Source=ProgramName;Spanish=3"
        Me.txtProgram.Text = "ProgramName"
        Me.txtProgram.Top = 1.125!
        Me.txtProgram.Width = 1.25!
        '
        'Label32
        '
        Me.Label32.Height = 0.1666667!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 5.416667!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label32.Tag = "Spanish=1"
        Me.Label32.Text = "Programa:"
        Me.Label32.Top = 1.125!
        Me.Label32.Width = 0.875!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 5!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; " &
    "white-space: nowrap"
        Me.txtFamilyName.Tag = "Source=FamilyName;Spanish=3"
        Me.txtFamilyName.Text = "=UCase([FamilyName])"
        Me.txtFamilyName.Top = 0.167!
        Me.txtFamilyName.Width = 2.365!
        '
        'txtFamilyAddress
        '
        Me.txtFamilyAddress.DataField = "FamilyAddress"
        Me.txtFamilyAddress.Height = 0.1666667!
        Me.txtFamilyAddress.Left = 5!
        Me.txtFamilyAddress.Name = "txtFamilyAddress"
        Me.txtFamilyAddress.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; " &
    "white-space: nowrap"
        Me.txtFamilyAddress.Tag = "Source=FamilyAddress;Spanish=3"
        Me.txtFamilyAddress.Text = "FamilyAddress"
        Me.txtFamilyAddress.Top = 0.3336333!
        Me.txtFamilyAddress.Width = 2.365!
        '
        'txtFamilyCityStZip
        '
        Me.txtFamilyCityStZip.DataField = "FamilyCityStateZip"
        Me.txtFamilyCityStZip.Height = 0.1666667!
        Me.txtFamilyCityStZip.Left = 5!
        Me.txtFamilyCityStZip.Name = "txtFamilyCityStZip"
        Me.txtFamilyCityStZip.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; " &
    "white-space: nowrap"
        Me.txtFamilyCityStZip.Tag = "Source=FamilyCityStateZip;Spanish=3"
        Me.txtFamilyCityStZip.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.txtFamilyCityStZip.Top = 0.5003!
        Me.txtFamilyCityStZip.Width = 2.365!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 6.291667!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFamilyID.Tag = "Source=familyID;Spanish=3"
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.9166667!
        Me.txtFamilyID.Width = 0.625!
        '
        'Label35
        '
        Me.Label35.Height = 0.1666667!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 5.416667!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label35.Tag = "Spanish=1"
        Me.Label35.Text = "ID Familiar:"
        Me.Label35.Top = 0.9166667!
        Me.Label35.Width = 0.875!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1666667!
        Me.txtAgencyName.Left = 0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.txtAgencyName.Tag = "Source=AgencyName;Spanish=3"
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.2083333!
        Me.txtAgencyName.Width = 2.875!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyAddress"
        Me.txtAgencyAddress.Height = 0.1666667!
        Me.txtAgencyAddress.Left = 0!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.txtAgencyAddress.Tag = "Source=AgencyAddress;Spanish=3"
        Me.txtAgencyAddress.Text = "AgencyAddress"
        Me.txtAgencyAddress.Top = 0.375!
        Me.txtAgencyAddress.Width = 2.875!
        '
        'txtAgencyCityStZip
        '
        Me.txtAgencyCityStZip.DataField = "AgencyCityStZip"
        Me.txtAgencyCityStZip.Height = 0.1666667!
        Me.txtAgencyCityStZip.Left = 0!
        Me.txtAgencyCityStZip.Name = "txtAgencyCityStZip"
        Me.txtAgencyCityStZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.txtAgencyCityStZip.Tag = "Source=AgencyCityStateZip;Spanish=3"
        Me.txtAgencyCityStZip.Text = "AgencyCityStZip"
        Me.txtAgencyCityStZip.Top = 0.5416667!
        Me.txtAgencyCityStZip.Width = 2.875!
        '
        'txtPaymentPlanDate
        '
        Me.txtPaymentPlanDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPaymentPlanDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPaymentPlanDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPaymentPlanDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPaymentPlanDate.DataField = "PaymentPlanDate"
        Me.txtPaymentPlanDate.Height = 0.2083333!
        Me.txtPaymentPlanDate.Left = 2.916667!
        Me.txtPaymentPlanDate.Name = "txtPaymentPlanDate"
        Me.txtPaymentPlanDate.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: right"
        Me.txtPaymentPlanDate.Tag = "Source=PaymentPlanDate;Spanish=4"
        Me.txtPaymentPlanDate.Text = "PaymentPlanDate"
        Me.txtPaymentPlanDate.Top = 0.65625!
        Me.txtPaymentPlanDate.Visible = False
        Me.txtPaymentPlanDate.Width = 0.7083333!
        '
        'txtPriorCharges
        '
        Me.txtPriorCharges.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPriorCharges.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPriorCharges.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPriorCharges.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPriorCharges.DataField = "PriorCharges"
        Me.txtPriorCharges.Height = 0.1979167!
        Me.txtPriorCharges.Left = 2.916667!
        Me.txtPriorCharges.Name = "txtPriorCharges"
        Me.txtPriorCharges.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: right; white-space: nowrap"
        Me.txtPriorCharges.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtPriorCharges.Tag = "Spanish=4"
        Me.txtPriorCharges.Text = "PriorCharges"
        Me.txtPriorCharges.Top = 0.4583333!
        Me.txtPriorCharges.Visible = False
        Me.txtPriorCharges.Width = 0.7083333!
        '
        'Label70
        '
        Me.Label70.Height = 0.1666667!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 5.666667!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label70.Tag = "Spanish=2"
        Me.Label70.Text = "Program:"
        Me.Label70.Top = 1.125!
        Me.Label70.Width = 0.625!
        '
        'Label71
        '
        Me.Label71.Height = 0.1666667!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 5.666667!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label71.Tag = "Spanish=2"
        Me.Label71.Text = "Family ID:"
        Me.Label71.Top = 0.9166667!
        Me.Label71.Width = 0.625!
        '
        'txtFamilyFeeContact
        '
        Me.txtFamilyFeeContact.DataField = "FamilyFeeContact"
        Me.txtFamilyFeeContact.Height = 0.1666667!
        Me.txtFamilyFeeContact.Left = 0!
        Me.txtFamilyFeeContact.Name = "txtFamilyFeeContact"
        Me.txtFamilyFeeContact.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFamilyFeeContact.Tag = "Source=FamilyFeeContact;Spanish=3"
        Me.txtFamilyFeeContact.Text = "FamilyFeeContact"
        Me.txtFamilyFeeContact.Top = 1.5!
        Me.txtFamilyFeeContact.Width = 2.833333!
        '
        'Label106
        '
        Me.Label106.Height = 0.2083333!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 0!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label106.Tag = "Spanish=1"
        Me.Label106.Text = "Preguntas Sobre Pago"
        Me.Label106.Top = 1.291667!
        Me.Label106.Width = 2.833333!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "Spanish"
        Me.CheckBox1.Height = 0.1875!
        Me.CheckBox1.Left = 4.733!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = "white-space: inherit"
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 0.1670333!
        Me.CheckBox1.Visible = False
        Me.CheckBox1.Width = 0.1979167!
        '
        'txtSpanishIDHeader
        '
        Me.txtSpanishIDHeader.DataField = "Spanish"
        Me.txtSpanishIDHeader.Height = 0.2504167!
        Me.txtSpanishIDHeader.Left = 4.197917!
        Me.txtSpanishIDHeader.Name = "txtSpanishIDHeader"
        Me.txtSpanishIDHeader.Text = "SPANISH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txtSpanishIDHeader.Top = 0.6145833!
        Me.txtSpanishIDHeader.Visible = False
        Me.txtSpanishIDHeader.Width = 0.7190838!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 1.9583!
        Me.Line3.Width = 7.4583!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 7.4583!
        Me.Line3.Y1 = 1.9583!
        Me.Line3.Y2 = 1.9583!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.Label20, Me.Line4, Me.Line2, Me.Line1, Me.Label26, Me.Label17, Me.txtFinalCurrentCharges, Me.lblTotalAmountDueSpanish, Me.lblEnclosed, Me.lblPPlanDueBy, Me.Label9, Me.lblPPDueBySpanish, Me.Label18, Me.Label19, Me.lblPPAmount, Me.Label22, Me.txtBalanceDueDate_DradeRen, Me.lblTotalAmoutDue, Me.txtComments, Me.TextBox7, Me.lblPPAmountLine, Me.TextBox6, Me.txtFinalTotalDue, Me.lblMakePayable, Me.txtPPDueDate, Me.Label23, Me.Label10, Me.txtBalanceDueDate, Me.lblAmountDue, Me.txtFinalTotalDueF, Me.txtFinalPriorCharges, Me.lblMakePayableSpanish, Me.TextBox13, Me.TextBox11, Me.TextBox10, Me.Label11, Me.Label15, Me.TextBox9, Me.Label12, Me.TextBox8, Me.TextBox5, Me.lblPPAmountSpanish, Me.Label7, Me.txtSpanishFamilyIDFooter})
        Me.FamilyIDFooter.Height = 3.08375!
        Me.FamilyIDFooter.KeepTogether = True
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        Me.FamilyIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.FamilyIDFooter.PrintAtBottom = True
        '
        'Shape1
        '
        Me.Shape1.Height = 3.083333!
        Me.Shape1.Left = 0.04166668!
        Me.Shape1.LineWeight = 0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(CType(9.999999!, Single)), Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0!
        Me.Shape1.Visible = False
        Me.Shape1.Width = 7.5!
        '
        'Label20
        '
        Me.Label20.Height = 0.15625!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.1979167!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label20.Tag = "Spanish=2"
        Me.Label20.Text = "Program:"
        Me.Label20.Top = 1.802778!
        Me.Label20.Width = 0.5520833!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 5.947917!
        Me.Line4.LineWeight = 2!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 1.979167!
        Me.Line4.Width = 1.416666!
        Me.Line4.X1 = 5.947917!
        Me.Line4.X2 = 7.364583!
        Me.Line4.Y1 = 1.979167!
        Me.Line4.Y2 = 1.979167!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 1.416667!
        Me.Line2.Width = 7.5!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 7.5!
        Me.Line2.Y1 = 1.416667!
        Me.Line2.Y2 = 1.416667!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 5.947917!
        Me.Line1.LineWeight = 2!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 2.229167!
        Me.Line1.Width = 1.416666!
        Me.Line1.X1 = 5.947917!
        Me.Line1.X2 = 7.364583!
        Me.Line1.Y1 = 2.229167!
        Me.Line1.Y2 = 2.229167!
        '
        'Label26
        '
        Me.Label26.Height = 0.15625!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.08333334!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Comments:"
        Me.Label26.Top = 0.59375!
        Me.Label26.Width = 0.6354167!
        '
        'Label17
        '
        Me.Label17.Height = 0.15625!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.07291666!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label17.Tag = "Spanish=1"
        Me.Label17.Text = "Programa:"
        Me.Label17.Top = 1.802778!
        Me.Label17.Width = 0.6770833!
        '
        'txtFinalCurrentCharges
        '
        Me.txtFinalCurrentCharges.DataField = "CurrentCharges"
        Me.txtFinalCurrentCharges.Height = 0.2083333!
        Me.txtFinalCurrentCharges.Left = 6.0!
        Me.txtFinalCurrentCharges.Name = "txtFinalCurrentCharges"
        Me.txtFinalCurrentCharges.OutputFormat = resources.GetString("txtFinalCurrentCharges.OutputFormat")
        Me.txtFinalCurrentCharges.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtFinalCurrentCharges.SummaryGroup = "FamilyIDHeader"
        Me.txtFinalCurrentCharges.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtFinalCurrentCharges.Tag = "Spanish=3"
        Me.txtFinalCurrentCharges.Text = Nothing
        Me.txtFinalCurrentCharges.Top = 0.25!
        Me.txtFinalCurrentCharges.Width = 1.416667!
        '
        'lblTotalAmountDueSpanish
        '
        Me.lblTotalAmountDueSpanish.Height = 0.2083333!
        Me.lblTotalAmountDueSpanish.HyperLink = Nothing
        Me.lblTotalAmountDueSpanish.Left = 4.333333!
        Me.lblTotalAmountDueSpanish.Name = "lblTotalAmountDueSpanish"
        Me.lblTotalAmountDueSpanish.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.lblTotalAmountDueSpanish.Tag = "Spanish=1"
        Me.lblTotalAmountDueSpanish.Text = "Cantidad a Pagar:"
        Me.lblTotalAmountDueSpanish.Top = 1.760417!
        Me.lblTotalAmountDueSpanish.Width = 1.583333!
        '
        'lblEnclosed
        '
        Me.lblEnclosed.Height = 0.2083333!
        Me.lblEnclosed.HyperLink = Nothing
        Me.lblEnclosed.Left = 4.083333!
        Me.lblEnclosed.Name = "lblEnclosed"
        Me.lblEnclosed.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.lblEnclosed.Tag = "Spanish=1"
        Me.lblEnclosed.Text = "Cantidad Incluida:"
        Me.lblEnclosed.Top = 2.03125!
        Me.lblEnclosed.Width = 1.854167!
        '
        'lblPPlanDueBy
        '
        Me.lblPPlanDueBy.Height = 0.1979167!
        Me.lblPPlanDueBy.HyperLink = Nothing
        Me.lblPPlanDueBy.Left = 1.916667!
        Me.lblPPlanDueBy.Name = "lblPPlanDueBy"
        Me.lblPPlanDueBy.Style = "color: Black; font-weight: normal; text-align: right"
        Me.lblPPlanDueBy.Tag = "Spanish=2"
        Me.lblPPlanDueBy.Text = "Payment Plan Due By:"
        Me.lblPPlanDueBy.Top = 1.635417!
        Me.lblPPlanDueBy.Width = 1.416667!
        '
        'Label9
        '
        Me.Label9.Height = 0.1979167!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.416667!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label9.Tag = "Spanish=1"
        Me.Label9.Text = "Cargos Actuales:"
        Me.Label9.Top = 0.25!
        Me.Label9.Width = 1.583333!
        '
        'lblPPDueBySpanish
        '
        Me.lblPPDueBySpanish.Height = 0.34375!
        Me.lblPPDueBySpanish.HyperLink = Nothing
        Me.lblPPDueBySpanish.Left = 1.875!
        Me.lblPPDueBySpanish.Name = "lblPPDueBySpanish"
        Me.lblPPDueBySpanish.Style = "color: Black; font-weight: normal; text-align: right"
        Me.lblPPDueBySpanish.Tag = "Spanish=1"
        Me.lblPPDueBySpanish.Text = "Fecha de Vencimiento de Plan de Pagos:"
        Me.lblPPDueBySpanish.Top = 1.510417!
        Me.lblPPDueBySpanish.Width = 1.458333!
        '
        'Label18
        '
        Me.Label18.Height = 0.2083333!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 1.875!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label18.Tag = "Spanish=1"
        Me.Label18.Text = "Fecha de Vencimiento:"
        Me.Label18.Top = 1.84375!
        Me.Label18.Width = 1.458333!
        '
        'Label19
        '
        Me.Label19.Height = 0.15625!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.1979167!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label19.Tag = "Spanish=2"
        Me.Label19.Text = "Family ID:"
        Me.Label19.Top = 1.636111!
        Me.Label19.Width = 0.5520833!
        '
        'lblPPAmount
        '
        Me.lblPPAmount.Height = 0.2083333!
        Me.lblPPAmount.HyperLink = Nothing
        Me.lblPPAmount.Left = 4.333333!
        Me.lblPPAmount.Name = "lblPPAmount"
        Me.lblPPAmount.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.lblPPAmount.Tag = ""
        Me.lblPPAmount.Text = "Payment Plan Amount:"
        Me.lblPPAmount.Top = 1.479167!
        Me.lblPPAmount.Visible = False
        Me.lblPPAmount.Width = 1.604167!
        '
        'Label22
        '
        Me.Label22.Height = 0.2083333!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 2.208333!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label22.Tag = "Spanish=2"
        Me.Label22.Text = "Balance Due By:"
        Me.Label22.Top = 1.84375!
        Me.Label22.Width = 1.125!
        '
        'txtBalanceDueDate_DradeRen
        '
        Me.txtBalanceDueDate_DradeRen.Height = 0.2083333!
        Me.txtBalanceDueDate_DradeRen.Left = 3.333333!
        Me.txtBalanceDueDate_DradeRen.Name = "txtBalanceDueDate_DradeRen"
        Me.txtBalanceDueDate_DradeRen.OutputFormat = resources.GetString("txtBalanceDueDate_DradeRen.OutputFormat")
        Me.txtBalanceDueDate_DradeRen.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtBalanceDueDate_DradeRen.Tag = "Spanish=3"
        Me.txtBalanceDueDate_DradeRen.Text = "=[Forms]![frptFamilyFeeStatement]![txtDueDate]"
        Me.txtBalanceDueDate_DradeRen.Top = 1.84375!
        Me.txtBalanceDueDate_DradeRen.Width = 0.75!
        '
        'lblTotalAmoutDue
        '
        Me.lblTotalAmoutDue.Height = 0.2083333!
        Me.lblTotalAmoutDue.HyperLink = Nothing
        Me.lblTotalAmoutDue.Left = 4.166667!
        Me.lblTotalAmoutDue.Name = "lblTotalAmoutDue"
        Me.lblTotalAmoutDue.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.lblTotalAmoutDue.Tag = "Spanish=2"
        Me.lblTotalAmoutDue.Text = "Total Amount Due:"
        Me.lblTotalAmoutDue.Top = 1.760417!
        Me.lblTotalAmoutDue.Width = 1.75!
        '
        'txtComments
        '
        Me.txtComments.CanGrow = False
        Me.txtComments.DataField = "Comments"
        Me.txtComments.Height = 0.6145833!
        Me.txtComments.Left = 0.08333334!
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtComments.Tag = "Spanish=3"
        Me.txtComments.Text = "=[Forms]![frptFamilyFeeStatement]![txtComments]"
        Me.txtComments.Top = 0.75!
        Me.txtComments.Width = 4.333333!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "AgencyCityStZip"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 4.708333!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox7.Tag = "Source=AgencyCityStateZip;Spanish=3"
        Me.TextBox7.Text = "AgencyCityStZip"
        Me.TextBox7.Top = 2.791667!
        Me.TextBox7.Width = 2.75!
        '
        'lblPPAmountLine
        '
        Me.lblPPAmountLine.Height = 0!
        Me.lblPPAmountLine.Left = 5.947917!
        Me.lblPPAmountLine.LineWeight = 2!
        Me.lblPPAmountLine.Name = "lblPPAmountLine"
        Me.lblPPAmountLine.Tag = ""
        Me.lblPPAmountLine.Top = 1.6875!
        Me.lblPPAmountLine.Width = 1.416666!
        Me.lblPPAmountLine.X1 = 5.947917!
        Me.lblPPAmountLine.X2 = 7.364583!
        Me.lblPPAmountLine.Y1 = 1.6875!
        Me.lblPPAmountLine.Y2 = 1.6875!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "AgencyAddress"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 4.708333!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox6.Tag = "Source=AgencyAddress;Spanish=3"
        Me.TextBox6.Text = "AgencyAddress"
        Me.TextBox6.Top = 2.625!
        Me.TextBox6.Width = 2.75!
        '
        'txtFinalTotalDue
        '
        Me.txtFinalTotalDue.Height = 0.2083333!
        Me.txtFinalTotalDue.Left = 6.0!
        Me.txtFinalTotalDue.Name = "txtFinalTotalDue"
        Me.txtFinalTotalDue.OutputFormat = resources.GetString("txtFinalTotalDue.OutputFormat")
        Me.txtFinalTotalDue.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtFinalTotalDue.Tag = "Spanish=3"
        Me.txtFinalTotalDue.Text = Nothing
        Me.txtFinalTotalDue.Top = 0.5!
        Me.txtFinalTotalDue.Width = 1.416667!
        '
        'lblMakePayable
        '
        Me.lblMakePayable.Height = 0.2083333!
        Me.lblMakePayable.HyperLink = Nothing
        Me.lblMakePayable.Left = 3.458333!
        Me.lblMakePayable.Name = "lblMakePayable"
        Me.lblMakePayable.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.lblMakePayable.Tag = "Spanish=2"
        Me.lblMakePayable.Text = "Make Payable To:"
        Me.lblMakePayable.Top = 2.458333!
        Me.lblMakePayable.Visible = False
        Me.lblMakePayable.Width = 1.1875!
        '
        'txtPPDueDate
        '
        Me.txtPPDueDate.DataField = "PaymentPlanDate"
        Me.txtPPDueDate.Height = 0.2083333!
        Me.txtPPDueDate.Left = 3.333333!
        Me.txtPPDueDate.Name = "txtPPDueDate"
        Me.txtPPDueDate.OutputFormat = resources.GetString("txtPPDueDate.OutputFormat")
        Me.txtPPDueDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtPPDueDate.Tag = "Spanish=3"
        Me.txtPPDueDate.Text = "PaymentPlanDate"
        Me.txtPPDueDate.Top = 1.635417!
        Me.txtPPDueDate.Width = 0.75!
        '
        'Label23
        '
        Me.Label23.Height = 0.2083333!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 4.333333!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.Label23.Tag = "Spanish=2"
        Me.Label23.Text = "Total Amount Enclosed:"
        Me.Label23.Top = 2.03125!
        Me.Label23.Width = 1.604167!
        '
        'Label10
        '
        Me.Label10.Height = 0.1979167!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.416667!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label10.Tag = "Spanish=2"
        Me.Label10.Text = "Prior Charges:"
        Me.Label10.Top = 0!
        Me.Label10.Width = 1.583333!
        '
        'txtBalanceDueDate
        '
        Me.txtBalanceDueDate.DataField = "StatementStop"
        Me.txtBalanceDueDate.Height = 0.2083333!
        Me.txtBalanceDueDate.Left = 3.333333!
        Me.txtBalanceDueDate.Name = "txtBalanceDueDate"
        Me.txtBalanceDueDate.OutputFormat = resources.GetString("txtBalanceDueDate.OutputFormat")
        Me.txtBalanceDueDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtBalanceDueDate.Tag = "Spanish=4"
        Me.txtBalanceDueDate.Text = "StatementStop"
        Me.txtBalanceDueDate.Top = 2.09375!
        Me.txtBalanceDueDate.Visible = False
        Me.txtBalanceDueDate.Width = 0.9166667!
        '
        'lblAmountDue
        '
        Me.lblAmountDue.Height = 0.2083333!
        Me.lblAmountDue.HyperLink = Nothing
        Me.lblAmountDue.Left = 4.417!
        Me.lblAmountDue.Name = "lblAmountDue"
        Me.lblAmountDue.Style = "color: Black; font-weight: normal; text-align: right"
        Me.lblAmountDue.Tag = "Spanish=1"
        Me.lblAmountDue.Text = "Cantidad a Pagar:"
        Me.lblAmountDue.Top = 0.5!
        Me.lblAmountDue.Visible = False
        Me.lblAmountDue.Width = 1.583333!
        '
        'txtFinalTotalDueF
        '
        Me.txtFinalTotalDueF.Height = 0.2083333!
        Me.txtFinalTotalDueF.Left = 5.916667!
        Me.txtFinalTotalDueF.Name = "txtFinalTotalDueF"
        Me.txtFinalTotalDueF.OutputFormat = resources.GetString("txtFinalTotalDueF.OutputFormat")
        Me.txtFinalTotalDueF.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtFinalTotalDueF.Tag = "Spanish=3"
        Me.txtFinalTotalDueF.Text = Nothing
        Me.txtFinalTotalDueF.Top = 1.760417!
        Me.txtFinalTotalDueF.Width = 1.416667!
        '
        'txtFinalPriorCharges
        '
        Me.txtFinalPriorCharges.DataField = "PriorCharges"
        Me.txtFinalPriorCharges.Height = 0.2083333!
        Me.txtFinalPriorCharges.Left = 6.0!
        Me.txtFinalPriorCharges.Name = "txtFinalPriorCharges"
        Me.txtFinalPriorCharges.OutputFormat = resources.GetString("txtFinalPriorCharges.OutputFormat")
        Me.txtFinalPriorCharges.Style = "color: Black; font-weight: normal; text-align: right"
        Me.txtFinalPriorCharges.Tag = "Spanish=3"
        Me.txtFinalPriorCharges.Text = "PriorCharges"
        Me.txtFinalPriorCharges.Top = 0!
        Me.txtFinalPriorCharges.Width = 1.416667!
        '
        'lblMakePayableSpanish
        '
        Me.lblMakePayableSpanish.Height = 0.2083333!
        Me.lblMakePayableSpanish.HyperLink = Nothing
        Me.lblMakePayableSpanish.Left = 3.333333!
        Me.lblMakePayableSpanish.Name = "lblMakePayableSpanish"
        Me.lblMakePayableSpanish.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.lblMakePayableSpanish.Tag = "Spanish=1"
        Me.lblMakePayableSpanish.Text = "Escriba el cheque a:"
        Me.lblMakePayableSpanish.Top = 2.458333!
        Me.lblMakePayableSpanish.Visible = False
        Me.lblMakePayableSpanish.Width = 1.3125!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "ProgramName"
        Me.TextBox13.Height = 0.1666667!
        Me.TextBox13.Left = 0.6659721!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.TextBox13.Tag = "Spanish=3"
        Me.TextBox13.Text = "ProgramName"
        Me.TextBox13.Top = 1.802778!
        Me.TextBox13.Width = 1.166667!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "FamilyID"
        Me.TextBox11.Height = 0.1666667!
        Me.TextBox11.Left = 0.75!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.TextBox11.Tag = "Source=FamilyID;Spanish=3"
        Me.TextBox11.Text = "FamilyID"
        Me.TextBox11.Top = 1.625!
        Me.TextBox11.Width = 0.75!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "FamilyCityStateZip"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 0.25!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; w" &
    "hite-space: nowrap"
        Me.TextBox10.Tag = "Source=FamilyCityStateZip;Spanish=3"
        Me.TextBox10.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.TextBox10.Top = 2.583333!
        Me.TextBox10.Width = 2.458333!
        '
        'Label11
        '
        Me.Label11.Height = 0.2083333!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 4.417!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label11.Tag = "Spanish=2"
        Me.Label11.Text = "Total Amount Due:"
        Me.Label11.Top = 0.5!
        Me.Label11.Visible = False
        Me.Label11.Width = 1.583333!
        '
        'Label15
        '
        Me.Label15.Height = 0.15625!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.07291666!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label15.Tag = "Spanish=1"
        Me.Label15.Text = "ID Familiar:"
        Me.Label15.Top = 1.636111!
        Me.Label15.Width = 0.6770833!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "FamilyAddress"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 0.25!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; w" &
    "hite-space: nowrap"
        Me.TextBox9.Tag = "Source=FamilyAddress;Spanish=3"
        Me.TextBox9.Text = "FamilyAddress"
        Me.TextBox9.Top = 2.416667!
        Me.TextBox9.Width = 2.458333!
        '
        'Label12
        '
        Me.Label12.Height = 0.1979167!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.416667!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label12.Tag = "Spanish=2"
        Me.Label12.Text = "Current Charges:"
        Me.Label12.Top = 0.25!
        Me.Label12.Width = 1.583333!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "FamilyName"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 0.25!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; w" &
    "hite-space: nowrap"
        Me.TextBox8.Tag = "Source=FamilyName;Spanish=3"
        Me.TextBox8.Text = "FamilyName"
        Me.TextBox8.Top = 2.25!
        Me.TextBox8.Width = 2.458333!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "AgencyName"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 4.708333!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox5.Tag = "Source=AgencyName;Spanish=3"
        Me.TextBox5.Text = "AgencyName"
        Me.TextBox5.Top = 2.458333!
        Me.TextBox5.Width = 2.75!
        '
        'lblPPAmountSpanish
        '
        Me.lblPPAmountSpanish.Height = 0.2291667!
        Me.lblPPAmountSpanish.HyperLink = Nothing
        Me.lblPPAmountSpanish.Left = 4.083333!
        Me.lblPPAmountSpanish.Name = "lblPPAmountSpanish"
        Me.lblPPAmountSpanish.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.lblPPAmountSpanish.Tag = "Spanish=1"
        Me.lblPPAmountSpanish.Text = "Cantidad de Plan de Pagos:"
        Me.lblPPAmountSpanish.Top = 1.458333!
        Me.lblPPAmountSpanish.Width = 1.854167!
        '
        'Label7
        '
        Me.Label7.Height = 0.1979167!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.416667!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label7.Tag = "Spanish=1"
        Me.Label7.Text = "Cargos Anteriores:"
        Me.Label7.Top = 0!
        Me.Label7.Visible = False
        Me.Label7.Width = 1.583333!
        '
        'txtSpanishFamilyIDFooter
        '
        Me.txtSpanishFamilyIDFooter.DataField = "Spanish"
        Me.txtSpanishFamilyIDFooter.Height = 0.2504167!
        Me.txtSpanishFamilyIDFooter.Left = 4.698!
        Me.txtSpanishFamilyIDFooter.Name = "txtSpanishFamilyIDFooter"
        Me.txtSpanishFamilyIDFooter.Text = "SPANISH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txtSpanishFamilyIDFooter.Top = 0.927!
        Me.txtSpanishFamilyIDFooter.Visible = False
        Me.txtSpanishFamilyIDFooter.Width = 0.719084!
        '
        'FamilyFeeStatementReport_DradeRen
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportDesigner\Documents\CAREReports" &
    "2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyFeeStatement_DradeRen]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.hdrPageHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.PaymentPlanHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PaymentPlanFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.ftrPageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" &
            "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtInvoiceID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCredit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentPlanText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentPlanDate_Footer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrentCharges_PPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorCharges_PPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatementPeriodEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatementPeriodSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStatementHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpanishPageHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCityStZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentPlanDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyFeeContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpanishIDHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalCurrentCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalAmountDueSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEnclosed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPlanDueBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPDueBySpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBalanceDueDate_DradeRen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalAmoutDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalTotalDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMakePayable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPPDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBalanceDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAmountDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalTotalDueF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalPriorCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMakePayableSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPAmountSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpanishFamilyIDFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class

Partial Public Class FamilyFeeStatementReport_NorreZa
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyFeeStatementReport_NorreZa))
        Me.hdrPageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStatementPeriodEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStatementPeriodSpanish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblStatementHeader = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDate = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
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
        Me.ftrPageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.fid = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PPlan = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblPPVerbage = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPPlanSpanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPPlan = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpanish_PPlan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPriorCharges_PPlan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCharges_PPlan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyCityStZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityStZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaymentPlanDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line45 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.chkSpanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.txtSpanish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.groupFooterFamilyID = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Block = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.lblEnclosed = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFinalPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label154 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFinalTotalDue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblAmountDue = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFinalCurrentCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPPAmountSpanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPPAmount = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line67 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line129 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAgencyNameF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddressF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilynameF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyAddressF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyCityF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyIdF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label137 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPPDueDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPPDueBySpanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgramIDF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label141 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPPAmountLine = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtBalanceDueDate_DorreRix = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblBalanceDueBy = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBalanceDueDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPPlanDueBy = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatementPeriodEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatementPeriodSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblStatementHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.lblPPVerbage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPlanSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpanish_PPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorCharges_PPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCharges_PPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.chkSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEnclosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalPriorCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalTotalDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAmountDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalCurrentCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPAmountSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyNameF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddressF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilynameF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyAddressF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCityF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyIdF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPPDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPDueBySpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramIDF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBalanceDueDate_DorreRix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBalanceDueBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBalanceDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPlanDueBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'hdrPageHeader
        '
        Me.hdrPageHeader.BackColor = System.Drawing.Color.White
        Me.hdrPageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label65, Me.txtStatementPeriodEnglish, Me.txtStatementPeriodSpanish, Me.lblStatementHeader, Me.Label66, Me.txtStartDate, Me.txtStopDate, Me.Label6, Me.txtDate})
        Me.hdrPageHeader.Height = 0.6666667!
        Me.hdrPageHeader.Name = "hdrPageHeader"
        '
        'Label65
        '
        Me.Label65.Height = 0.4166667!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Navy; font-family: Times New Roman; font-size: 24pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: center"
        Me.Label65.Tag = "Spanish=2"
        Me.Label65.Text = "Family Fee Statement"
        Me.Label65.Top = 0!
        Me.Label65.Width = 7.5!
        '
        'txtStatementPeriodEnglish
        '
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
        Me.Label66.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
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
        Me.txtStartDate.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: center; ddo-char-set: 1"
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
        Me.txtStopDate.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: center; ddo-char-set: 1"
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
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.Label6.Tag = "Spanish=1"
        Me.Label6.Text = "Impreso en:"
        Me.Label6.Top = 0!
        Me.Label6.Width = 0.9583333!
        '
        'txtDate
        '
        Me.txtDate.FormatString = "{RunDateTime:M/d/yyyy}"
        Me.txtDate.Height = 0.1667!
        Me.txtDate.Left = 6.708!
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Style = "font-size: 8pt"
        Me.txtDate.Top = 0!
        Me.txtDate.Width = 0.7083!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtInvoiceID, Me.txtInvoiceDate, Me.txtDescription, Me.txtCharges, Me.txtCredit, Me.txtBalance, Me.txtPrior, Me.txtCurrent, Me.txtTotal, Me.txtFeeStartDate, Me.txtFeeStopDate})
        Me.Detail1.Height = 0.2083334!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtInvoiceID
        '
        Me.txtInvoiceID.DataField = "InvoiceID"
        Me.txtInvoiceID.Height = 0.1979167!
        Me.txtInvoiceID.Left = 0.08333334!
        Me.txtInvoiceID.Name = "txtInvoiceID"
        Me.txtInvoiceID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left; ddo-char-set: 1"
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
        Me.txtInvoiceDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: center; ddo-char-set: 1"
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
        Me.txtDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left; ddo-char-set: 1"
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
        Me.txtCharges.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right; ddo-char-set: 1"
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
        Me.txtCredit.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right; ddo-char-set: 1"
        Me.txtCredit.Tag = "Spanish=3"
        Me.txtCredit.Text = "Credit"
        Me.txtCredit.Top = 0.01041667!
        Me.txtCredit.Width = 0.9166667!
        '
        'txtBalance
        '
        Me.txtBalance.DataField = "Balance"
        Me.txtBalance.DistinctField = "Balance"
        Me.txtBalance.Height = 0.1979167!
        Me.txtBalance.Left = 6.541667!
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.OutputFormat = resources.GetString("txtBalance.OutputFormat")
        Me.txtBalance.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right; ddo-char-set: 1"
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
    "normal; text-align: left; ddo-char-set: 1"
        Me.txtPrior.Tag = "Spanish=4"
        Me.txtPrior.Text = "PriorCharges"
        Me.txtPrior.Top = 0.01041667!
        Me.txtPrior.Visible = False
        Me.txtPrior.Width = 0.5416667!
        '
        'txtCurrent
        '
        Me.txtCurrent.DataField = "Charges"
        Me.txtCurrent.Height = 0.1979167!
        Me.txtCurrent.Left = 3.083333!
        Me.txtCurrent.Name = "txtCurrent"
        Me.txtCurrent.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: left; ddo-char-set: 1"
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
    "normal; text-align: left; ddo-char-set: 1"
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
    "normal; text-align: left; ddo-char-set: 1"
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
    "normal; text-align: left; ddo-char-set: 1"
        Me.txtFeeStopDate.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtFeeStopDate.Tag = "Spanish=4"
        Me.txtFeeStopDate.Text = "InvoiceDate"
        Me.txtFeeStopDate.Top = 0.01041667!
        Me.txtFeeStopDate.Visible = False
        Me.txtFeeStopDate.Width = 0.375!
        '
        'ftrPageFooter
        '
        Me.ftrPageFooter.BackColor = System.Drawing.Color.White
        Me.ftrPageFooter.Height = 0!
        Me.ftrPageFooter.Name = "ftrPageFooter"
        '
        'fid
        '
        Me.fid.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.fid.Height = 0!
        Me.fid.KeepTogether = True
        Me.fid.Name = "fid"
        '
        'PPlan
        '
        Me.PPlan.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblPPVerbage, Me.lblPPlanSpanish, Me.lblPPlan, Me.txtSpanish_PPlan, Me.txtPriorCharges_PPlan, Me.txtCharges_PPlan})
        Me.PPlan.Height = 0.4583333!
        Me.PPlan.Name = "PPlan"
        '
        'lblPPVerbage
        '
        Me.lblPPVerbage.DataField = "PaymentPlanText"
        Me.lblPPVerbage.Height = 0.2083333!
        Me.lblPPVerbage.Left = 0!
        Me.lblPPVerbage.Name = "lblPPVerbage"
        Me.lblPPVerbage.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.lblPPVerbage.Tag = ""
        Me.lblPPVerbage.Text = "PaymentPlanText"
        Me.lblPPVerbage.Top = 0.208!
        Me.lblPPVerbage.Width = 7.416667!
        '
        'lblPPlanSpanish
        '
        Me.lblPPlanSpanish.Height = 0.2083333!
        Me.lblPPlanSpanish.HyperLink = Nothing
        Me.lblPPlanSpanish.Left = 0!
        Me.lblPPlanSpanish.Name = "lblPPlanSpanish"
        Me.lblPPlanSpanish.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.lblPPlanSpanish.Tag = ""
        Me.lblPPlanSpanish.Text = "Plan de Pagos"
        Me.lblPPlanSpanish.Top = 0!
        Me.lblPPlanSpanish.Width = 1.083333!
        '
        'lblPPlan
        '
        Me.lblPPlan.Height = 0.2083333!
        Me.lblPPlan.HyperLink = Nothing
        Me.lblPPlan.Left = 0!
        Me.lblPPlan.Name = "lblPPlan"
        Me.lblPPlan.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.lblPPlan.Tag = ""
        Me.lblPPlan.Text = "Payment Plan"
        Me.lblPPlan.Top = 0!
        Me.lblPPlan.Width = 0.9375!
        '
        'txtSpanish_PPlan
        '
        Me.txtSpanish_PPlan.DataField = "Spanish"
        Me.txtSpanish_PPlan.DistinctField = ""
        Me.txtSpanish_PPlan.Height = 0.2!
        Me.txtSpanish_PPlan.Left = 1.083!
        Me.txtSpanish_PPlan.Name = "txtSpanish_PPlan"
        Me.txtSpanish_PPlan.Style = "background-color: Aquamarine; color: Black"
        Me.txtSpanish_PPlan.SummaryGroup = ""
        Me.txtSpanish_PPlan.Tag = ""
        Me.txtSpanish_PPlan.Text = "Spanish"
        Me.txtSpanish_PPlan.Top = 0!
        Me.txtSpanish_PPlan.Visible = False
        Me.txtSpanish_PPlan.Width = 0.625!
        '
        'txtPriorCharges_PPlan
        '
        Me.txtPriorCharges_PPlan.DataField = "PriorCharges"
        Me.txtPriorCharges_PPlan.DistinctField = ""
        Me.txtPriorCharges_PPlan.Height = 0.1979167!
        Me.txtPriorCharges_PPlan.Left = 2.031!
        Me.txtPriorCharges_PPlan.Name = "txtPriorCharges_PPlan"
        Me.txtPriorCharges_PPlan.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.txtPriorCharges_PPlan.SummaryGroup = ""
        Me.txtPriorCharges_PPlan.Tag = ""
        Me.txtPriorCharges_PPlan.Text = "PriorCharges"
        Me.txtPriorCharges_PPlan.Top = 0.002000004!
        Me.txtPriorCharges_PPlan.Visible = False
        Me.txtPriorCharges_PPlan.Width = 0.5416667!
        '
        'txtCharges_PPlan
        '
        Me.txtCharges_PPlan.DataField = "Charges"
        Me.txtCharges_PPlan.DistinctField = ""
        Me.txtCharges_PPlan.Height = 0.1979167!
        Me.txtCharges_PPlan.Left = 2.979!
        Me.txtCharges_PPlan.Name = "txtCharges_PPlan"
        Me.txtCharges_PPlan.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.txtCharges_PPlan.SummaryGroup = ""
        Me.txtCharges_PPlan.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCharges_PPlan.Tag = ""
        Me.txtCharges_PPlan.Text = "=IIf([InvoiceDate]>=[txtStartDate],[Balance],0)"
        Me.txtCharges_PPlan.Top = 0!
        Me.txtCharges_PPlan.Visible = False
        Me.txtCharges_PPlan.Width = 0.5416667!
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label68, Me.Label28, Me.Label27, Me.Label25, Me.Label22, Me.Label23, Me.txtSpecialistName, Me.Label37, Me.txtAgencyPhone, Me.Label43, Me.Label76, Me.Label75, Me.Label74, Me.Label72, Me.Label73, Me.Label69, Me.Label26, Me.txtProgram, Me.Label30, Me.txtFamilyName, Me.txtFamilyAddress, Me.txtFamilyCityStZip, Me.txtFamilyID, Me.Label35, Me.txtAgencyName, Me.txtAgencyAddress, Me.txtAgencyCityStZip, Me.txtPaymentPlanDate, Me.Line45, Me.txtPriorCharges, Me.Label70, Me.Label71, Me.chkSpanish, Me.txtSpanish})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 1.729166!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Label68
        '
        Me.Label68.Height = 0.2083333!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 0.06248331!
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
        Me.Label28.Left = 5.562483!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: right"
        Me.Label28.Tag = "Spanish=1"
        Me.Label28.Text = "Crédito"
        Me.Label28.Top = 1.458333!
        Me.Label28.Width = 0.9166667!
        '
        'Label27
        '
        Me.Label27.Height = 0.2083333!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 4.47915!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: right"
        Me.Label27.Tag = "Spanish=1"
        Me.Label27.Text = "Cargos"
        Me.Label27.Top = 1.458333!
        Me.Label27.Width = 0.9166667!
        '
        'Label25
        '
        Me.Label25.Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 1.97915!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label25.Tag = "Spanish=1"
        Me.Label25.Text = "Descripción"
        Me.Label25.Top = 1.458333!
        Me.Label25.Width = 2.458333!
        '
        'Label22
        '
        Me.Label22.Height = 0.2291667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.97915!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label22.Tag = "Spanish=1"
        Me.Label22.Text = "Fecha"
        Me.Label22.Top = 1.458333!
        Me.Label22.Width = 0.6666667!
        '
        'Label23
        '
        Me.Label23.Height = 0.2291667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.09373331!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label23.Tag = "Spanish=1"
        Me.Label23.Text = "# de Factura"
        Me.Label23.Top = 1.458333!
        Me.Label23.Width = 0.9375!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.DataField = "SpecialistName"
        Me.txtSpecialistName.Height = 0.1666667!
        Me.txtSpecialistName.Left = 0.06248331!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtSpecialistName.Tag = "Source=SpecialistName;Spanish=3"
        Me.txtSpecialistName.Text = "SpecialistName"
        Me.txtSpecialistName.Top = 1.166667!
        Me.txtSpecialistName.Width = 2.833333!
        '
        'Label37
        '
        Me.Label37.Height = 0.2083333!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.06248331!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label37.Tag = "Spanish=1"
        Me.Label37.Text = "Especialista de Familia"
        Me.Label37.Top = 0.9583333!
        Me.Label37.Width = 2.833333!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1666667!
        Me.txtAgencyPhone.Left = 0.06248331!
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
        Me.Label43.Left = 0.06248331!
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
        Me.Label76.Left = 5.562483!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: right"
        Me.Label76.Tag = "Spanish=2"
        Me.Label76.Text = "Credits"
        Me.Label76.Top = 1.458333!
        Me.Label76.Width = 0.9166667!
        '
        'Label75
        '
        Me.Label75.Height = 0.2083333!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 4.47915!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: right"
        Me.Label75.Tag = "Spanish=2"
        Me.Label75.Text = "Charges"
        Me.Label75.Top = 1.458333!
        Me.Label75.Width = 0.9166667!
        '
        'Label74
        '
        Me.Label74.Height = 0.2083333!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 1.97915!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label74.Tag = "Spanish=2"
        Me.Label74.Text = "Description"
        Me.Label74.Top = 1.458333!
        Me.Label74.Width = 2.458333!
        '
        'Label72
        '
        Me.Label72.Height = 0.2291667!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 0.97915!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label72.Tag = "Spanish=2"
        Me.Label72.Text = "Date"
        Me.Label72.Top = 1.458333!
        Me.Label72.Width = 0.6666667!
        '
        'Label73
        '
        Me.Label73.Height = 0.2291667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.10415!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label73.Tag = "Spanish=2"
        Me.Label73.Text = "Invoice #"
        Me.Label73.Top = 1.458333!
        Me.Label73.Width = 0.6979167!
        '
        'Label69
        '
        Me.Label69.Height = 0.2083333!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 0.06248331!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label69.Tag = "Spanish=2"
        Me.Label69.Text = "Family Specialist"
        Me.Label69.Top = 0.9583333!
        Me.Label69.Width = 2.833333!
        '
        'Label26
        '
        Me.Label26.Height = 0.2083333!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 6.562483!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: right"
        Me.Label26.Tag = "Spanish=3"
        Me.Label26.Text = "Balance"
        Me.Label26.Top = 1.458333!
        Me.Label26.Width = 0.9166667!
        '
        'txtProgram
        '
        Me.txtProgram.DataField = "ProgramID"
        Me.txtProgram.Height = 0.1666667!
        Me.txtProgram.Left = 6.520817!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtProgram.Tag = "Source=ProgramID;Spanish=3"
        Me.txtProgram.Text = "ProgramID"
        Me.txtProgram.Top = 1.125!
        Me.txtProgram.Width = 0.625!
        '
        'Label30
        '
        Me.Label30.Height = 0.1666667!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 5.47915!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label30.Tag = "Spanish=1"
        Me.Label30.Text = "ID de Programa:"
        Me.Label30.Top = 1.125!
        Me.Label30.Width = 0.96875!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 5.72915!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left;" &
    " white-space: nowrap"
        Me.txtFamilyName.Tag = "Source=FamilyName;Spanish=3"
        Me.txtFamilyName.Text = "=UCase([FamilyName])"
        Me.txtFamilyName.Top = 0.1666667!
        Me.txtFamilyName.Width = 1.791667!
        '
        'txtFamilyAddress
        '
        Me.txtFamilyAddress.DataField = "FamilyAddress"
        Me.txtFamilyAddress.Height = 0.1666667!
        Me.txtFamilyAddress.Left = 5.72915!
        Me.txtFamilyAddress.Name = "txtFamilyAddress"
        Me.txtFamilyAddress.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left;" &
    " white-space: nowrap"
        Me.txtFamilyAddress.Tag = "Source=FamilyAddress;Spanish=3"
        Me.txtFamilyAddress.Text = "FamilyAddress"
        Me.txtFamilyAddress.Top = 0.3333333!
        Me.txtFamilyAddress.Width = 1.791667!
        '
        'txtFamilyCityStZip
        '
        Me.txtFamilyCityStZip.DataField = "FamilyCityStateZip"
        Me.txtFamilyCityStZip.Height = 0.1666667!
        Me.txtFamilyCityStZip.Left = 5.72915!
        Me.txtFamilyCityStZip.Name = "txtFamilyCityStZip"
        Me.txtFamilyCityStZip.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtFamilyCityStZip.Tag = "Source=FamilyCityStateZip;Spanish=3"
        Me.txtFamilyCityStZip.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.txtFamilyCityStZip.Top = 0.5!
        Me.txtFamilyCityStZip.Width = 1.791667!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 6.520817!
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
        Me.Label35.Left = 5.47915!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label35.Tag = "Spanish=1"
        Me.Label35.Text = "ID Familiar:"
        Me.Label35.Top = 0.9166667!
        Me.Label35.Width = 0.96875!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1666667!
        Me.txtAgencyName.Left = 0.06248331!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap"
        Me.txtAgencyName.Tag = "Source=AgencyName;Spanish=3"
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.2083333!
        Me.txtAgencyName.Width = 2.875!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyAddress"
        Me.txtAgencyAddress.Height = 0.1666667!
        Me.txtAgencyAddress.Left = 0.06248331!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap"
        Me.txtAgencyAddress.Tag = "Source=AgencyAddress;Spanish=3"
        Me.txtAgencyAddress.Text = "AgencyAddress"
        Me.txtAgencyAddress.Top = 0.375!
        Me.txtAgencyAddress.Width = 2.875!
        '
        'txtAgencyCityStZip
        '
        Me.txtAgencyCityStZip.DataField = "AgencyCityStZip"
        Me.txtAgencyCityStZip.Height = 0.1666667!
        Me.txtAgencyCityStZip.Left = 0.06248331!
        Me.txtAgencyCityStZip.Name = "txtAgencyCityStZip"
        Me.txtAgencyCityStZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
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
        Me.txtPaymentPlanDate.Left = 2.97915!
        Me.txtPaymentPlanDate.Name = "txtPaymentPlanDate"
        Me.txtPaymentPlanDate.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: right"
        Me.txtPaymentPlanDate.Tag = "Source=PaymentPlanDate;Spanish=4"
        Me.txtPaymentPlanDate.Text = "PaymentPlanDate"
        Me.txtPaymentPlanDate.Top = 0.65625!
        Me.txtPaymentPlanDate.Visible = False
        Me.txtPaymentPlanDate.Width = 0.7083333!
        '
        'Line45
        '
        Me.Line45.Height = 0!
        Me.Line45.Left = 0.06248331!
        Me.Line45.LineWeight = 0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 1.708333!
        Me.Line45.Width = 7.458333!
        Me.Line45.X1 = 0.06248331!
        Me.Line45.X2 = 7.520817!
        Me.Line45.Y1 = 1.708333!
        Me.Line45.Y2 = 1.708333!
        '
        'txtPriorCharges
        '
        Me.txtPriorCharges.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPriorCharges.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPriorCharges.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPriorCharges.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPriorCharges.DataField = "PriorCharges"
        Me.txtPriorCharges.Height = 0.1979167!
        Me.txtPriorCharges.Left = 2.97915!
        Me.txtPriorCharges.Name = "txtPriorCharges"
        Me.txtPriorCharges.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: right"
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
        Me.Label70.Left = 5.72915!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label70.Tag = "Spanish=2"
        Me.Label70.Text = "Program ID:"
        Me.Label70.Top = 1.125!
        Me.Label70.Width = 0.71875!
        '
        'Label71
        '
        Me.Label71.Height = 0.1666667!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 5.72915!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label71.Tag = "Spanish=2"
        Me.Label71.Text = "Family ID:"
        Me.Label71.Top = 0.9166667!
        Me.Label71.Width = 0.71875!
        '
        'chkSpanish
        '
        Me.chkSpanish.DataField = "Spanish"
        Me.chkSpanish.Height = 0.1979167!
        Me.chkSpanish.Left = 5.299483!
        Me.chkSpanish.Name = "chkSpanish"
        Me.chkSpanish.Style = ""
        Me.chkSpanish.Text = ""
        Me.chkSpanish.Top = 0.135!
        Me.chkSpanish.Visible = False
        Me.chkSpanish.Width = 0.1659999!
        '
        'txtSpanish
        '
        Me.txtSpanish.DataField = "Spanish"
        Me.txtSpanish.Height = 0.146!
        Me.txtSpanish.Left = 4.083484!
        Me.txtSpanish.Name = "txtSpanish"
        Me.txtSpanish.Text = "SPANISH"
        Me.txtSpanish.Top = 0.6670002!
        Me.txtSpanish.Visible = False
        Me.txtSpanish.Width = 0.562!
        '
        'groupFooterFamilyID
        '
        Me.groupFooterFamilyID.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Block, Me.lblEnclosed, Me.Label84, Me.Label79, Me.Label78, Me.Label77, Me.txtFinalPriorCharges, Me.Label154, Me.txtFinalTotalDue, Me.lblAmountDue, Me.txtFinalCurrentCharges, Me.Label127, Me.lblPPAmountSpanish, Me.lblPPAmount, Me.Line67, Me.Line129, Me.txtAgencyNameF, Me.txtAgencyAddressF, Me.txtAgencyCityF, Me.txtFamilynameF, Me.txtFamilyAddressF, Me.txtFamilyCityF, Me.txtFamilyIdF, Me.Label137, Me.txtPPDueDate, Me.lblPPDueBySpanish, Me.txtProgramIDF, Me.Label141, Me.lblPPAmountLine, Me.txtBalanceDueDate_DorreRix, Me.lblBalanceDueBy, Me.txtBalanceDueDate, Me.Label80, Me.Label81, Me.lblPPlanDueBy, Me.Label83})
        Me.groupFooterFamilyID.Height = 3.083333!
        Me.groupFooterFamilyID.Name = "groupFooterFamilyID"
        Me.groupFooterFamilyID.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.groupFooterFamilyID.PrintAtBottom = True
        '
        'Block
        '
        Me.Block.BackColor = System.Drawing.Color.White
        Me.Block.Height = 3.083333!
        Me.Block.Left = 0.06248348!
        Me.Block.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Block.Name = "Block"
        Me.Block.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Block.Tag = ""
        Me.Block.Top = 0!
        Me.Block.Width = 7.5!
        '
        'lblEnclosed
        '
        Me.lblEnclosed.Height = 0.2083333!
        Me.lblEnclosed.HyperLink = Nothing
        Me.lblEnclosed.Left = 4.10415!
        Me.lblEnclosed.Name = "lblEnclosed"
        Me.lblEnclosed.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.lblEnclosed.Tag = "Spanish=1"
        Me.lblEnclosed.Text = "Cantidad Incluida:"
        Me.lblEnclosed.Top = 1.84375!
        Me.lblEnclosed.Width = 1.854167!
        '
        'Label84
        '
        Me.Label84.Height = 0.2083333!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 4.35415!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.Label84.Tag = "Spanish=2"
        Me.Label84.Text = "Total Amount Enclosed:"
        Me.Label84.Top = 1.84375!
        Me.Label84.Width = 1.604167!
        '
        'Label79
        '
        Me.Label79.Height = 0.1979167!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 4.437483!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label79.Tag = "Spanish=2"
        Me.Label79.Text = "Prior Charges:"
        Me.Label79.Top = 0!
        Me.Label79.Width = 1.583333!
        '
        'Label78
        '
        Me.Label78.Height = 0.1979167!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 4.437483!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label78.Tag = "Spanish=2"
        Me.Label78.Text = "Current Charges:"
        Me.Label78.Top = 0.25!
        Me.Label78.Width = 1.583333!
        '
        'Label77
        '
        Me.Label77.Height = 0.2083333!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 4.437483!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label77.Tag = "Spanish=2"
        Me.Label77.Text = "Total Amount Due:"
        Me.Label77.Top = 0.5!
        Me.Label77.Width = 1.583333!
        '
        'txtFinalPriorCharges
        '
        Me.txtFinalPriorCharges.DataField = "PriorCharges"
        Me.txtFinalPriorCharges.Height = 0.2083333!
        Me.txtFinalPriorCharges.Left = 6.020817!
        Me.txtFinalPriorCharges.Name = "txtFinalPriorCharges"
        Me.txtFinalPriorCharges.OutputFormat = resources.GetString("txtFinalPriorCharges.OutputFormat")
        Me.txtFinalPriorCharges.Style = "color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtFinalPriorCharges.Tag = "Spanish=3"
        Me.txtFinalPriorCharges.Text = "PriorCharges"
        Me.txtFinalPriorCharges.Top = 0!
        Me.txtFinalPriorCharges.Width = 1.416667!
        '
        'Label154
        '
        Me.Label154.Height = 0.1979167!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 4.437483!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label154.Tag = "Spanish=1"
        Me.Label154.Text = "Cargos Anteriores:"
        Me.Label154.Top = 0!
        Me.Label154.Width = 1.583333!
        '
        'txtFinalTotalDue
        '
        Me.txtFinalTotalDue.Height = 0.2083333!
        Me.txtFinalTotalDue.Left = 6.020817!
        Me.txtFinalTotalDue.Name = "txtFinalTotalDue"
        Me.txtFinalTotalDue.OutputFormat = resources.GetString("txtFinalTotalDue.OutputFormat")
        Me.txtFinalTotalDue.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; " &
    "ddo-char-set: 1"
        Me.txtFinalTotalDue.Tag = "Spanish=3"
        Me.txtFinalTotalDue.Text = Nothing
        Me.txtFinalTotalDue.Top = 0.5!
        Me.txtFinalTotalDue.Width = 1.416667!
        '
        'lblAmountDue
        '
        Me.lblAmountDue.Height = 0.2083333!
        Me.lblAmountDue.HyperLink = Nothing
        Me.lblAmountDue.Left = 4.437483!
        Me.lblAmountDue.Name = "lblAmountDue"
        Me.lblAmountDue.Style = "color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.lblAmountDue.Tag = "Spanish=1"
        Me.lblAmountDue.Text = "Cantidad a Pagar:"
        Me.lblAmountDue.Top = 0.5!
        Me.lblAmountDue.Width = 1.583333!
        '
        'txtFinalCurrentCharges
        '
        Me.txtFinalCurrentCharges.DataField = "CurrentCharges"
        Me.txtFinalCurrentCharges.Height = 0.2083333!
        Me.txtFinalCurrentCharges.Left = 6.020817!
        Me.txtFinalCurrentCharges.Name = "txtFinalCurrentCharges"
        Me.txtFinalCurrentCharges.OutputFormat = resources.GetString("txtFinalCurrentCharges.OutputFormat")
        Me.txtFinalCurrentCharges.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; " &
    "ddo-char-set: 1"
        Me.txtFinalCurrentCharges.SummaryGroup = "FamilyIDHeader"
        Me.txtFinalCurrentCharges.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtFinalCurrentCharges.Tag = "Spanish=3"
        Me.txtFinalCurrentCharges.Text = Nothing
        Me.txtFinalCurrentCharges.Top = 0.25!
        Me.txtFinalCurrentCharges.Width = 1.416667!
        '
        'Label127
        '
        Me.Label127.Height = 0.1979167!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 4.437483!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.Label127.Tag = "Spanish=1"
        Me.Label127.Text = "Cargos Actuales:"
        Me.Label127.Top = 0.25!
        Me.Label127.Width = 1.583333!
        '
        'lblPPAmountSpanish
        '
        Me.lblPPAmountSpanish.DataField = "Spanish=1"
        Me.lblPPAmountSpanish.Height = 0.2291667!
        Me.lblPPAmountSpanish.HyperLink = Nothing
        Me.lblPPAmountSpanish.Left = 4.10415!
        Me.lblPPAmountSpanish.Name = "lblPPAmountSpanish"
        Me.lblPPAmountSpanish.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.lblPPAmountSpanish.Tag = ""
        Me.lblPPAmountSpanish.Text = "Cantidad de Plan de Pagos:"
        Me.lblPPAmountSpanish.Top = 1.614583!
        Me.lblPPAmountSpanish.Visible = False
        Me.lblPPAmountSpanish.Width = 1.854167!
        '
        'lblPPAmount
        '
        Me.lblPPAmount.Height = 0.2083333!
        Me.lblPPAmount.HyperLink = Nothing
        Me.lblPPAmount.Left = 4.35415!
        Me.lblPPAmount.Name = "lblPPAmount"
        Me.lblPPAmount.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.lblPPAmount.Tag = "Spanish=2"
        Me.lblPPAmount.Text = "Payment Plan Amount:"
        Me.lblPPAmount.Top = 1.635417!
        Me.lblPPAmount.Visible = False
        Me.lblPPAmount.Width = 1.604167!
        '
        'Line67
        '
        Me.Line67.Height = 0!
        Me.Line67.Left = 5.968733!
        Me.Line67.LineWeight = 2!
        Me.Line67.Name = "Line67"
        Me.Line67.Tag = ""
        Me.Line67.Top = 2.041667!
        Me.Line67.Width = 1.416667!
        Me.Line67.X1 = 5.968733!
        Me.Line67.X2 = 7.3854!
        Me.Line67.Y1 = 2.041667!
        Me.Line67.Y2 = 2.041667!
        '
        'Line129
        '
        Me.Line129.Height = 0!
        Me.Line129.Left = 0.0208168!
        Me.Line129.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line129.LineWeight = 0!
        Me.Line129.Name = "Line129"
        Me.Line129.Tag = ""
        Me.Line129.Top = 1.416667!
        Me.Line129.Width = 7.5!
        Me.Line129.X1 = 0.0208168!
        Me.Line129.X2 = 7.520817!
        Me.Line129.Y1 = 1.416667!
        Me.Line129.Y2 = 1.416667!
        '
        'txtAgencyNameF
        '
        Me.txtAgencyNameF.DataField = "AgencyName"
        Me.txtAgencyNameF.Height = 0.1666667!
        Me.txtAgencyNameF.Left = 4.72915!
        Me.txtAgencyNameF.Name = "txtAgencyNameF"
        Me.txtAgencyNameF.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap"
        Me.txtAgencyNameF.Tag = "Source=AgencyName;Spanish=3"
        Me.txtAgencyNameF.Text = "AgencyName"
        Me.txtAgencyNameF.Top = 2.458333!
        Me.txtAgencyNameF.Width = 2.75!
        '
        'txtAgencyAddressF
        '
        Me.txtAgencyAddressF.DataField = "AgencyAddress"
        Me.txtAgencyAddressF.Height = 0.1666667!
        Me.txtAgencyAddressF.Left = 4.72915!
        Me.txtAgencyAddressF.Name = "txtAgencyAddressF"
        Me.txtAgencyAddressF.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap"
        Me.txtAgencyAddressF.Tag = "Source=AgencyAddress;Spanish=3"
        Me.txtAgencyAddressF.Text = "AgencyAddress"
        Me.txtAgencyAddressF.Top = 2.625!
        Me.txtAgencyAddressF.Width = 2.75!
        '
        'txtAgencyCityF
        '
        Me.txtAgencyCityF.DataField = "AgencyCityStZip"
        Me.txtAgencyCityF.Height = 0.1666667!
        Me.txtAgencyCityF.Left = 4.72915!
        Me.txtAgencyCityF.Name = "txtAgencyCityF"
        Me.txtAgencyCityF.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAgencyCityF.Tag = "Source=AgencyCityStateZip;Spanish=3"
        Me.txtAgencyCityF.Text = "AgencyCityStZip"
        Me.txtAgencyCityF.Top = 2.791667!
        Me.txtAgencyCityF.Width = 2.75!
        '
        'txtFamilynameF
        '
        Me.txtFamilynameF.DataField = "FamilyName"
        Me.txtFamilynameF.Height = 0.1666667!
        Me.txtFamilynameF.Left = 0.2708168!
        Me.txtFamilynameF.Name = "txtFamilynameF"
        Me.txtFamilynameF.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left;" &
    " white-space: nowrap"
        Me.txtFamilynameF.Tag = "Source=FamilyName;Spanish=3"
        Me.txtFamilynameF.Text = "FamilyName"
        Me.txtFamilynameF.Top = 2.25!
        Me.txtFamilynameF.Width = 2.458333!
        '
        'txtFamilyAddressF
        '
        Me.txtFamilyAddressF.DataField = "FamilyAddress"
        Me.txtFamilyAddressF.Height = 0.1666667!
        Me.txtFamilyAddressF.Left = 0.2708168!
        Me.txtFamilyAddressF.Name = "txtFamilyAddressF"
        Me.txtFamilyAddressF.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left;" &
    " white-space: nowrap"
        Me.txtFamilyAddressF.Tag = "Source=FamilyAddress;Spanish=3"
        Me.txtFamilyAddressF.Text = "FamilyAddress"
        Me.txtFamilyAddressF.Top = 2.416667!
        Me.txtFamilyAddressF.Width = 2.458333!
        '
        'txtFamilyCityF
        '
        Me.txtFamilyCityF.DataField = "FamilyCityStateZip"
        Me.txtFamilyCityF.Height = 0.1666667!
        Me.txtFamilyCityF.Left = 0.2708168!
        Me.txtFamilyCityF.Name = "txtFamilyCityF"
        Me.txtFamilyCityF.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtFamilyCityF.Tag = "Source=FamilyCityStateZip;Spanish=3"
        Me.txtFamilyCityF.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.txtFamilyCityF.Top = 2.583333!
        Me.txtFamilyCityF.Width = 2.458333!
        '
        'txtFamilyIdF
        '
        Me.txtFamilyIdF.DataField = "FamilyID"
        Me.txtFamilyIdF.Height = 0.1666667!
        Me.txtFamilyIdF.Left = 1.020817!
        Me.txtFamilyIdF.Name = "txtFamilyIdF"
        Me.txtFamilyIdF.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t"
        Me.txtFamilyIdF.Tag = "Source=FamilyID;Spanish=3"
        Me.txtFamilyIdF.Text = "FamilyID"
        Me.txtFamilyIdF.Top = 1.635417!
        Me.txtFamilyIdF.Width = 0.7083333!
        '
        'Label137
        '
        Me.Label137.Height = 0.15625!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 0.1458168!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label137.Tag = "Spanish=1"
        Me.Label137.Text = "ID Familiar:"
        Me.Label137.Top = 1.635417!
        Me.Label137.Width = 0.8333333!
        '
        'txtPPDueDate
        '
        Me.txtPPDueDate.DataField = "PaymentPlanDate"
        Me.txtPPDueDate.Height = 0.2083333!
        Me.txtPPDueDate.Left = 3.35415!
        Me.txtPPDueDate.Name = "txtPPDueDate"
        Me.txtPPDueDate.OutputFormat = resources.GetString("txtPPDueDate.OutputFormat")
        Me.txtPPDueDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtPPDueDate.Tag = ""
        Me.txtPPDueDate.Text = "PaymentPlanDate"
        Me.txtPPDueDate.Top = 1.635417!
        Me.txtPPDueDate.Width = 0.75!
        '
        'lblPPDueBySpanish
        '
        Me.lblPPDueBySpanish.Height = 0.34375!
        Me.lblPPDueBySpanish.HyperLink = Nothing
        Me.lblPPDueBySpanish.Left = 1.896!
        Me.lblPPDueBySpanish.Name = "lblPPDueBySpanish"
        Me.lblPPDueBySpanish.Style = "color: Black; font-weight: normal; text-align: right"
        Me.lblPPDueBySpanish.Tag = "Spanish=1"
        Me.lblPPDueBySpanish.Text = "Fecha de Vencimiento de Plan de Pagos:"
        Me.lblPPDueBySpanish.Top = 1.458!
        Me.lblPPDueBySpanish.Width = 1.458333!
        '
        'txtProgramIDF
        '
        Me.txtProgramIDF.DataField = "ProgramID"
        Me.txtProgramIDF.Height = 0.1666667!
        Me.txtProgramIDF.Left = 1.020817!
        Me.txtProgramIDF.Name = "txtProgramIDF"
        Me.txtProgramIDF.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t"
        Me.txtProgramIDF.Tag = "Spanish=3"
        Me.txtProgramIDF.Text = "ProgramID"
        Me.txtProgramIDF.Top = 1.802083!
        Me.txtProgramIDF.Width = 0.7083333!
        '
        'Label141
        '
        Me.Label141.Height = 0.15625!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 0.1458168!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label141.Tag = "Spanish=1"
        Me.Label141.Text = "ID de Programa:"
        Me.Label141.Top = 1.802083!
        Me.Label141.Width = 0.8333333!
        '
        'lblPPAmountLine
        '
        Me.lblPPAmountLine.Height = 0!
        Me.lblPPAmountLine.Left = 5.968733!
        Me.lblPPAmountLine.LineWeight = 2!
        Me.lblPPAmountLine.Name = "lblPPAmountLine"
        Me.lblPPAmountLine.Tag = ""
        Me.lblPPAmountLine.Top = 1.84375!
        Me.lblPPAmountLine.Width = 1.416667!
        Me.lblPPAmountLine.X1 = 5.968733!
        Me.lblPPAmountLine.X2 = 7.3854!
        Me.lblPPAmountLine.Y1 = 1.84375!
        Me.lblPPAmountLine.Y2 = 1.84375!
        '
        'txtBalanceDueDate_DorreRix
        '
        Me.txtBalanceDueDate_DorreRix.Height = 0.2083333!
        Me.txtBalanceDueDate_DorreRix.Left = 3.35415!
        Me.txtBalanceDueDate_DorreRix.Name = "txtBalanceDueDate_DorreRix"
        Me.txtBalanceDueDate_DorreRix.OutputFormat = resources.GetString("txtBalanceDueDate_DorreRix.OutputFormat")
        Me.txtBalanceDueDate_DorreRix.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtBalanceDueDate_DorreRix.Tag = "Spanish=3"
        Me.txtBalanceDueDate_DorreRix.Text = Nothing
        Me.txtBalanceDueDate_DorreRix.Top = 1.84375!
        Me.txtBalanceDueDate_DorreRix.Width = 0.75!
        '
        'lblBalanceDueBy
        '
        Me.lblBalanceDueBy.Height = 0.2083333!
        Me.lblBalanceDueBy.HyperLink = Nothing
        Me.lblBalanceDueBy.Left = 1.895817!
        Me.lblBalanceDueBy.Name = "lblBalanceDueBy"
        Me.lblBalanceDueBy.Style = "color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.lblBalanceDueBy.Tag = "Spanish=1"
        Me.lblBalanceDueBy.Text = "Fecha de Vencimiento:"
        Me.lblBalanceDueBy.Top = 1.84375!
        Me.lblBalanceDueBy.Width = 1.458333!
        '
        'txtBalanceDueDate
        '
        Me.txtBalanceDueDate.DataField = "StatementStop"
        Me.txtBalanceDueDate.Height = 0.2083333!
        Me.txtBalanceDueDate.Left = 3.354!
        Me.txtBalanceDueDate.Name = "txtBalanceDueDate"
        Me.txtBalanceDueDate.OutputFormat = resources.GetString("txtBalanceDueDate.OutputFormat")
        Me.txtBalanceDueDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtBalanceDueDate.Tag = "Spanish=4"
        Me.txtBalanceDueDate.Text = "StatementStop"
        Me.txtBalanceDueDate.Top = 1.844!
        Me.txtBalanceDueDate.Visible = False
        Me.txtBalanceDueDate.Width = 0.9166667!
        '
        'Label80
        '
        Me.Label80.Height = 0.15625!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 0.2708168!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label80.Tag = "Spanish=2"
        Me.Label80.Text = "Family ID:"
        Me.Label80.Top = 1.635417!
        Me.Label80.Width = 0.7083333!
        '
        'Label81
        '
        Me.Label81.Height = 0.15625!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 0.2708168!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label81.Tag = "Spanish=2"
        Me.Label81.Text = "Program ID:"
        Me.Label81.Top = 1.802083!
        Me.Label81.Width = 0.7083333!
        '
        'lblPPlanDueBy
        '
        Me.lblPPlanDueBy.Height = 0.1979167!
        Me.lblPPlanDueBy.HyperLink = Nothing
        Me.lblPPlanDueBy.Left = 1.896!
        Me.lblPPlanDueBy.Name = "lblPPlanDueBy"
        Me.lblPPlanDueBy.Style = "color: Black; font-weight: normal; text-align: right"
        Me.lblPPlanDueBy.Tag = "Spanish=2"
        Me.lblPPlanDueBy.Text = "Payment Plan Due By:"
        Me.lblPPlanDueBy.Top = 1.635417!
        Me.lblPPlanDueBy.Width = 1.45815!
        '
        'Label83
        '
        Me.Label83.Height = 0.2083333!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 2.22915!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label83.Tag = "Spanish=2"
        Me.Label83.Text = "Balance Due By:"
        Me.Label83.Top = 1.84375!
        Me.Label83.Width = 1.125!
        '
        'FamilyFeeStatementReport_NorreZa
        '
        Me.MasterReport = False
        Me.Culture = New System.Globalization.CultureInfo("en-US")
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyFeeStatement_PelraRex]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.hdrPageHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.fid)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PPlan)
        Me.Sections.Add(Me.groupFooterFamilyID)
        Me.Sections.Add(Me.ftrPageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatementPeriodEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatementPeriodSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStatementHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.lblPPVerbage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPlanSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpanish_PPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorCharges_PPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCharges_PPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.chkSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEnclosed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalPriorCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalTotalDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAmountDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalCurrentCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPAmountSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyNameF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddressF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilynameF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyAddressF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCityF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyIdF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPPDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPDueBySpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramIDF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBalanceDueDate_DorreRix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBalanceDueBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBalanceDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPlanDueBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class

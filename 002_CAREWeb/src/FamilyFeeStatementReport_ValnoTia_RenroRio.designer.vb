Partial Class FamilyFeeStatementReport_ValnoTia_RenroRio
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyFeeStatementReport_ValnoTia_RenroRio))
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStatementPeriod = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityStZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStubPaymentsSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStubPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStubAdjustmentsSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStubCurrentChargesSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPageHeaderFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFTDV = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStubFamID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Text76 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDetailBalance = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDetailBalanceDetail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.FamilyHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPaymentPlanDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line45 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilynameF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyAddressF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyCityF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PPLan = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblPPVerbage = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPPlan = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPriorCharges_PPlan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCharges_PPlan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt222 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAgencyNameStub = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddressStub = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityStZipStub = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamIDStub = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPPDueDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPPDueDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgramNameStub = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPPAmount = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPPAmountLine = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtBalanceDueDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFinalTotalDue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblAmountDue = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFinalCurrentCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFinalPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyNameStub = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyAddressStub = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCityStateZipStub = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCommentStub = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPayments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAdjustments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDivisionStub = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAmountDue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line129 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityStZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStubPaymentsSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStubPriorCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStubAdjustmentsSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStubCurrentChargesSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageHeaderFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFTDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStubFamID, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Text76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetailBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetailBalanceDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentPlanDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilynameF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyAddressF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCityF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPVerbage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorCharges_PPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCharges_PPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyNameStub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddressStub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityStZipStub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamIDStub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPPDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramNameStub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBalanceDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalTotalDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAmountDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalCurrentCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalPriorCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyNameStub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyAddressStub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCityStateZipStub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCommentStub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdjustments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDivisionStub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAmountDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label73, Me.txtStartDate, Me.txtStopDate, Me.Text5, Me.Label6, Me.txtStatementPeriod, Me.txtAgencyName, Me.txtAgencyAddress, Me.txtAgencyCityStZip, Me.txtAgencyPhone, Me.Label43, Me.txtStubPaymentsSum, Me.txtStubPriorCharges, Me.txtStubAdjustmentsSum, Me.txtStubCurrentChargesSum, Me.txtPageHeaderFamilyID, Me.txtFTDV, Me.txtStubFamID})
        Me.PageHeader1.Height = 1.0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Label73
        '
        Me.Label73.Height = 0.4166667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.0!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Navy; font-family: Times New Roman; font-size: 24pt; font-style: italic; f" &
    "ont-weight: bold; text-align: center"
        Me.Label73.Tag = ""
        Me.Label73.Text = "Family Fee Statement"
        Me.Label73.Top = 0.0!
        Me.Label73.Width = 7.385417!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StatementStart"
        Me.txtStartDate.Height = 0.1666667!
        Me.txtStartDate.Left = 0.4166667!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Style = "background-color: #00CCFF; color: Black; font-family: Times New Roman; font-weig" &
    "ht: bold; text-align: center"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StatementStart"
        Me.txtStartDate.Top = 0.08333334!
        Me.txtStartDate.Visible = False
        Me.txtStartDate.Width = 0.5833333!
        '
        'txtStopDate
        '
        Me.txtStopDate.Height = 0.1666667!
        Me.txtStopDate.Left = 1.208333!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.Style = "background-color: #00CCFF; color: Black; font-family: Times New Roman; font-weig" &
    "ht: bold; text-align: center"
        Me.txtStopDate.Tag = ""
        Me.txtStopDate.Text = "=[Forms]!frmFamilyFeeHistory!txtStopDate"
        Me.txtStopDate.Top = 0.375!
        Me.txtStopDate.Visible = False
        Me.txtStopDate.Width = 0.5833333!
        '
        'Text5
        '
        Me.Text5.DataField = "Date"
        Me.Text5.Height = 0.1666667!
        Me.Text5.Left = 6.666667!
        Me.Text5.Name = "Text5"
        Me.Text5.OutputFormat = resources.GetString("Text5.OutputFormat")
        Me.Text5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text5.Tag = ""
        Me.Text5.Text = "=Date()"
        Me.Text5.Top = 0.0!
        Me.Text5.Width = 0.7083333!
        '
        'Label6
        '
        Me.Label6.Height = 0.15625!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.666667!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Date Printed:"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 0.9583333!
        '
        'txtStatementPeriod
        '
        Me.txtStatementPeriod.DataField = "StatementPeriod"
        Me.txtStatementPeriod.Height = 0.2083333!
        Me.txtStatementPeriod.Left = 0.0!
        Me.txtStatementPeriod.Name = "txtStatementPeriod"
        Me.txtStatementPeriod.Style = "background-color: White; color: #333399; font-size: 12pt; font-style: italic; f" &
    "ont-weight: bold; text-align: center"
        Me.txtStatementPeriod.Tag = ""
        Me.txtStatementPeriod.Text = "=""From "" & [StatementStart] & "" To "" & [StatementStop]"
        Me.txtStatementPeriod.Top = 0.4166667!
        Me.txtStatementPeriod.Width = 7.395833!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1666667!
        Me.txtAgencyName.Left = 0.04166668!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtAgencyName.Tag = "Source=AgencyName"
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.2916667!
        Me.txtAgencyName.Width = 1.958333!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyAddress"
        Me.txtAgencyAddress.Height = 0.1666667!
        Me.txtAgencyAddress.Left = 0.04166668!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtAgencyAddress.Tag = "Source=AgencyAddress"
        Me.txtAgencyAddress.Text = "AgencyAddress"
        Me.txtAgencyAddress.Top = 0.4583333!
        Me.txtAgencyAddress.Width = 1.458333!
        '
        'txtAgencyCityStZip
        '
        Me.txtAgencyCityStZip.DataField = "AgencyCityStZip"
        Me.txtAgencyCityStZip.Height = 0.1666667!
        Me.txtAgencyCityStZip.Left = 0.04166668!
        Me.txtAgencyCityStZip.Name = "txtAgencyCityStZip"
        Me.txtAgencyCityStZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtAgencyCityStZip.Tag = "Source=AgencyCityStateZip"
        Me.txtAgencyCityStZip.Text = "AgencyCityStZip"
        Me.txtAgencyCityStZip.Top = 0.625!
        Me.txtAgencyCityStZip.Width = 1.958333!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1666667!
        Me.txtAgencyPhone.Left = 0.04166668!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtAgencyPhone.Tag = "Source=AgencyPhone"
        Me.txtAgencyPhone.Text = "AgencyPhone"
        Me.txtAgencyPhone.Top = 0.7916667!
        Me.txtAgencyPhone.Width = 1.958333!
        '
        'Label43
        '
        Me.Label43.Height = 0.2083333!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.04166668!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = "Agency Information"
        Me.Label43.Top = 0.08333334!
        Me.Label43.Width = 1.322917!
        '
        'txtStubPaymentsSum
        '
        Me.txtStubPaymentsSum.DataField = "Payments"
        Me.txtStubPaymentsSum.Height = 0.2!
        Me.txtStubPaymentsSum.Left = 6.083!
        Me.txtStubPaymentsSum.Name = "txtStubPaymentsSum"
        Me.txtStubPaymentsSum.Style = "background-color: DarkRed"
        Me.txtStubPaymentsSum.Text = "txtStubPaymentsSum"
        Me.txtStubPaymentsSum.Top = 0.702!
        Me.txtStubPaymentsSum.Visible = False
        Me.txtStubPaymentsSum.Width = 1.0!
        '
        'txtStubPriorCharges
        '
        Me.txtStubPriorCharges.DataField = "PriorCharges"
        Me.txtStubPriorCharges.Height = 0.2!
        Me.txtStubPriorCharges.Left = 4.156!
        Me.txtStubPriorCharges.Name = "txtStubPriorCharges"
        Me.txtStubPriorCharges.Style = "background-color: DarkRed"
        Me.txtStubPriorCharges.Text = "txtStubPriorCharges"
        Me.txtStubPriorCharges.Top = 0.702!
        Me.txtStubPriorCharges.Visible = False
        Me.txtStubPriorCharges.Width = 1.0!
        '
        'txtStubAdjustmentsSum
        '
        Me.txtStubAdjustmentsSum.DataField = "Adjustments"
        Me.txtStubAdjustmentsSum.Height = 0.2!
        Me.txtStubAdjustmentsSum.Left = 3.156!
        Me.txtStubAdjustmentsSum.Name = "txtStubAdjustmentsSum"
        Me.txtStubAdjustmentsSum.Style = "background-color: DarkRed"
        Me.txtStubAdjustmentsSum.Text = "txtStubAdjustmentsSum"
        Me.txtStubAdjustmentsSum.Top = 0.702!
        Me.txtStubAdjustmentsSum.Visible = False
        Me.txtStubAdjustmentsSum.Width = 1.0!
        '
        'txtStubCurrentChargesSum
        '
        Me.txtStubCurrentChargesSum.DataField = "CurrentCharges"
        Me.txtStubCurrentChargesSum.Height = 0.2!
        Me.txtStubCurrentChargesSum.Left = 3.218766!
        Me.txtStubCurrentChargesSum.Name = "txtStubCurrentChargesSum"
        Me.txtStubCurrentChargesSum.Style = "background-color: DarkRed"
        Me.txtStubCurrentChargesSum.Text = "txtStubCurrentChargesSum"
        Me.txtStubCurrentChargesSum.Top = 0.4!
        Me.txtStubCurrentChargesSum.Visible = False
        Me.txtStubCurrentChargesSum.Width = 1.0!
        '
        'txtPageHeaderFamilyID
        '
        Me.txtPageHeaderFamilyID.DataField = "FamilyID"
        Me.txtPageHeaderFamilyID.Height = 0.2!
        Me.txtPageHeaderFamilyID.Left = 3.26!
        Me.txtPageHeaderFamilyID.Name = "txtPageHeaderFamilyID"
        Me.txtPageHeaderFamilyID.Style = "background-color: DarkRed"
        Me.txtPageHeaderFamilyID.Text = "TextBox10"
        Me.txtPageHeaderFamilyID.Top = 0.175!
        Me.txtPageHeaderFamilyID.Visible = False
        Me.txtPageHeaderFamilyID.Width = 1.0!
        '
        'txtFTDV
        '
        Me.txtFTDV.DataField = "FinalTotalDue"
        Me.txtFTDV.Height = 0.2!
        Me.txtFTDV.Left = 2.344!
        Me.txtFTDV.Name = "txtFTDV"
        Me.txtFTDV.Style = "background-color: DarkRed"
        Me.txtFTDV.Text = "TextBox10"
        Me.txtFTDV.Top = 0.342!
        Me.txtFTDV.Visible = False
        Me.txtFTDV.Width = 1.0!
        '
        'txtStubFamID
        '
        Me.txtStubFamID.DataField = "FamilyID"
        Me.txtStubFamID.Height = 0.2!
        Me.txtStubFamID.Left = 5.458!
        Me.txtStubFamID.Name = "txtStubFamID"
        Me.txtStubFamID.Style = "background-color: DarkRed"
        Me.txtStubFamID.Text = "TextBox10"
        Me.txtStubFamID.Top = 0.25!
        Me.txtStubFamID.Visible = False
        Me.txtStubFamID.Width = 1.0!
        '
        'Detail1
        '
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtInvoiceID, Me.txtInvoiceDate, Me.txtDescription, Me.txtCharges, Me.txtCredit, Me.txtBalance, Me.txtPrior, Me.txtCurrent, Me.txtTotal, Me.txtFeeStartDate, Me.txtFeeStopDate, Me.Text76, Me.txtDetailBalance, Me.txtDetailBalanceDetail})
        Me.Detail1.Height = 0.3151667!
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
        Me.txtInvoiceID.Tag = ""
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
        Me.txtInvoiceDate.Tag = ""
        Me.txtInvoiceDate.Text = "InvoiceDateChar"
        Me.txtInvoiceDate.Top = 0.01041667!
        Me.txtInvoiceDate.Width = 0.625!
        '
        'txtDescription
        '
        Me.txtDescription.CanShrink = True
        Me.txtDescription.DataField = "Description"
        Me.txtDescription.Height = 0.2595834!
        Me.txtDescription.Left = 1.625!
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left; ddo-char-set: 1"
        Me.txtDescription.Tag = ""
        Me.txtDescription.Text = "Description"
        Me.txtDescription.Top = 0.01041667!
        Me.txtDescription.Width = 2.958!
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
        Me.txtCharges.Tag = ""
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
        Me.txtCredit.Tag = ""
        Me.txtCredit.Text = "Credit"
        Me.txtCredit.Top = 0.01041667!
        Me.txtCredit.Width = 0.9166667!
        '
        'txtBalance
        '
        Me.txtBalance.Height = 0.1979167!
        Me.txtBalance.Left = 6.5!
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.OutputFormat = resources.GetString("txtBalance.OutputFormat")
        Me.txtBalance.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right; ddo-char-set: 1"
        Me.txtBalance.Tag = ""
        Me.txtBalance.Text = "Balance"
        Me.txtBalance.Top = 0.01041667!
        Me.txtBalance.Width = 0.8958333!
        '
        'txtPrior
        '
        Me.txtPrior.DataField = "PriorCharges"
        Me.txtPrior.Height = 0.1979167!
        Me.txtPrior.Left = 2.125!
        Me.txtPrior.Name = "txtPrior"
        Me.txtPrior.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: left; ddo-char-set: 1"
        Me.txtPrior.Tag = ""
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
        Me.txtCurrent.Tag = ""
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
        Me.txtTotal.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.txtTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtTotal.Tag = ""
        Me.txtTotal.Text = "=Nz([Balance],0)"
        Me.txtTotal.Top = 0.01041667!
        Me.txtTotal.Visible = False
        Me.txtTotal.Width = 0.5416667!
        '
        'txtFeeStartDate
        '
        Me.txtFeeStartDate.DataField = "InvoiceDate"
        Me.txtFeeStartDate.Height = 0.1979167!
        Me.txtFeeStartDate.Left = 4.916667!
        Me.txtFeeStartDate.Name = "txtFeeStartDate"
        Me.txtFeeStartDate.Style = "background-color: #FF99CC; color: Black; font-family: Times New Roman; font-weig" &
    "ht: normal; text-align: left; ddo-char-set: 1"
        Me.txtFeeStartDate.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtFeeStartDate.Tag = ""
        Me.txtFeeStartDate.Text = "InvoiceDate"
        Me.txtFeeStartDate.Top = 0.01041667!
        Me.txtFeeStartDate.Visible = False
        Me.txtFeeStartDate.Width = 0.375!
        '
        'txtFeeStopDate
        '
        Me.txtFeeStopDate.DataField = "InvoiceDate"
        Me.txtFeeStopDate.Height = 0.1979167!
        Me.txtFeeStopDate.Left = 5.708333!
        Me.txtFeeStopDate.Name = "txtFeeStopDate"
        Me.txtFeeStopDate.Style = "background-color: #FF99CC; color: Black; font-family: Times New Roman; font-weig" &
    "ht: normal; text-align: left; ddo-char-set: 1"
        Me.txtFeeStopDate.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtFeeStopDate.Tag = ""
        Me.txtFeeStopDate.Text = "InvoiceDate"
        Me.txtFeeStopDate.Top = 0.01041667!
        Me.txtFeeStopDate.Visible = False
        Me.txtFeeStopDate.Width = 0.375!
        '
        'Text76
        '
        Me.Text76.DataField = "InvoiceID"
        Me.Text76.Height = 0.1979167!
        Me.Text76.Left = 0.0!
        Me.Text76.Name = "Text76"
        Me.Text76.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text76.Tag = ""
        Me.Text76.Text = "InvoiceID"
        Me.Text76.Top = 0.0!
        Me.Text76.Width = 0.8333333!
        '
        'txtDetailBalance
        '
        Me.txtDetailBalance.DataField = "Balance"
        Me.txtDetailBalance.Height = 0.08379148!
        Me.txtDetailBalance.Left = 6.458!
        Me.txtDetailBalance.Name = "txtDetailBalance"
        Me.txtDetailBalance.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.txtDetailBalance.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtDetailBalance.Tag = ""
        Me.txtDetailBalance.Text = "=Nz([Balance],0)"
        Me.txtDetailBalance.Top = 0.0!
        Me.txtDetailBalance.Visible = False
        Me.txtDetailBalance.Width = 0.5416667!
        '
        'txtDetailBalanceDetail
        '
        Me.txtDetailBalanceDetail.DataField = "Balance"
        Me.txtDetailBalanceDetail.Height = 0.127!
        Me.txtDetailBalanceDetail.Left = 3.781!
        Me.txtDetailBalanceDetail.Name = "txtDetailBalanceDetail"
        Me.txtDetailBalanceDetail.Style = "background-color: DarkRed"
        Me.txtDetailBalanceDetail.Text = "txtDetailBalance"
        Me.txtDetailBalanceDetail.Top = 0.071!
        Me.txtDetailBalanceDetail.Visible = False
        Me.txtDetailBalanceDetail.Width = 1.0!
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.0!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'FamilyHeader1
        '
        Me.FamilyHeader1.CanGrow = False
        Me.FamilyHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label22, Me.Label23, Me.Label25, Me.Label26, Me.Label27, Me.txtProgram, Me.Label30, Me.txtFamilyID, Me.Label35, Me.txtSpecialistName, Me.Label37, Me.txtPaymentPlanDate, Me.Line45, Me.txtPriorCharges, Me.Label28, Me.txtFamilynameF, Me.txtFamilyAddressF, Me.txtFamilyCityF})
        Me.FamilyHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.FamilyHeader1.Height = 2.78125!
        Me.FamilyHeader1.KeepTogether = True
        Me.FamilyHeader1.Name = "FamilyHeader1"
        '
        'Label22
        '
        Me.Label22.Height = 0.2291667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.875!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Date"
        Me.Label22.Top = 2.458333!
        Me.Label22.Width = 0.6666667!
        '
        'Label23
        '
        Me.Label23.Height = 0.2291667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.0!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Invoice #"
        Me.Label23.Top = 2.458333!
        Me.Label23.Width = 0.6979167!
        '
        'Label25
        '
        Me.Label25.Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 1.625!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Description"
        Me.Label25.Top = 2.458333!
        Me.Label25.Width = 2.708333!
        '
        'Label26
        '
        Me.Label26.Height = 0.2083333!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 6.458333!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: right"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Balance"
        Me.Label26.Top = 2.458333!
        Me.Label26.Width = 0.9166667!
        '
        'Label27
        '
        Me.Label27.Height = 0.2290002!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 4.375!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: right"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Charges"
        Me.Label27.Top = 2.438!
        Me.Label27.Width = 0.9166667!
        '
        'txtProgram
        '
        Me.txtProgram.DataField = "ProgramName"
        Me.txtProgram.Height = 0.1666667!
        Me.txtProgram.Left = 6.291667!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.txtProgram.Tag = "Source=ProgramID"
        Me.txtProgram.Text = "ProgramName"
        Me.txtProgram.Top = 0.2916667!
        Me.txtProgram.Width = 1.083333!
        '
        'Label30
        '
        Me.Label30.Height = 0.1666667!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 5.6875!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Program:"
        Me.Label30.Top = 0.2916667!
        Me.Label30.Width = 0.6041667!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 6.291667!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtFamilyID.Tag = "Source=familyID"
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.08333334!
        Me.txtFamilyID.Width = 0.8125!
        '
        'Label35
        '
        Me.Label35.Height = 0.1666667!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 5.6875!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Family ID:"
        Me.Label35.Top = 0.08333334!
        Me.Label35.Width = 0.6041667!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.DataField = "SpecialistName"
        Me.txtSpecialistName.Height = 0.1666667!
        Me.txtSpecialistName.Left = 0.04166668!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtSpecialistName.Tag = "Source=SpecialistName"
        Me.txtSpecialistName.Text = "SpecialistName"
        Me.txtSpecialistName.Top = 1.958333!
        Me.txtSpecialistName.Width = 1.916667!
        '
        'Label37
        '
        Me.Label37.Height = 0.2083333!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.04166668!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Family Specialist"
        Me.Label37.Top = 1.75!
        Me.Label37.Width = 1.25!
        '
        'txtPaymentPlanDate
        '
        Me.txtPaymentPlanDate.DataField = "PaymentPlanDate"
        Me.txtPaymentPlanDate.Height = 0.2083333!
        Me.txtPaymentPlanDate.Left = 2.916667!
        Me.txtPaymentPlanDate.Name = "txtPaymentPlanDate"
        Me.txtPaymentPlanDate.Style = "background-color: #FFCC99; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.txtPaymentPlanDate.Tag = "Source=PaymentPlanDate"
        Me.txtPaymentPlanDate.Text = "PaymentPlanDate"
        Me.txtPaymentPlanDate.Top = 0.6666667!
        Me.txtPaymentPlanDate.Visible = False
        Me.txtPaymentPlanDate.Width = 0.7083333!
        '
        'Line45
        '
        Me.Line45.Height = 0.0!
        Me.Line45.Left = 0.0!
        Me.Line45.LineWeight = 0.0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 2.687!
        Me.Line45.Width = 7.395833!
        Me.Line45.X1 = 0.0!
        Me.Line45.X2 = 7.395833!
        Me.Line45.Y1 = 2.687!
        Me.Line45.Y2 = 2.687!
        '
        'txtPriorCharges
        '
        Me.txtPriorCharges.DataField = "PriorCharges"
        Me.txtPriorCharges.Height = 0.1979167!
        Me.txtPriorCharges.Left = 2.375!
        Me.txtPriorCharges.Name = "txtPriorCharges"
        Me.txtPriorCharges.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right; ddo-char-set: 1"
        Me.txtPriorCharges.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtPriorCharges.Tag = ""
        Me.txtPriorCharges.Text = "PriorCharges"
        Me.txtPriorCharges.Top = 0.625!
        Me.txtPriorCharges.Visible = False
        Me.txtPriorCharges.Width = 0.3333333!
        '
        'Label28
        '
        Me.Label28.Height = 0.2083333!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 5.458333!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: right"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Credits"
        Me.Label28.Top = 2.458333!
        Me.Label28.Width = 0.9166667!
        '
        'txtFamilynameF
        '
        Me.txtFamilynameF.DataField = "FamilyName"
        Me.txtFamilynameF.Height = 0.1666667!
        Me.txtFamilynameF.Left = 0.04166668!
        Me.txtFamilynameF.Name = "txtFamilynameF"
        Me.txtFamilynameF.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left;" &
    " white-space: nowrap"
        Me.txtFamilynameF.Tag = "Source=FamilyName"
        Me.txtFamilynameF.Text = "FamilyName"
        Me.txtFamilynameF.Top = 0.9270833!
        Me.txtFamilynameF.Width = 5.291667!
        '
        'txtFamilyAddressF
        '
        Me.txtFamilyAddressF.DataField = "FamilyAddress"
        Me.txtFamilyAddressF.Height = 0.1666667!
        Me.txtFamilyAddressF.Left = 0.04166668!
        Me.txtFamilyAddressF.Name = "txtFamilyAddressF"
        Me.txtFamilyAddressF.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtFamilyAddressF.Tag = "Source=FamilyAddress"
        Me.txtFamilyAddressF.Text = "FamilyAddress"
        Me.txtFamilyAddressF.Top = 1.09375!
        Me.txtFamilyAddressF.Width = 5.291667!
        '
        'txtFamilyCityF
        '
        Me.txtFamilyCityF.DataField = "FamilyCityStateZip"
        Me.txtFamilyCityF.Height = 0.1666667!
        Me.txtFamilyCityF.Left = 0.04166668!
        Me.txtFamilyCityF.Name = "txtFamilyCityF"
        Me.txtFamilyCityF.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtFamilyCityF.Tag = "Source=FamilyCityStateZip"
        Me.txtFamilyCityF.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.txtFamilyCityF.Top = 1.260417!
        Me.txtFamilyCityF.Width = 5.291667!
        '
        'PPLan
        '
        Me.PPLan.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblPPVerbage, Me.lblPPlan, Me.txtPriorCharges_PPlan, Me.txtCharges_PPlan})
        Me.PPLan.Height = 0.5!
        Me.PPLan.KeepTogether = True
        Me.PPLan.Name = "PPLan"
        '
        'lblPPVerbage
        '
        Me.lblPPVerbage.Height = 0.2083333!
        Me.lblPPVerbage.Left = 0.0!
        Me.lblPPVerbage.Name = "lblPPVerbage"
        Me.lblPPVerbage.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.lblPPVerbage.Tag = ""
        Me.lblPPVerbage.Text = Nothing
        Me.lblPPVerbage.Top = 0.25!
        Me.lblPPVerbage.Width = 7.395833!
        '
        'lblPPlan
        '
        Me.lblPPlan.Height = 0.2083333!
        Me.lblPPlan.HyperLink = Nothing
        Me.lblPPlan.Left = 0.0!
        Me.lblPPlan.Name = "lblPPlan"
        Me.lblPPlan.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.lblPPlan.Tag = ""
        Me.lblPPlan.Text = "Payment Plan"
        Me.lblPPlan.Top = 0.0!
        Me.lblPPlan.Width = 0.9375!
        '
        'txtPriorCharges_PPlan
        '
        Me.txtPriorCharges_PPlan.DataField = "PriorCharges"
        Me.txtPriorCharges_PPlan.DistinctField = ""
        Me.txtPriorCharges_PPlan.Height = 0.1979167!
        Me.txtPriorCharges_PPlan.Left = 2.989933!
        Me.txtPriorCharges_PPlan.Name = "txtPriorCharges_PPlan"
        Me.txtPriorCharges_PPlan.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left; ddo-char-set: 1"
        Me.txtPriorCharges_PPlan.SummaryGroup = ""
        Me.txtPriorCharges_PPlan.Tag = ""
        Me.txtPriorCharges_PPlan.Text = "PriorCharges"
        Me.txtPriorCharges_PPlan.Top = 0.1520416!
        Me.txtPriorCharges_PPlan.Visible = False
        Me.txtPriorCharges_PPlan.Width = 0.5416667!
        '
        'txtCharges_PPlan
        '
        Me.txtCharges_PPlan.DataField = "Charges"
        Me.txtCharges_PPlan.DistinctField = ""
        Me.txtCharges_PPlan.Height = 0.1979167!
        Me.txtCharges_PPlan.Left = 3.905933!
        Me.txtCharges_PPlan.Name = "txtCharges_PPlan"
        Me.txtCharges_PPlan.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left; ddo-char-set: 1"
        Me.txtCharges_PPlan.SummaryGroup = ""
        Me.txtCharges_PPlan.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCharges_PPlan.Tag = ""
        Me.txtCharges_PPlan.Text = "=IIf([InvoiceDate]>=[txtStartDate],[Balance],0)"
        Me.txtCharges_PPlan.Top = 0.1500416!
        Me.txtCharges_PPlan.Visible = False
        Me.txtCharges_PPlan.Width = 0.5416667!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.DataField = "FamilyID"
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox5, Me.Shape2, Me.Label5, Me.Line2, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.txt10, Me.Label8, Me.TextBox11, Me.Label12, Me.TextBox16, Me.Label19, Me.Label20, Me.Line4, Me.TextBox17, Me.Label21, Me.TextBox18, Me.Label24, Me.TextBox20, Me.Label29, Me.TextBox21, Me.Label31, Me.txt222, Me.TextBox23, Me.TextBox24, Me.Label32, Me.TextBox25, Me.Label33, Me.TextBox26, Me.Label34, Me.Label36, Me.Label38, Me.Line5, Me.TextBox27, Me.Label39, Me.Label40, Me.txt28, Me.TextBox4, Me.Shape1, Me.Label1, Me.Line1, Me.txtAgencyNameStub, Me.txtAgencyAddressStub, Me.txtAgencyCityStZipStub, Me.txtFamIDStub, Me.Label2, Me.txtPPDueDate, Me.lblPPDueDate, Me.txtProgramNameStub, Me.Label4, Me.lblPPAmount, Me.lblPPAmountLine, Me.txtBalanceDueDate, Me.Label7, Me.txtFinalTotalDue, Me.lblAmountDue, Me.txtFinalCurrentCharges, Me.Label9, Me.txtFinalPriorCharges, Me.Label10, Me.txtFamilyNameStub, Me.txtFamilyAddressStub, Me.txtCityStateZipStub, Me.txtCommentStub, Me.Label11, Me.txtPayments, Me.Label13, Me.txtAdjustments, Me.Label14, Me.Label15, Me.Label16, Me.Line3, Me.txtDivisionStub, Me.Label17, Me.Label18, Me.txtAmountDue, Me.Line129, Me.TextBox2})
        Me.GroupFooter1.Height = 3.083333!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PrintAtBottom = True
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "Comments"
        Me.TextBox5.Height = 0.6145833!
        Me.TextBox5.Left = 0.0204332!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox5.Tag = "Spanish=3"
        Me.TextBox5.Text = "=[FamilyFeeStatementChildrenString] & Chr$(13) & Chr$(10) & [Forms]![frptFamilyFe" &
    "eStatement]![txtComments]"
        Me.TextBox5.Top = 0.7291667!
        Me.TextBox5.Visible = False
        Me.TextBox5.Width = 4.333333!
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.White
        Me.Shape2.Height = 3.083333!
        Me.Shape2.Left = 0.0104332!
        Me.Shape2.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Solid
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 0.0!
        Me.Shape2.Visible = False
        Me.Shape2.Width = 7.416667!
        '
        'Label5
        '
        Me.Label5.Height = 0.2083333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.343767!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Total Amount Enclosed:"
        Me.Label5.Top = 2.083333!
        Me.Label5.Visible = False
        Me.Label5.Width = 1.604167!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 5.95835!
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 2.291667!
        Me.Line2.Visible = False
        Me.Line2.Width = 1.416667!
        Me.Line2.X1 = 5.95835!
        Me.Line2.X2 = 7.375017!
        Me.Line2.Y1 = 2.291667!
        Me.Line2.Y2 = 2.291667!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "AgencyName"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 4.718767!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap"
        Me.TextBox7.Tag = "Source=AgencyName"
        Me.TextBox7.Text = "AgencyName"
        Me.TextBox7.Top = 2.458333!
        Me.TextBox7.Visible = False
        Me.TextBox7.Width = 2.5!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "AgencyAddress"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 4.718767!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox8.Tag = "Source=AgencyAddress"
        Me.TextBox8.Text = "AgencyAddress"
        Me.TextBox8.Top = 2.625!
        Me.TextBox8.Visible = False
        Me.TextBox8.Width = 2.5!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "AgencyCityStZipFormatted"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 4.718767!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox9.Tag = "Source=AgencyCityStateZip"
        Me.TextBox9.Text = "AgencyCityStZip"
        Me.TextBox9.Top = 2.791667!
        Me.TextBox9.Visible = False
        Me.TextBox9.Width = 2.5!
        '
        'txt10
        '
        Me.txt10.DataField = "FamilyID"
        Me.txt10.Height = 0.1555556!
        Me.txt10.Left = 0.8437665!
        Me.txt10.Name = "txt10"
        Me.txt10.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.txt10.Tag = "Source=FamilyID"
        Me.txt10.Text = "FamilyID"
        Me.txt10.Top = 1.583333!
        Me.txt10.Visible = False
        Me.txt10.Width = 0.875!
        '
        'Label8
        '
        Me.Label8.Height = 0.15625!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.2604332!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Family ID:"
        Me.Label8.Top = 1.583333!
        Me.Label8.Visible = False
        Me.Label8.Width = 0.5833333!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "PaymentPlanDate"
        Me.TextBox11.Height = 0.2083333!
        Me.TextBox11.Left = 3.343766!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = resources.GetString("TextBox11.OutputFormat")
        Me.TextBox11.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "PaymentPlanDate"
        Me.TextBox11.Top = 1.583333!
        Me.TextBox11.Visible = False
        Me.TextBox11.Width = 0.9166667!
        '
        'Label12
        '
        Me.Label12.Height = 0.1979167!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 1.9271!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Payment Plan Due By:"
        Me.Label12.Top = 1.583333!
        Me.Label12.Visible = False
        Me.Label12.Width = 1.416667!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "ProgramName"
        Me.TextBox16.Height = 0.1555556!
        Me.TextBox16.Left = 0.8437665!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "ProgramName"
        Me.TextBox16.Top = 1.739583!
        Me.TextBox16.Visible = False
        Me.TextBox16.Width = 1.041667!
        '
        'Label19
        '
        Me.Label19.Height = 0.15625!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.2604332!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label19.Tag = ""
        Me.Label19.Text = "Program:"
        Me.Label19.Top = 1.739583!
        Me.Label19.Visible = False
        Me.Label19.Width = 0.5833333!
        '
        'Label20
        '
        Me.Label20.Height = 0.2083333!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 4.343767!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Payment Plan Amount:"
        Me.Label20.Top = 1.583333!
        Me.Label20.Visible = False
        Me.Label20.Width = 1.604167!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 5.95835!
        Me.Line4.LineWeight = 2.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 1.791667!
        Me.Line4.Visible = False
        Me.Line4.Width = 1.416667!
        Me.Line4.X1 = 5.95835!
        Me.Line4.X2 = 7.375017!
        Me.Line4.Y1 = 1.791667!
        Me.Line4.Y2 = 1.791667!
        '
        'TextBox17
        '
        Me.TextBox17.Height = 0.2083333!
        Me.TextBox17.Left = 3.343766!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = Nothing
        Me.TextBox17.Top = 1.791667!
        Me.TextBox17.Visible = False
        Me.TextBox17.Width = 0.9166667!
        '
        'Label21
        '
        Me.Label21.Height = 0.2083333!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 2.218766!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Balance Due By:"
        Me.Label21.Top = 1.791667!
        Me.Label21.Visible = False
        Me.Label21.Width = 1.125!
        '
        'TextBox18
        '
        Me.TextBox18.Height = 0.2083333!
        Me.TextBox18.Left = 6.000433!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "=[txtFinalPriorCharges]-[txtPayments]+[txtAdjustments]+[txtFinalCurrentCharges]"
        Me.TextBox18.Top = 1.0!
        Me.TextBox18.Visible = False
        Me.TextBox18.Width = 1.416667!
        '
        'Label24
        '
        Me.Label24.Height = 0.2083333!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 4.4271!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Total Amount Due:"
        Me.Label24.Top = 1.0!
        Me.Label24.Visible = False
        Me.Label24.Width = 1.583333!
        '
        'TextBox20
        '
        Me.TextBox20.DataField = "CurrentCharges"
        Me.TextBox20.Height = 0.2083333!
        Me.TextBox20.Left = 6.000433!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.OutputFormat = resources.GetString("TextBox20.OutputFormat")
        Me.TextBox20.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = "CurrentCharges"
        Me.TextBox20.Top = 0.75!
        Me.TextBox20.Visible = False
        Me.TextBox20.Width = 1.416667!
        '
        'Label29
        '
        Me.Label29.Height = 0.1979167!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 4.4271!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Current Charges:"
        Me.Label29.Top = 0.75!
        Me.Label29.Visible = False
        Me.Label29.Width = 1.583333!
        '
        'TextBox21
        '
        Me.TextBox21.DataField = "PriorCharges"
        Me.TextBox21.Height = 0.2083333!
        Me.TextBox21.Left = 6.000433!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.OutputFormat = resources.GetString("TextBox21.OutputFormat")
        Me.TextBox21.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.TextBox21.Tag = ""
        Me.TextBox21.Text = "PriorCharges"
        Me.TextBox21.Top = 0.01!
        Me.TextBox21.Visible = False
        Me.TextBox21.Width = 1.416667!
        '
        'Label31
        '
        Me.Label31.Height = 0.1979167!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 4.4271!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Prior Charges:"
        Me.Label31.Top = 0.01!
        Me.Label31.Visible = False
        Me.Label31.Width = 1.583333!
        '
        'txt222
        '
        Me.txt222.DataField = "FamilyName"
        Me.txt222.Height = 0.1666667!
        Me.txt222.Left = 0.2604332!
        Me.txt222.Name = "txt222"
        Me.txt222.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.txt222.Tag = "Source=FamilyName"
        Me.txt222.Text = "FamilyName"
        Me.txt222.Top = 2.457639!
        Me.txt222.Visible = False
        Me.txt222.Width = 2.458333!
        '
        'TextBox23
        '
        Me.TextBox23.DataField = "FamilyAddress"
        Me.TextBox23.Height = 0.1666667!
        Me.TextBox23.Left = 0.2604332!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox23.Tag = "Source=FamilyAddress"
        Me.TextBox23.Text = "FamilyAddress"
        Me.TextBox23.Top = 2.625!
        Me.TextBox23.Visible = False
        Me.TextBox23.Width = 2.458333!
        '
        'TextBox24
        '
        Me.TextBox24.DataField = "FamilyCityStateZip"
        Me.TextBox24.Height = 0.1666667!
        Me.TextBox24.Left = 0.2604332!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox24.Tag = "Source=FamilyCityStateZip"
        Me.TextBox24.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.TextBox24.Top = 2.791667!
        Me.TextBox24.Visible = False
        Me.TextBox24.Width = 2.458333!
        '
        'Label32
        '
        Me.Label32.Height = 0.15625!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.0204332!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Comments:"
        Me.Label32.Top = 0.5729167!
        Me.Label32.Visible = False
        Me.Label32.Width = 0.6354167!
        '
        'TextBox25
        '
        Me.TextBox25.DataField = "Payments"
        Me.TextBox25.Height = 0.2083333!
        Me.TextBox25.Left = 6.000433!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.OutputFormat = resources.GetString("TextBox25.OutputFormat")
        Me.TextBox25.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.TextBox25.Tag = ""
        Me.TextBox25.Text = "Payments"
        Me.TextBox25.Top = 0.25!
        Me.TextBox25.Visible = False
        Me.TextBox25.Width = 1.416667!
        '
        'Label33
        '
        Me.Label33.Height = 0.1979167!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 4.4271!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Payments:"
        Me.Label33.Top = 0.25!
        Me.Label33.Visible = False
        Me.Label33.Width = 1.583333!
        '
        'TextBox26
        '
        Me.TextBox26.DataField = "Adjustments"
        Me.TextBox26.Height = 0.2083333!
        Me.TextBox26.Left = 6.000433!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.OutputFormat = resources.GetString("TextBox26.OutputFormat")
        Me.TextBox26.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.TextBox26.Tag = ""
        Me.TextBox26.Text = "Adjustments"
        Me.TextBox26.Top = 0.5!
        Me.TextBox26.Visible = False
        Me.TextBox26.Width = 1.416667!
        '
        'Label34
        '
        Me.Label34.Height = 0.1979167!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 4.4271!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label34.Tag = ""
        Me.Label34.Text = "Adjustments:"
        Me.Label34.Top = 0.5!
        Me.Label34.Visible = False
        Me.Label34.Width = 1.583333!
        '
        'Label36
        '
        Me.Label36.Height = 0.1875!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 4.666683!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: right"
        Me.Label36.Tag = ""
        Me.Label36.Text = "+"
        Me.Label36.Top = 0.7291667!
        Me.Label36.Visible = False
        Me.Label36.Width = 0.25!
        '
        'Label38
        '
        Me.Label38.Height = 0.2083333!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 4.343767!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.Label38.Tag = ""
        Me.Label38.Text = "Total Amount Due:"
        Me.Label38.Top = 1.833333!
        Me.Label38.Visible = False
        Me.Label38.Width = 1.604167!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 5.95835!
        Me.Line5.LineWeight = 2.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 2.041667!
        Me.Line5.Visible = False
        Me.Line5.Width = 1.416667!
        Me.Line5.X1 = 5.95835!
        Me.Line5.X2 = 7.375017!
        Me.Line5.Y1 = 2.041667!
        Me.Line5.Y2 = 2.041667!
        '
        'TextBox27
        '
        Me.TextBox27.DataField = "Division"
        Me.TextBox27.Height = 0.1555556!
        Me.TextBox27.Left = 0.8437665!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.TextBox27.Tag = ""
        Me.TextBox27.Text = "Division"
        Me.TextBox27.Top = 1.895833!
        Me.TextBox27.Visible = False
        Me.TextBox27.Width = 0.875!
        '
        'Label39
        '
        Me.Label39.Height = 0.15625!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.2604332!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Division:"
        Me.Label39.Top = 1.895833!
        Me.Label39.Visible = False
        Me.Label39.Width = 0.5833333!
        '
        'Label40
        '
        Me.Label40.Height = 0.1875!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 5.041683!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: right"
        Me.Label40.Tag = ""
        Me.Label40.Text = "-"
        Me.Label40.Top = 0.21875!
        Me.Label40.Visible = False
        Me.Label40.Width = 0.25!
        '
        'txt28
        '
        Me.txt28.Height = 0.2083333!
        Me.txt28.Left = 5.95835!
        Me.txt28.Name = "txt28"
        Me.txt28.OutputFormat = resources.GetString("txt28.OutputFormat")
        Me.txt28.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txt28.Tag = ""
        Me.txt28.Text = "=[txtFinalTotalDue]"
        Me.txt28.Top = 1.8125!
        Me.txt28.Visible = False
        Me.txt28.Width = 1.416667!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "Comments"
        Me.TextBox4.Height = 0.6145833!
        Me.TextBox4.Left = 0.0104332!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox4.Tag = "Spanish=3"
        Me.TextBox4.Text = "=[FamilyFeeStatementChildrenString] & Chr$(13) & Chr$(10) & [Forms]![frptFamilyFe" &
    "eStatement]![txtComments]"
        Me.TextBox4.Top = 0.812!
        Me.TextBox4.Visible = False
        Me.TextBox4.Width = 4.333333!
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.White
        Me.Shape1.Height = 3.083333!
        Me.Shape1.Left = 0.0104332!
        Me.Shape1.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Solid
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0.0!
        Me.Shape1.Width = 7.416667!
        '
        'Label1
        '
        Me.Label1.Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 4.343767!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Total Amount Enclosed:"
        Me.Label1.Top = 2.083333!
        Me.Label1.Width = 1.604167!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 5.95835!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 2.291667!
        Me.Line1.Width = 1.416663!
        Me.Line1.X1 = 5.95835!
        Me.Line1.X2 = 7.375013!
        Me.Line1.Y1 = 2.291667!
        Me.Line1.Y2 = 2.291667!
        '
        'txtAgencyNameStub
        '
        Me.txtAgencyNameStub.Height = 0.1666667!
        Me.txtAgencyNameStub.Left = 4.718767!
        Me.txtAgencyNameStub.Name = "txtAgencyNameStub"
        Me.txtAgencyNameStub.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap"
        Me.txtAgencyNameStub.Tag = "Source=AgencyName"
        Me.txtAgencyNameStub.Text = "AgencyName"
        Me.txtAgencyNameStub.Top = 2.458333!
        Me.txtAgencyNameStub.Width = 2.5!
        '
        'txtAgencyAddressStub
        '
        Me.txtAgencyAddressStub.Height = 0.1666667!
        Me.txtAgencyAddressStub.Left = 4.718767!
        Me.txtAgencyAddressStub.Name = "txtAgencyAddressStub"
        Me.txtAgencyAddressStub.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAgencyAddressStub.Tag = "Source=AgencyAddress"
        Me.txtAgencyAddressStub.Text = "AgencyAddress"
        Me.txtAgencyAddressStub.Top = 2.625!
        Me.txtAgencyAddressStub.Width = 2.5!
        '
        'txtAgencyCityStZipStub
        '
        Me.txtAgencyCityStZipStub.DataField = "AgencyCityStZip"
        Me.txtAgencyCityStZipStub.Height = 0.1666667!
        Me.txtAgencyCityStZipStub.Left = 4.718767!
        Me.txtAgencyCityStZipStub.Name = "txtAgencyCityStZipStub"
        Me.txtAgencyCityStZipStub.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAgencyCityStZipStub.Tag = ""
        Me.txtAgencyCityStZipStub.Text = "AgencyCityStZip"
        Me.txtAgencyCityStZipStub.Top = 2.791667!
        Me.txtAgencyCityStZipStub.Width = 2.5!
        '
        'txtFamIDStub
        '
        Me.txtFamIDStub.Height = 0.1555556!
        Me.txtFamIDStub.Left = 0.8437667!
        Me.txtFamIDStub.Name = "txtFamIDStub"
        Me.txtFamIDStub.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.txtFamIDStub.Tag = "Source=FamilyID"
        Me.txtFamIDStub.Text = "FamilyID"
        Me.txtFamIDStub.Top = 1.583333!
        Me.txtFamIDStub.Width = 0.875!
        '
        'Label2
        '
        Me.Label2.Height = 0.15625!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.2604332!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Family ID:"
        Me.Label2.Top = 1.583333!
        Me.Label2.Width = 0.5833333!
        '
        'txtPPDueDate
        '
        Me.txtPPDueDate.DataField = "PaymentPlanDate"
        Me.txtPPDueDate.Height = 0.2083333!
        Me.txtPPDueDate.Left = 3.343766!
        Me.txtPPDueDate.Name = "txtPPDueDate"
        Me.txtPPDueDate.OutputFormat = resources.GetString("txtPPDueDate.OutputFormat")
        Me.txtPPDueDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtPPDueDate.Tag = ""
        Me.txtPPDueDate.Text = "PaymentPlanDate"
        Me.txtPPDueDate.Top = 1.583333!
        Me.txtPPDueDate.Width = 0.9166667!
        '
        'lblPPDueDate
        '
        Me.lblPPDueDate.Height = 0.1979167!
        Me.lblPPDueDate.HyperLink = Nothing
        Me.lblPPDueDate.Left = 1.885!
        Me.lblPPDueDate.Name = "lblPPDueDate"
        Me.lblPPDueDate.Style = "color: Black; font-weight: normal; text-align: right"
        Me.lblPPDueDate.Tag = ""
        Me.lblPPDueDate.Text = "Payment Plan Due By:"
        Me.lblPPDueDate.Top = 1.583333!
        Me.lblPPDueDate.Width = 1.458767!
        '
        'txtProgramNameStub
        '
        Me.txtProgramNameStub.Height = 0.1555556!
        Me.txtProgramNameStub.Left = 0.8437667!
        Me.txtProgramNameStub.Name = "txtProgramNameStub"
        Me.txtProgramNameStub.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap"
        Me.txtProgramNameStub.Tag = ""
        Me.txtProgramNameStub.Text = "ProgramName"
        Me.txtProgramNameStub.Top = 1.739583!
        Me.txtProgramNameStub.Width = 1.041667!
        '
        'Label4
        '
        Me.Label4.Height = 0.15625!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.2604332!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Program:"
        Me.Label4.Top = 1.739583!
        Me.Label4.Width = 0.5833333!
        '
        'lblPPAmount
        '
        Me.lblPPAmount.Height = 0.2083333!
        Me.lblPPAmount.HyperLink = Nothing
        Me.lblPPAmount.Left = 4.343767!
        Me.lblPPAmount.Name = "lblPPAmount"
        Me.lblPPAmount.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.lblPPAmount.Tag = ""
        Me.lblPPAmount.Text = "Payment Plan Amount:"
        Me.lblPPAmount.Top = 1.583333!
        Me.lblPPAmount.Width = 1.604167!
        '
        'lblPPAmountLine
        '
        Me.lblPPAmountLine.Height = 0.0!
        Me.lblPPAmountLine.Left = 5.95835!
        Me.lblPPAmountLine.LineWeight = 2.0!
        Me.lblPPAmountLine.Name = "lblPPAmountLine"
        Me.lblPPAmountLine.Tag = ""
        Me.lblPPAmountLine.Top = 1.791667!
        Me.lblPPAmountLine.Width = 1.416663!
        Me.lblPPAmountLine.X1 = 5.95835!
        Me.lblPPAmountLine.X2 = 7.375013!
        Me.lblPPAmountLine.Y1 = 1.791667!
        Me.lblPPAmountLine.Y2 = 1.791667!
        '
        'txtBalanceDueDate
        '
        Me.txtBalanceDueDate.Height = 0.2083333!
        Me.txtBalanceDueDate.Left = 3.343766!
        Me.txtBalanceDueDate.Name = "txtBalanceDueDate"
        Me.txtBalanceDueDate.OutputFormat = resources.GetString("txtBalanceDueDate.OutputFormat")
        Me.txtBalanceDueDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtBalanceDueDate.Tag = ""
        Me.txtBalanceDueDate.Text = Nothing
        Me.txtBalanceDueDate.Top = 1.791667!
        Me.txtBalanceDueDate.Width = 0.9166667!
        '
        'Label7
        '
        Me.Label7.Height = 0.2083333!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.218766!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Balance Due By:"
        Me.Label7.Top = 1.791667!
        Me.Label7.Width = 1.125!
        '
        'txtFinalTotalDue
        '
        Me.txtFinalTotalDue.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFinalTotalDue.Height = 0.2083333!
        Me.txtFinalTotalDue.Left = 6.000432!
        Me.txtFinalTotalDue.Name = "txtFinalTotalDue"
        Me.txtFinalTotalDue.OutputFormat = resources.GetString("txtFinalTotalDue.OutputFormat")
        Me.txtFinalTotalDue.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtFinalTotalDue.Tag = ""
        Me.txtFinalTotalDue.Text = "=[txtFinalPriorCharges]-[txtPayments]+[txtAdjustments]+[txtFinalCurrentCharges]"
        Me.txtFinalTotalDue.Top = 1.0!
        Me.txtFinalTotalDue.Width = 1.416667!
        '
        'lblAmountDue
        '
        Me.lblAmountDue.Height = 0.2083333!
        Me.lblAmountDue.HyperLink = Nothing
        Me.lblAmountDue.Left = 4.4271!
        Me.lblAmountDue.Name = "lblAmountDue"
        Me.lblAmountDue.Style = "color: Black; font-weight: normal; text-align: right"
        Me.lblAmountDue.Tag = ""
        Me.lblAmountDue.Text = "Total Amount Due:"
        Me.lblAmountDue.Top = 1.0!
        Me.lblAmountDue.Width = 1.583333!
        '
        'txtFinalCurrentCharges
        '
        Me.txtFinalCurrentCharges.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFinalCurrentCharges.DataField = "CurrentCharges"
        Me.txtFinalCurrentCharges.Height = 0.2083333!
        Me.txtFinalCurrentCharges.Left = 6.000432!
        Me.txtFinalCurrentCharges.Name = "txtFinalCurrentCharges"
        Me.txtFinalCurrentCharges.OutputFormat = resources.GetString("txtFinalCurrentCharges.OutputFormat")
        Me.txtFinalCurrentCharges.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtFinalCurrentCharges.Tag = ""
        Me.txtFinalCurrentCharges.Text = "CurrentCharges"
        Me.txtFinalCurrentCharges.Top = 0.75!
        Me.txtFinalCurrentCharges.Width = 1.416667!
        '
        'Label9
        '
        Me.Label9.Height = 0.1979167!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.4271!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Current Charges:"
        Me.Label9.Top = 0.75!
        Me.Label9.Width = 1.583333!
        '
        'txtFinalPriorCharges
        '
        Me.txtFinalPriorCharges.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFinalPriorCharges.Height = 0.2083333!
        Me.txtFinalPriorCharges.Left = 6.000432!
        Me.txtFinalPriorCharges.Name = "txtFinalPriorCharges"
        Me.txtFinalPriorCharges.OutputFormat = resources.GetString("txtFinalPriorCharges.OutputFormat")
        Me.txtFinalPriorCharges.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtFinalPriorCharges.Tag = ""
        Me.txtFinalPriorCharges.Text = "PriorCharges"
        Me.txtFinalPriorCharges.Top = 0.01!
        Me.txtFinalPriorCharges.Width = 1.416667!
        '
        'Label10
        '
        Me.Label10.Height = 0.1979167!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.4271!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Prior Charges:"
        Me.Label10.Top = 0.01!
        Me.Label10.Width = 1.583333!
        '
        'txtFamilyNameStub
        '
        Me.txtFamilyNameStub.Height = 0.1666667!
        Me.txtFamilyNameStub.Left = 0.2604332!
        Me.txtFamilyNameStub.Name = "txtFamilyNameStub"
        Me.txtFamilyNameStub.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap"
        Me.txtFamilyNameStub.Tag = "Source=FamilyName"
        Me.txtFamilyNameStub.Text = "FamilyName"
        Me.txtFamilyNameStub.Top = 2.457639!
        Me.txtFamilyNameStub.Width = 2.458333!
        '
        'txtFamilyAddressStub
        '
        Me.txtFamilyAddressStub.Height = 0.1666667!
        Me.txtFamilyAddressStub.Left = 0.2604332!
        Me.txtFamilyAddressStub.Name = "txtFamilyAddressStub"
        Me.txtFamilyAddressStub.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-wrap-mode: nowrap"
        Me.txtFamilyAddressStub.Tag = "Source=FamilyAddress"
        Me.txtFamilyAddressStub.Text = "FamilyAddress"
        Me.txtFamilyAddressStub.Top = 2.625!
        Me.txtFamilyAddressStub.Width = 2.458333!
        '
        'txtCityStateZipStub
        '
        Me.txtCityStateZipStub.DataField = "FamilyCityStateZip"
        Me.txtCityStateZipStub.Height = 0.1666667!
        Me.txtCityStateZipStub.Left = 0.2604332!
        Me.txtCityStateZipStub.Name = "txtCityStateZipStub"
        Me.txtCityStateZipStub.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtCityStateZipStub.Tag = "Source=FamilyCityStateZip"
        Me.txtCityStateZipStub.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.txtCityStateZipStub.Top = 2.791667!
        Me.txtCityStateZipStub.Width = 2.458333!
        '
        'txtCommentStub
        '
        Me.txtCommentStub.CanGrow = False
        Me.txtCommentStub.DataField = "Comments"
        Me.txtCommentStub.Height = 0.6145833!
        Me.txtCommentStub.Left = 0.0204332!
        Me.txtCommentStub.Name = "txtCommentStub"
        Me.txtCommentStub.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtCommentStub.Tag = "Spanish=3"
        Me.txtCommentStub.Text = "=[FamilyFeeStatementChildrenString] & Chr$(13) & Chr$(10) & [Forms]![frptFamilyFe" &
    "eStatement]![txtComments]"
        Me.txtCommentStub.Top = 0.7291667!
        Me.txtCommentStub.Width = 4.333333!
        '
        'Label11
        '
        Me.Label11.Height = 0.15625!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.0204332!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Comments:"
        Me.Label11.Top = 0.5729167!
        Me.Label11.Width = 0.6354167!
        '
        'txtPayments
        '
        Me.txtPayments.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtPayments.DataField = "PaymentsSum"
        Me.txtPayments.Height = 0.2083333!
        Me.txtPayments.Left = 6.000432!
        Me.txtPayments.Name = "txtPayments"
        Me.txtPayments.OutputFormat = resources.GetString("txtPayments.OutputFormat")
        Me.txtPayments.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtPayments.Tag = ""
        Me.txtPayments.Text = "Payments"
        Me.txtPayments.Top = 0.25!
        Me.txtPayments.Width = 1.416667!
        '
        'Label13
        '
        Me.Label13.Height = 0.1979167!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 4.4271!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Payments:"
        Me.Label13.Top = 0.25!
        Me.Label13.Width = 1.583333!
        '
        'txtAdjustments
        '
        Me.txtAdjustments.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtAdjustments.DataField = "AdjustmentsSum"
        Me.txtAdjustments.Height = 0.2083333!
        Me.txtAdjustments.Left = 6.000432!
        Me.txtAdjustments.Name = "txtAdjustments"
        Me.txtAdjustments.OutputFormat = resources.GetString("txtAdjustments.OutputFormat")
        Me.txtAdjustments.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtAdjustments.Tag = ""
        Me.txtAdjustments.Text = "Adjustments"
        Me.txtAdjustments.Top = 0.5!
        Me.txtAdjustments.Width = 1.416667!
        '
        'Label14
        '
        Me.Label14.Height = 0.1979167!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.4271!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Adjustments:"
        Me.Label14.Top = 0.5!
        Me.Label14.Width = 1.583333!
        '
        'Label15
        '
        Me.Label15.Height = 0.1875!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.666683!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: right"
        Me.Label15.Tag = ""
        Me.Label15.Text = "+"
        Me.Label15.Top = 0.7291667!
        Me.Label15.Width = 0.25!
        '
        'Label16
        '
        Me.Label16.Height = 0.2083333!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 4.343767!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Total Amount Due:"
        Me.Label16.Top = 1.833333!
        Me.Label16.Width = 1.604167!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 5.95835!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 2.041667!
        Me.Line3.Width = 1.416663!
        Me.Line3.X1 = 5.95835!
        Me.Line3.X2 = 7.375013!
        Me.Line3.Y1 = 2.041667!
        Me.Line3.Y2 = 2.041667!
        '
        'txtDivisionStub
        '
        Me.txtDivisionStub.Height = 0.1555556!
        Me.txtDivisionStub.Left = 0.8437667!
        Me.txtDivisionStub.Name = "txtDivisionStub"
        Me.txtDivisionStub.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.txtDivisionStub.Tag = ""
        Me.txtDivisionStub.Text = "Division"
        Me.txtDivisionStub.Top = 1.895833!
        Me.txtDivisionStub.Width = 0.875!
        '
        'Label17
        '
        Me.Label17.Height = 0.15625!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.2604332!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Division:"
        Me.Label17.Top = 1.895833!
        Me.Label17.Width = 0.5833333!
        '
        'Label18
        '
        Me.Label18.Height = 0.1875!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 5.041683!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: right"
        Me.Label18.Tag = ""
        Me.Label18.Text = "-"
        Me.Label18.Top = 0.21875!
        Me.Label18.Width = 0.25!
        '
        'txtAmountDue
        '
        Me.txtAmountDue.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtAmountDue.Height = 0.2083333!
        Me.txtAmountDue.Left = 5.95835!
        Me.txtAmountDue.Name = "txtAmountDue"
        Me.txtAmountDue.OutputFormat = resources.GetString("txtAmountDue.OutputFormat")
        Me.txtAmountDue.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtAmountDue.Tag = ""
        Me.txtAmountDue.Text = "=[txtFinalTotalDue]"
        Me.txtAmountDue.Top = 1.8125!
        Me.txtAmountDue.Width = 1.416667!
        '
        'Line129
        '
        Me.Line129.Height = 0.0!
        Me.Line129.Left = 0.0!
        Me.Line129.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
        Me.Line129.LineWeight = 0.0!
        Me.Line129.Name = "Line129"
        Me.Line129.Tag = ""
        Me.Line129.Top = 1.541667!
        Me.Line129.Visible = False
        Me.Line129.Width = 7.5!
        Me.Line129.X1 = 0.0!
        Me.Line129.X2 = 7.5!
        Me.Line129.Y1 = 1.541667!
        Me.Line129.Y2 = 1.541667!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.284!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Text = "--------------------------------------------------------------------------------" &
    "--------------------------------------------------------------------------------"
        Me.TextBox2.Top = 1.383!
        Me.TextBox2.Width = 7.438!
        '
        'FamilyFeeStatementReport_ValnoTia_RenroRio
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.FamilyHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PPLan)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: n" &
            "ormal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: i" &
            "talic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStubPaymentsSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStubPriorCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStubAdjustmentsSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStubCurrentChargesSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageHeaderFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFTDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStubFamID, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Text76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailBalanceDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentPlanDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilynameF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyAddressF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCityF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPVerbage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorCharges_PPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCharges_PPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyNameStub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddressStub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStZipStub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamIDStub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPPDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramNameStub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBalanceDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalTotalDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAmountDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalCurrentCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalPriorCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyNameStub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyAddressStub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCityStateZipStub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommentStub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdjustments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDivisionStub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAmountDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class

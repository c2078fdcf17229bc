<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FamilyFeeStatementReport_TALREVAN
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    'Report overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the report designer
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyFeeStatementReport_TALREVAN))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblParentFees = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStatementPeriod = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPageFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartingPage = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtInvoiceID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtInvoiceDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyCityStZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line45 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityStZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtRemittanceName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRemittanceAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRemittanceCity = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDueDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFinalTotalDue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTotalAmnt = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDueDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalAmountDueIDF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblCreditBalance = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRemittanceState = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRemittanceZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTearOffComments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRemittanceInstructions = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRemarksSection = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblCredit = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text112 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text113 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.DetailTypeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDetailTypeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNewCharges = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.DetailTypeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtPriorTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPriorTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDetailTypeFooter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblCurrentTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCurrentTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.lblParentFees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartingPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCityStZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityStZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemittanceName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemittanceAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemittanceCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalTotalDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalAmnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalAmountDueIDF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCreditBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemittanceState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemittanceZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTearOffComments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemittanceInstructions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemarksSection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCredit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPriorCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetailTypeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNewCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPriorTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetailTypeFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCurrentTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrentTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblParentFees, Me.txtStartDate, Me.txtStopDate, Me.txtStatementPeriod, Me.txtPageFamilyID, Me.txtStartingPage, Me.txtDate, Me.ReportInfo2, Me.LogoImage, Me.Label6})
        Me.PageHeader.Height = 1.125!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblParentFees
        '
        Me.lblParentFees.Height = 0.4166667!
        Me.lblParentFees.HyperLink = Nothing
        Me.lblParentFees.Left = 0!
        Me.lblParentFees.Name = "lblParentFees"
        Me.lblParentFees.Style = "color: Navy; font-size: 24pt; font-weight: bold; text-align: center"
        Me.lblParentFees.Tag = ""
        Me.lblParentFees.Text = "Parent Fee Statement"
        Me.lblParentFees.Top = 0!
        Me.lblParentFees.Width = 7.5!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StatementStart"
        Me.txtStartDate.Height = 0.1666667!
        Me.txtStartDate.Left = 1.208333!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Style = "background-color: #00CCFF; color: Black; font-family: Times New Roman; font-weig" &
    "ht: bold; text-align: center"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StatementStart"
        Me.txtStartDate.Top = 0!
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
        Me.txtStopDate.Text = "=[Forms]![frmFamilyFeeHistory]![txtStopDate]"
        Me.txtStopDate.Top = 0.2083333!
        Me.txtStopDate.Visible = False
        Me.txtStopDate.Width = 0.5833333!
        '
        'txtStatementPeriod
        '
        Me.txtStatementPeriod.DataField = "StatementPeriod"
        Me.txtStatementPeriod.Height = 0.2083333!
        Me.txtStatementPeriod.Left = 0!
        Me.txtStatementPeriod.Name = "txtStatementPeriod"
        Me.txtStatementPeriod.Style = "background-color: White; color: #333399; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        Me.txtStatementPeriod.Tag = ""
        Me.txtStatementPeriod.Text = "=""Billing for "" & [StatementStart] & "" To "" & [StatementStop]"
        Me.txtStatementPeriod.Top = 0.408!
        Me.txtStatementPeriod.Width = 7.5!
        '
        'txtPageFamilyID
        '
        Me.txtPageFamilyID.DataField = "FamilyID"
        Me.txtPageFamilyID.Height = 0.1666667!
        Me.txtPageFamilyID.Left = 0!
        Me.txtPageFamilyID.Name = "txtPageFamilyID"
        Me.txtPageFamilyID.Style = "background-color: #00CCFF; color: Black; font-family: Times New Roman; font-weig" &
    "ht: bold; text-align: center"
        Me.txtPageFamilyID.Tag = ""
        Me.txtPageFamilyID.Text = "FamilyID"
        Me.txtPageFamilyID.Top = 0.2083333!
        Me.txtPageFamilyID.Visible = False
        Me.txtPageFamilyID.Width = 0.5833333!
        '
        'txtStartingPage
        '
        Me.txtStartingPage.Height = 0.1666667!
        Me.txtStartingPage.Left = 0!
        Me.txtStartingPage.Name = "txtStartingPage"
        Me.txtStartingPage.Style = "background-color: #00CCFF; color: Black; font-family: Times New Roman; font-weig" &
    "ht: bold; text-align: center"
        Me.txtStartingPage.Tag = ""
        Me.txtStartingPage.Text = Nothing
        Me.txtStartingPage.Top = 0!
        Me.txtStartingPage.Visible = False
        Me.txtStartingPage.Width = 0.5833333!
        '
        'txtDate
        '
        Me.txtDate.FormatString = "{RunDateTime:M/d/yyyy}"
        Me.txtDate.Height = 0.1667!
        Me.txtDate.Left = 6.75!
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Style = "font-size: 8pt; text-align: right"
        Me.txtDate.Top = 0.041!
        Me.txtDate.Width = 0.7083!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} "
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 5.343!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Arial; font-size: 8pt; font-style: normal; font-weigh" &
    "t: normal; text-align: right; ddo-char-set: 1"
        Me.ReportInfo2.SummaryGroup = "FamilyIDHeader"
        Me.ReportInfo2.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.ReportInfo2.Top = 0.208!
        Me.ReportInfo2.Width = 2.125!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 1.125!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.07299995!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0!
        Me.LogoImage.Width = 1.407!
        '
        'Label6
        '
        Me.Label6.Height = 0.15625!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.405!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Date Printed:"
        Me.Label6.Top = 0.051!
        Me.Label6.Width = 1.344583!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtInvoiceID, Me.txtInvoiceDate, Me.txtDescription, Me.txtPriorCharges})
        Me.Detail.Height = 0.1979166!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtInvoiceID
        '
        Me.txtInvoiceID.DataField = "InvoiceID"
        Me.txtInvoiceID.Height = 0.1666667!
        Me.txtInvoiceID.Left = 0!
        Me.txtInvoiceID.Name = "txtInvoiceID"
        Me.txtInvoiceID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtInvoiceID.Tag = ""
        Me.txtInvoiceID.Text = "InvoiceID"
        Me.txtInvoiceID.Top = 0!
        Me.txtInvoiceID.Width = 0.8333333!
        '
        'txtInvoiceDate
        '
        Me.txtInvoiceDate.DataField = "InvoiceDateChar"
        Me.txtInvoiceDate.Height = 0.1666667!
        Me.txtInvoiceDate.Left = 0.875!
        Me.txtInvoiceDate.Name = "txtInvoiceDate"
        Me.txtInvoiceDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txtInvoiceDate.Tag = ""
        Me.txtInvoiceDate.Text = "InvoiceDateChar"
        Me.txtInvoiceDate.Top = 0!
        Me.txtInvoiceDate.Width = 0.625!
        '
        'txtDescription
        '
        Me.txtDescription.DataField = "Description"
        Me.txtDescription.Height = 0.1666667!
        Me.txtDescription.Left = 1.916667!
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtDescription.Tag = ""
        Me.txtDescription.Text = "Description"
        Me.txtDescription.Top = 0!
        Me.txtDescription.Width = 2.791667!
        '
        'txtPriorCharges
        '
        Me.txtPriorCharges.DataField = "Total"
        Me.txtPriorCharges.Height = 0.1666667!
        Me.txtPriorCharges.Left = 6.041667!
        Me.txtPriorCharges.Name = "txtPriorCharges"
        Me.txtPriorCharges.OutputFormat = resources.GetString("txtPriorCharges.OutputFormat")
        Me.txtPriorCharges.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
        Me.txtPriorCharges.Tag = ""
        Me.txtPriorCharges.Text = "Total"
        Me.txtPriorCharges.Top = 0!
        Me.txtPriorCharges.Width = 1.416667!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label22, Me.Label23, Me.Label25, Me.Label30, Me.txtFamilyName, Me.txtFamilyAddress, Me.txtFamilyCityStZip, Me.txtFamilyID, Me.Label35, Me.txtSpecialistName, Me.Label37, Me.Line45, Me.Label63, Me.txtAgencyName, Me.txtAgencyAddress, Me.txtAgencyCityStZip, Me.txtAgencyPhone, Me.Label43, Me.txtProgram})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 1.75!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Label22
        '
        Me.Label22.Height = 0.2083333!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 1.010417!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Date"
        Me.Label22.Top = 1.541667!
        Me.Label22.Width = 0.6666667!
        '
        'Label23
        '
        Me.Label23.Height = 0.2083333!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.1354167!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Invoice #"
        Me.Label23.Top = 1.541667!
        Me.Label23.Width = 0.6979167!
        '
        'Label25
        '
        Me.Label25.Height = 0.1875!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 2.010417!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Description"
        Me.Label25.Top = 1.541667!
        Me.Label25.Width = 2.458333!
        '
        'Label30
        '
        Me.Label30.Height = 0.15625!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 5.135417!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Program Code:"
        Me.Label30.Top = 1.041667!
        Me.Label30.Width = 0.8645833!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 5.135417!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap"
        Me.txtFamilyName.Tag = "Source=FamilyName"
        Me.txtFamilyName.Text = "=UCase([FamilyName])"
        Me.txtFamilyName.Top = 0.1666667!
        Me.txtFamilyName.Width = 2.416667!
        '
        'txtFamilyAddress
        '
        Me.txtFamilyAddress.DataField = "FamilyAddress"
        Me.txtFamilyAddress.Height = 0.1666667!
        Me.txtFamilyAddress.Left = 5.135417!
        Me.txtFamilyAddress.Name = "txtFamilyAddress"
        Me.txtFamilyAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap"
        Me.txtFamilyAddress.Tag = "Source=FamilyAddress"
        Me.txtFamilyAddress.Text = "FamilyAddress"
        Me.txtFamilyAddress.Top = 0.3333333!
        Me.txtFamilyAddress.Width = 2.416667!
        '
        'txtFamilyCityStZip
        '
        Me.txtFamilyCityStZip.DataField = "FamilyCityStateZip"
        Me.txtFamilyCityStZip.Height = 0.1666667!
        Me.txtFamilyCityStZip.Left = 5.135417!
        Me.txtFamilyCityStZip.Name = "txtFamilyCityStZip"
        Me.txtFamilyCityStZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFamilyCityStZip.Tag = "Source=FamilyCityStateZip"
        Me.txtFamilyCityStZip.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.txtFamilyCityStZip.Top = 0.5!
        Me.txtFamilyCityStZip.Width = 2.416667!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 5.676389!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFamilyID.Tag = "Source=familyID"
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 1.208333!
        Me.txtFamilyID.Width = 1.875!
        '
        'Label35
        '
        Me.Label35.Height = 0.15625!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 5.135417!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Family ID:"
        Me.Label35.Top = 1.208333!
        Me.Label35.Width = 0.53125!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.DataField = "SpecialistName"
        Me.txtSpecialistName.Height = 0.1666667!
        Me.txtSpecialistName.Left = 0.09375!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap"
        Me.txtSpecialistName.Tag = "Source=SpecialistName"
        Me.txtSpecialistName.Text = "SpecialistName"
        Me.txtSpecialistName.Top = 1.125!
        Me.txtSpecialistName.Width = 1.916667!
        '
        'Label37
        '
        Me.Label37.Height = 0.1645833!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.09375!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align" &
    ": left"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Family Specialist"
        Me.Label37.Top = 0.9583333!
        Me.Label37.Width = 1.25!
        '
        'Line45
        '
        Me.Line45.Height = 0!
        Me.Line45.Left = 0.09375!
        Me.Line45.LineWeight = 0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 1.729!
        Me.Line45.Width = 7.458333!
        Me.Line45.X1 = 0.09375!
        Me.Line45.X2 = 7.552083!
        Me.Line45.Y1 = 1.729!
        Me.Line45.Y2 = 1.729!
        '
        'Label63
        '
        Me.Label63.Height = 0.15625!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 5.135417!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align" &
    ": left"
        Me.Label63.Tag = ""
        Me.Label63.Text = "Parent Information"
        Me.Label63.Top = 0!
        Me.Label63.Width = 1.166667!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1666667!
        Me.txtAgencyName.Left = 0.09375!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap"
        Me.txtAgencyName.Tag = "Source=AgencyName"
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.1666667!
        Me.txtAgencyName.Width = 1.958333!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyAddress"
        Me.txtAgencyAddress.Height = 0.1666667!
        Me.txtAgencyAddress.Left = 0.09375!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap"
        Me.txtAgencyAddress.Tag = "Source=AgencyAddress"
        Me.txtAgencyAddress.Text = "AgencyAddress"
        Me.txtAgencyAddress.Top = 0.3333333!
        Me.txtAgencyAddress.Width = 1.958333!
        '
        'txtAgencyCityStZip
        '
        Me.txtAgencyCityStZip.DataField = "AgencyCityStZip"
        Me.txtAgencyCityStZip.Height = 0.1666667!
        Me.txtAgencyCityStZip.Left = 0.09375!
        Me.txtAgencyCityStZip.Name = "txtAgencyCityStZip"
        Me.txtAgencyCityStZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAgencyCityStZip.Tag = "Source=AgencyCityStateZip"
        Me.txtAgencyCityStZip.Text = "AgencyCityStZip"
        Me.txtAgencyCityStZip.Top = 0.5!
        Me.txtAgencyCityStZip.Width = 1.958333!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1666667!
        Me.txtAgencyPhone.Left = 0.09375!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAgencyPhone.Tag = "Source=AgencyPhone"
        Me.txtAgencyPhone.Text = "AgencyPhone"
        Me.txtAgencyPhone.Top = 0.6666667!
        Me.txtAgencyPhone.Width = 1.958333!
        '
        'Label43
        '
        Me.Label43.Height = 0.1659722!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.09375!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align" &
    ": left"
        Me.Label43.Tag = ""
        Me.Label43.Text = "Agency Information"
        Me.Label43.Top = 0!
        Me.Label43.Width = 1.322917!
        '
        'txtProgram
        '
        Me.txtProgram.DataField = "ProgramCode"
        Me.txtProgram.Height = 0.1666667!
        Me.txtProgram.Left = 6.0!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.txtProgram.Tag = "Source=ProgramID"
        Me.txtProgram.Text = "ProgramCode"
        Me.txtProgram.Top = 1.031!
        Me.txtProgram.Width = 1.416667!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.lblTotalAmnt, Me.Shape2, Me.Label1, Me.Line1, Me.Line2, Me.txtRemittanceName, Me.txtRemittanceAddress, Me.txtRemittanceCity, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.Label2, Me.Label3, Me.lblDueDate, Me.txtFinalTotalDue, Me.TextBox10, Me.Label7, Me.Label9, Me.Label10, Me.txtDueDate, Me.txtTotalAmountDueIDF, Me.lblCreditBalance, Me.txtRemittanceState, Me.txtRemittanceZip, Me.txtTearOffComments, Me.txtRemittanceInstructions, Me.txtRemarksSection, Me.TextBox1, Me.lblCredit})
        Me.FamilyIDFooter.Height = 3.343667!
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        Me.FamilyIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.FamilyIDFooter.PrintAtBottom = True
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.White
        Me.Shape1.Height = 3.291667!
        Me.Shape1.Left = 0.07300001!
        Me.Shape1.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0.052!
        Me.Shape1.Width = 7.5!
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.White
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.8333333!
        Me.Shape2.Left = 4.614583!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 2.364583!
        Me.Shape2.Width = 2.875!
        '
        'Label1
        '
        Me.Label1.Height = 0.1659722!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 4.78125!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Amount Enclosed:"
        Me.Label1.Top = 2.010417!
        Me.Label1.Width = 1.229167!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 6.020833!
        Me.Line1.LineWeight = 1!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 2.177083!
        Me.Line1.Width = 1.458334!
        Me.Line1.X1 = 6.020833!
        Me.Line1.X2 = 7.479167!
        Me.Line1.Y1 = 2.177083!
        Me.Line1.Y2 = 2.177083!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.07291675!
        Me.Line2.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 1.416667!
        Me.Line2.Width = 7.5!
        Me.Line2.X1 = 0.07291675!
        Me.Line2.X2 = 7.572917!
        Me.Line2.Y1 = 1.416667!
        Me.Line2.Y2 = 1.416667!
        '
        'txtRemittanceName
        '
        Me.txtRemittanceName.DataField = "footer_AgencyName"
        Me.txtRemittanceName.Height = 0.1666667!
        Me.txtRemittanceName.Left = 4.78125!
        Me.txtRemittanceName.Name = "txtRemittanceName"
        Me.txtRemittanceName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtRemittanceName.Tag = ""
        Me.txtRemittanceName.Text = Nothing
        Me.txtRemittanceName.Top = 2.614583!
        Me.txtRemittanceName.Width = 2.5!
        '
        'txtRemittanceAddress
        '
        Me.txtRemittanceAddress.DataField = "footer_AgencyAddress"
        Me.txtRemittanceAddress.Height = 0.1666667!
        Me.txtRemittanceAddress.Left = 4.78125!
        Me.txtRemittanceAddress.Name = "txtRemittanceAddress"
        Me.txtRemittanceAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtRemittanceAddress.Tag = ""
        Me.txtRemittanceAddress.Text = Nothing
        Me.txtRemittanceAddress.Top = 2.78125!
        Me.txtRemittanceAddress.Width = 2.5!
        '
        'txtRemittanceCity
        '
        Me.txtRemittanceCity.DataField = "footer_AgencyCity"
        Me.txtRemittanceCity.Height = 0.1666667!
        Me.txtRemittanceCity.Left = 4.78125!
        Me.txtRemittanceCity.Name = "txtRemittanceCity"
        Me.txtRemittanceCity.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtRemittanceCity.Tag = ""
        Me.txtRemittanceCity.Text = Nothing
        Me.txtRemittanceCity.Top = 2.947917!
        Me.txtRemittanceCity.Width = 1.583333!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "FamilyName"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 0.708!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.TextBox4.Tag = "Source=FamilyName"
        Me.TextBox4.Text = "FamilyName"
        Me.TextBox4.Top = 2.416667!
        Me.TextBox4.Width = 3.615!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "FamilyAddress"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 0.708!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.TextBox5.Tag = "Source=FamilyAddress"
        Me.TextBox5.Text = "FamilyAddress"
        Me.TextBox5.Top = 2.583333!
        Me.TextBox5.Width = 3.625!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "FamilyCityStateZip"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 0.708!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox6.Tag = "Source=FamilyCityStateZip"
        Me.TextBox6.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.TextBox6.Top = 2.75!
        Me.TextBox6.Width = 3.625!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "FamilyID"
        Me.TextBox7.Height = 0.1555556!
        Me.TextBox7.Left = 0.8229167!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox7.Tag = "Source=FamilyID"
        Me.TextBox7.Text = "FamilyID"
        Me.TextBox7.Top = 2.15625!
        Me.TextBox7.Width = 0.7083333!
        '
        'Label2
        '
        Me.Label2.Height = 0.15625!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.08291674!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Family ID:"
        Me.Label2.Top = 2.156!
        Me.Label2.Width = 0.7083333!
        '
        'Label3
        '
        Me.Label3.Height = 0.1555556!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.08291674!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Program:"
        Me.Label3.Top = 2.0!
        Me.Label3.Width = 0.7083333!
        '
        'lblDueDate
        '
        Me.lblDueDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblDueDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblDueDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblDueDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblDueDate.Height = 0.1659722!
        Me.lblDueDate.HyperLink = Nothing
        Me.lblDueDate.Left = 4.488889!
        Me.lblDueDate.Name = "lblDueDate"
        Me.lblDueDate.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
        Me.lblDueDate.Tag = ""
        Me.lblDueDate.Text = "Payment Due Date:"
        Me.lblDueDate.Top = 1.457639!
        Me.lblDueDate.Width = 1.634722!
        '
        'txtFinalTotalDue
        '
        Me.txtFinalTotalDue.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txtFinalTotalDue.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txtFinalTotalDue.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txtFinalTotalDue.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txtFinalTotalDue.DataField = "FinalTotalDue"
        Me.txtFinalTotalDue.Height = 0.1659722!
        Me.txtFinalTotalDue.Left = 6.125!
        Me.txtFinalTotalDue.Name = "txtFinalTotalDue"
        Me.txtFinalTotalDue.OutputFormat = resources.GetString("txtFinalTotalDue.OutputFormat")
        Me.txtFinalTotalDue.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.txtFinalTotalDue.Tag = ""
        Me.txtFinalTotalDue.Text = Nothing
        Me.txtFinalTotalDue.Top = 0.05208333!
        Me.txtFinalTotalDue.Width = 1.416667!
        '
        'lblTotalAmnt
        '
        Me.lblTotalAmnt.Height = 0.1659722!
        Me.lblTotalAmnt.HyperLink = Nothing
        Me.lblTotalAmnt.Left = 4.541667!
        Me.lblTotalAmnt.Name = "lblTotalAmnt"
        Me.lblTotalAmnt.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.lblTotalAmnt.Tag = ""
        Me.lblTotalAmnt.Text = "Total Amount Due:"
        Me.lblTotalAmnt.Top = 0.05208333!
        Me.lblTotalAmnt.Width = 1.583333!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "DueDate"
        Me.TextBox10.Height = 0.1659722!
        Me.TextBox10.Left = 6.125!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = Nothing
        Me.TextBox10.Top = 0.4375!
        Me.TextBox10.Width = 1.416667!
        '
        'Label7
        '
        Me.Label7.Height = 0.1659722!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.541667!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Due Date:"
        Me.Label7.Top = 0.4375!
        Me.Label7.Width = 1.583333!
        '
        'Label9
        '
        Me.Label9.Height = 0.15625!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.625!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Mail To:"
        Me.Label9.Top = 2.375!
        Me.Label9.Width = 2.854167!
        '
        'Label10
        '
        Me.Label10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 0.1659722!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.488889!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Total Amount Due:"
        Me.Label10.Top = 1.625!
        Me.Label10.Width = 1.634722!
        '
        'txtDueDate
        '
        Me.txtDueDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDueDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDueDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDueDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDueDate.DataField = "DueDate"
        Me.txtDueDate.Height = 0.1652778!
        Me.txtDueDate.Left = 6.124918!
        Me.txtDueDate.Name = "txtDueDate"
        Me.txtDueDate.OutputFormat = resources.GetString("txtDueDate.OutputFormat")
        Me.txtDueDate.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
        Me.txtDueDate.Tag = ""
        Me.txtDueDate.Text = Nothing
        Me.txtDueDate.Top = 1.458!
        Me.txtDueDate.Width = 1.415972!
        '
        'txtTotalAmountDueIDF
        '
        Me.txtTotalAmountDueIDF.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalAmountDueIDF.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalAmountDueIDF.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalAmountDueIDF.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalAmountDueIDF.DataField = "TotalAmountDueIDF"
        Me.txtTotalAmountDueIDF.Height = 0.1652778!
        Me.txtTotalAmountDueIDF.Left = 6.125!
        Me.txtTotalAmountDueIDF.Name = "txtTotalAmountDueIDF"
        Me.txtTotalAmountDueIDF.OutputFormat = resources.GetString("txtTotalAmountDueIDF.OutputFormat")
        Me.txtTotalAmountDueIDF.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: right"
        Me.txtTotalAmountDueIDF.Tag = ""
        Me.txtTotalAmountDueIDF.Text = Nothing
        Me.txtTotalAmountDueIDF.Top = 1.625!
        Me.txtTotalAmountDueIDF.Width = 1.415972!
        '
        'lblCreditBalance
        '
        Me.lblCreditBalance.DataField = "CreditBalance"
        Me.lblCreditBalance.Height = 0.1875!
        Me.lblCreditBalance.HyperLink = Nothing
        Me.lblCreditBalance.Left = 4.541667!
        Me.lblCreditBalance.Name = "lblCreditBalance"
        Me.lblCreditBalance.Style = "background-color: Silver; color: Black; font-weight: normal; text-align: center"
        Me.lblCreditBalance.Tag = ""
        Me.lblCreditBalance.Text = "Credit Balance - Do Not Pay"
        Me.lblCreditBalance.Top = 0.25!
        Me.lblCreditBalance.Visible = False
        Me.lblCreditBalance.Width = 3.0!
        '
        'txtRemittanceState
        '
        Me.txtRemittanceState.DataField = "footer_AgencyState"
        Me.txtRemittanceState.Height = 0.1666667!
        Me.txtRemittanceState.Left = 6.364583!
        Me.txtRemittanceState.Name = "txtRemittanceState"
        Me.txtRemittanceState.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtRemittanceState.Tag = ""
        Me.txtRemittanceState.Text = Nothing
        Me.txtRemittanceState.Top = 2.947917!
        Me.txtRemittanceState.Width = 0.25!
        '
        'txtRemittanceZip
        '
        Me.txtRemittanceZip.DataField = "footer_AgencyZip"
        Me.txtRemittanceZip.Height = 0.1666667!
        Me.txtRemittanceZip.Left = 6.614583!
        Me.txtRemittanceZip.Name = "txtRemittanceZip"
        Me.txtRemittanceZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtRemittanceZip.Tag = ""
        Me.txtRemittanceZip.Text = Nothing
        Me.txtRemittanceZip.Top = 2.947917!
        Me.txtRemittanceZip.Width = 0.6666667!
        '
        'txtTearOffComments
        '
        Me.txtTearOffComments.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTearOffComments.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTearOffComments.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTearOffComments.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTearOffComments.DataField = "TearOffComments"
        Me.txtTearOffComments.Height = 0.3333333!
        Me.txtTearOffComments.Left = 0.07291675!
        Me.txtTearOffComments.Name = "txtTearOffComments"
        Me.txtTearOffComments.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txtTearOffComments.Tag = ""
        Me.txtTearOffComments.Text = Nothing
        Me.txtTearOffComments.Top = 1.458333!
        Me.txtTearOffComments.Width = 4.25!
        '
        'txtRemittanceInstructions
        '
        Me.txtRemittanceInstructions.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRemittanceInstructions.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRemittanceInstructions.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRemittanceInstructions.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRemittanceInstructions.CanGrow = False
        Me.txtRemittanceInstructions.DataField = "RemittanceInstructions"
        Me.txtRemittanceInstructions.Height = 0.5416667!
        Me.txtRemittanceInstructions.Left = 0.07291675!
        Me.txtRemittanceInstructions.Name = "txtRemittanceInstructions"
        Me.txtRemittanceInstructions.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtRemittanceInstructions.Tag = ""
        Me.txtRemittanceInstructions.Text = Nothing
        Me.txtRemittanceInstructions.Top = 0.8333333!
        Me.txtRemittanceInstructions.Width = 4.260417!
        '
        'txtRemarksSection
        '
        Me.txtRemarksSection.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRemarksSection.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRemarksSection.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRemarksSection.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRemarksSection.CanGrow = False
        Me.txtRemarksSection.DataField = "RemarksSection"
        Me.txtRemarksSection.Height = 0.8333333!
        Me.txtRemarksSection.Left = 0.07291675!
        Me.txtRemarksSection.Name = "txtRemarksSection"
        Me.txtRemarksSection.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtRemarksSection.Tag = ""
        Me.txtRemarksSection.Text = Nothing
        Me.txtRemarksSection.Top = 0!
        Me.txtRemarksSection.Width = 4.260417!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ProgramCode"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 0.823!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.TextBox1.Tag = "Source=ProgramID"
        Me.TextBox1.Text = "ProgramCode"
        Me.TextBox1.Top = 1.989!
        Me.TextBox1.Width = 1.416667!
        '
        'lblCredit
        '
        Me.lblCredit.Height = 0.1659722!
        Me.lblCredit.HyperLink = Nothing
        Me.lblCredit.Left = 4.54!
        Me.lblCredit.Name = "lblCredit"
        Me.lblCredit.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.lblCredit.Tag = ""
        Me.lblCredit.Text = "Credit Balance:"
        Me.lblCredit.Top = 0.052!
        Me.lblCredit.Width = 1.583333!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text112, Me.Text113})
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Text112
        '
        Me.Text112.Height = 0.1666667!
        Me.Text112.Left = 2.01!
        Me.Text112.Name = "Text112"
        Me.Text112.Style = "background-color: White; color: Black; font-size: 8pt; font-style: italic; font-" &
    "weight: bold; text-align: left"
        Me.Text112.Tag = ""
        Me.Text112.Text = "Prior charges/adjustments"
        Me.Text112.Top = 0.083!
        Me.Text112.Width = 2.791667!
        '
        'Text113
        '
        Me.Text113.DataField = "PriorChargesAdjustments"
        Me.Text113.Height = 0.1666667!
        Me.Text113.Left = 6.135!
        Me.Text113.Name = "Text113"
        Me.Text113.OutputFormat = resources.GetString("Text113.OutputFormat")
        Me.Text113.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.Text113.Tag = ""
        Me.Text113.Text = "PriorChargesAdjustments"
        Me.Text113.Top = 0.083!
        Me.Text113.Width = 1.416667!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.Visible = False
        '
        'DetailTypeHeader
        '
        Me.DetailTypeHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblPriorCharges, Me.txtDetailTypeHeader, Me.lblNewCharges})
        Me.DetailTypeHeader.DataField = "DetailType"
        Me.DetailTypeHeader.KeepTogether = True
        Me.DetailTypeHeader.Name = "DetailTypeHeader"
        '
        'lblPriorCharges
        '
        Me.lblPriorCharges.Height = 0.1666667!
        Me.lblPriorCharges.HyperLink = Nothing
        Me.lblPriorCharges.Left = 2.291667!
        Me.lblPriorCharges.Name = "lblPriorCharges"
        Me.lblPriorCharges.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align:" &
    " left"
        Me.lblPriorCharges.Tag = ""
        Me.lblPriorCharges.Text = "Payment - Thank You"
        Me.lblPriorCharges.Top = 0!
        Me.lblPriorCharges.Width = 2.791667!
        '
        'txtDetailTypeHeader
        '
        Me.txtDetailTypeHeader.DataField = "DetailType"
        Me.txtDetailTypeHeader.Height = 0.1458333!
        Me.txtDetailTypeHeader.Left = 1.0!
        Me.txtDetailTypeHeader.Name = "txtDetailTypeHeader"
        Me.txtDetailTypeHeader.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: left"
        Me.txtDetailTypeHeader.Tag = ""
        Me.txtDetailTypeHeader.Text = "DetailType"
        Me.txtDetailTypeHeader.Top = 0!
        Me.txtDetailTypeHeader.Visible = False
        Me.txtDetailTypeHeader.Width = 0.6145833!
        '
        'lblNewCharges
        '
        Me.lblNewCharges.Height = 0.1666667!
        Me.lblNewCharges.HyperLink = Nothing
        Me.lblNewCharges.Left = 2.292!
        Me.lblNewCharges.Name = "lblNewCharges"
        Me.lblNewCharges.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align:" &
    " left"
        Me.lblNewCharges.Tag = ""
        Me.lblNewCharges.Text = "New charges/credits/adjustments"
        Me.lblNewCharges.Top = 0!
        Me.lblNewCharges.Width = 2.791667!
        '
        'DetailTypeFooter
        '
        Me.DetailTypeFooter.CanGrow = False
        Me.DetailTypeFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPriorTotal, Me.lblPriorTotal, Me.txtDetailTypeFooter, Me.lblCurrentTotal, Me.txtCurrentTotal})
        Me.DetailTypeFooter.Height = 0.583!
        Me.DetailTypeFooter.KeepTogether = True
        Me.DetailTypeFooter.Name = "DetailTypeFooter"
        '
        'txtPriorTotal
        '
        Me.txtPriorTotal.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txtPriorTotal.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txtPriorTotal.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txtPriorTotal.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txtPriorTotal.CanGrow = False
        Me.txtPriorTotal.DataField = "PriorTotal"
        Me.txtPriorTotal.Height = 0.1666667!
        Me.txtPriorTotal.Left = 6.140625!
        Me.txtPriorTotal.Name = "txtPriorTotal"
        Me.txtPriorTotal.OutputFormat = resources.GetString("txtPriorTotal.OutputFormat")
        Me.txtPriorTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
        Me.txtPriorTotal.Tag = ""
        Me.txtPriorTotal.Text = "PriorTotal"
        Me.txtPriorTotal.Top = 0.0260417!
        Me.txtPriorTotal.Visible = False
        Me.txtPriorTotal.Width = 1.416667!
        '
        'lblPriorTotal
        '
        Me.lblPriorTotal.Height = 0.1770833!
        Me.lblPriorTotal.HyperLink = Nothing
        Me.lblPriorTotal.Left = 3.463542!
        Me.lblPriorTotal.Name = "lblPriorTotal"
        Me.lblPriorTotal.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
        Me.lblPriorTotal.Tag = ""
        Me.lblPriorTotal.Text = "Prior charges/adjustments/payments"
        Me.lblPriorTotal.Top = 0.03645837!
        Me.lblPriorTotal.Visible = False
        Me.lblPriorTotal.Width = 2.583333!
        '
        'txtDetailTypeFooter
        '
        Me.txtDetailTypeFooter.DataField = "DetailType"
        Me.txtDetailTypeFooter.Height = 0.1458333!
        Me.txtDetailTypeFooter.Left = 0.08854175!
        Me.txtDetailTypeFooter.Name = "txtDetailTypeFooter"
        Me.txtDetailTypeFooter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: left"
        Me.txtDetailTypeFooter.Tag = ""
        Me.txtDetailTypeFooter.Text = "DetailType"
        Me.txtDetailTypeFooter.Top = 0.0260417!
        Me.txtDetailTypeFooter.Visible = False
        Me.txtDetailTypeFooter.Width = 0.6145833!
        '
        'lblCurrentTotal
        '
        Me.lblCurrentTotal.Height = 0.1770833!
        Me.lblCurrentTotal.HyperLink = Nothing
        Me.lblCurrentTotal.Left = 3.463542!
        Me.lblCurrentTotal.Name = "lblCurrentTotal"
        Me.lblCurrentTotal.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: right"
        Me.lblCurrentTotal.Tag = ""
        Me.lblCurrentTotal.Text = "New charges/credits/adjustments"
        Me.lblCurrentTotal.Top = 0.04687497!
        Me.lblCurrentTotal.Visible = False
        Me.lblCurrentTotal.Width = 2.583333!
        '
        'txtCurrentTotal
        '
        Me.txtCurrentTotal.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txtCurrentTotal.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txtCurrentTotal.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txtCurrentTotal.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txtCurrentTotal.CanGrow = False
        Me.txtCurrentTotal.DataField = "CurrentTotal"
        Me.txtCurrentTotal.Height = 0.1666667!
        Me.txtCurrentTotal.Left = 6.140625!
        Me.txtCurrentTotal.Name = "txtCurrentTotal"
        Me.txtCurrentTotal.OutputFormat = resources.GetString("txtCurrentTotal.OutputFormat")
        Me.txtCurrentTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
        Me.txtCurrentTotal.Tag = ""
        Me.txtCurrentTotal.Text = "CurrentTotal"
        Me.txtCurrentTotal.Top = 0.0260417!
        Me.txtCurrentTotal.Visible = False
        Me.txtCurrentTotal.Width = 1.416667!
        '
        'FamilyFeeStatementReport_TALREVAN
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.3!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.60375!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.DetailTypeHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.DetailTypeFooter)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
            "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblParentFees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartingPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCityStZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemittanceName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemittanceAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemittanceCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalTotalDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalAmnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalAmountDueIDF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCreditBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemittanceState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemittanceZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTearOffComments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemittanceInstructions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemarksSection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCredit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPriorCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailTypeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNewCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPriorTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailTypeFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCurrentTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrentTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents lblParentFees As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStatementPeriod As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPageFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStartingPage As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyCityStZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line45 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCityStZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents DetailTypeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents DetailTypeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Text112 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text113 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPriorCharges As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDetailTypeHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblNewCharges As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtInvoiceID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtInvoiceDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPriorCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPriorTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPriorTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDetailTypeFooter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblCurrentTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCurrentTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtRemittanceName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRemittanceAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRemittanceCity As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDueDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFinalTotalDue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblTotalAmnt As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDueDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalAmountDueIDF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblCreditBalance As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtRemittanceState As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRemittanceZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTearOffComments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRemittanceInstructions As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRemarksSection As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents lblCredit As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.ComponentModel
Imports System.Drawing

Partial Public Class VoucherHistoryReport_ChildMonth
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VoucherHistoryReport_ChildMonth))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line44 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtReportDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.CriteriaHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtVoucherDateStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtVoucherDateStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtVoucherNoStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtVoucherNoStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBatchNoStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBatchNoStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtServStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtServDateStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPayeeStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPayeeStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFiscalYearStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFiscalYearStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCheckNoStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCheckNoStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialistID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtControlNoStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtControlNoStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CriteriaFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.LabelHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LabelFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTaxID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTaxID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox32 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox33 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox34 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.VoucherIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.VoucherIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PrimaryLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PrimaryLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PrimaryFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PrimaryFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ServiceYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ServiceYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ServiceMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ServiceMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox35 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox36 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox37 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox38 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text82 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text83 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text84 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text119 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text120 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label122 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text107 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label144 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox39 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReportDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherDateStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherDateStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServDateStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayeeStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayeeStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiscalYearStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiscalYearStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckNoStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckNoStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtControlNoStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtControlNoStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTaxID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTaxID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox30, Me.TextBox27, Me.TextBox10, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox8, Me.TextBox28, Me.TextBox29})
        Me.Detail.Height = 0.1667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = False
        Me.TextBox30.DataField = "ChildTotal"
        Me.TextBox30.Height = 0.1666667!
        Me.TextBox30.Left = 0.0!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Style = "background-color: LightBlue; color: Black; font-size: 8pt; font-weight: bold; tex" & _
    "t-align: left"
        Me.TextBox30.Tag = ""
        Me.TextBox30.Text = "ChildTotal"
        Me.TextBox30.Top = 0.0!
        Me.TextBox30.Visible = False
        Me.TextBox30.Width = 0.5!
        '
        'TextBox27
        '
        Me.TextBox27.CanGrow = False
        Me.TextBox27.DataField = "PriorTotal"
        Me.TextBox27.Height = 0.1667!
        Me.TextBox27.Left = 7.792!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox27.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox27.Tag = ""
        Me.TextBox27.Text = "PriorTotal"
        Me.TextBox27.Top = 0.0!
        Me.TextBox27.Width = 0.875!
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.DataField = "ProviderID"
        Me.TextBox10.Height = 0.1667!
        Me.TextBox10.Left = 1.042!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "ProviderID"
        Me.TextBox10.Top = 0.0!
        Me.TextBox10.Width = 0.4583!
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = False
        Me.TextBox12.DataField = "ChildID"
        Me.TextBox12.Height = 0.1667!
        Me.TextBox12.Left = 1.542!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "ChildID"
        Me.TextBox12.Top = 0.0!
        Me.TextBox12.Width = 0.4167!
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = False
        Me.TextBox13.DataField = "ChildName"
        Me.TextBox13.Height = 0.1667!
        Me.TextBox13.Left = 2.0003!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "ChildName"
        Me.TextBox13.Top = 0.0!
        Me.TextBox13.Width = 1.1667!
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "ProgramName"
        Me.TextBox14.Height = 0.1667!
        Me.TextBox14.Left = 3.2086!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: justify"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "ProgramName"
        Me.TextBox14.Top = 0.0!
        Me.TextBox14.Width = 0.8333!
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = False
        Me.TextBox20.DataField = "StartDate"
        Me.TextBox20.Height = 0.1667!
        Me.TextBox20.Left = 4.0836!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.OutputFormat = "M/d/yy"
        Me.TextBox20.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = "StartDate"
        Me.TextBox20.Top = 0.0!
        Me.TextBox20.Width = 0.5833!
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = False
        Me.TextBox21.DataField = "StopDate"
        Me.TextBox21.Height = 0.1667!
        Me.TextBox21.Left = 4.7086!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.OutputFormat = "M/d/yy"
        Me.TextBox21.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox21.Tag = ""
        Me.TextBox21.Text = "StopDate"
        Me.TextBox21.Top = 0.0!
        Me.TextBox21.Width = 0.5833!
        '
        'TextBox22
        '
        Me.TextBox22.CanGrow = False
        Me.TextBox22.DataField = "PaymentType"
        Me.TextBox22.Height = 0.1667!
        Me.TextBox22.Left = 5.3336!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: justify"
        Me.TextBox22.Tag = ""
        Me.TextBox22.Text = "PaymentType"
        Me.TextBox22.Top = 0.0!
        Me.TextBox22.Width = 0.5833!
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = False
        Me.TextBox23.DataField = "RateType"
        Me.TextBox23.Height = 0.1667!
        Me.TextBox23.Left = 5.9586!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox23.Tag = ""
        Me.TextBox23.Text = "RateType"
        Me.TextBox23.Top = 0.0!
        Me.TextBox23.Width = 0.4583!
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = False
        Me.TextBox24.DataField = "CareTimeID"
        Me.TextBox24.Height = 0.1667!
        Me.TextBox24.Left = 6.4586!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox24.Tag = ""
        Me.TextBox24.Text = "CareTiime"
        Me.TextBox24.Top = 0.0!
        Me.TextBox24.Width = 0.4167!
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = False
        Me.TextBox25.DataField = "Units"
        Me.TextBox25.Height = 0.1667!
        Me.TextBox25.Left = 6.917!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.OutputFormat = "#,##0"
        Me.TextBox25.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox25.Tag = ""
        Me.TextBox25.Text = "Units"
        Me.TextBox25.Top = 0.0!
        Me.TextBox25.Width = 0.2917!
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = False
        Me.TextBox26.DataField = "Rate"
        Me.TextBox26.Height = 0.1667!
        Me.TextBox26.Left = 7.2503!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox26.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox26.Tag = ""
        Me.TextBox26.Text = "Rate"
        Me.TextBox26.Top = 0.0!
        Me.TextBox26.Width = 0.5!
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.DataField = "LedgerDate"
        Me.TextBox8.Height = 0.1667!
        Me.TextBox8.Left = 0.3753002!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = "M/d/yy"
        Me.TextBox8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "LedgerDate"
        Me.TextBox8.Top = 0.0!
        Me.TextBox8.Width = 0.625!
        '
        'TextBox28
        '
        Me.TextBox28.CanGrow = False
        Me.TextBox28.DataField = "CurrentTotal"
        Me.TextBox28.Height = 0.1667!
        Me.TextBox28.Left = 8.7086!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox28.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox28.Tag = ""
        Me.TextBox28.Text = "CurrentTotal"
        Me.TextBox28.Top = 0.0!
        Me.TextBox28.Width = 0.875!
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = False
        Me.TextBox29.DataField = "Total"
        Me.TextBox29.Height = 0.1667!
        Me.TextBox29.Left = 9.625!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox29.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox29.Tag = ""
        Me.TextBox29.Text = "Total"
        Me.TextBox29.Top = 0.0!
        Me.TextBox29.Width = 0.875!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label9, Me.Line44, Me.ReportInfo1, Me.ReportInfo2})
        Me.PageFooter.Height = 0.375!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label9
        '
        Me.Label9.Height = 0.1667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.021!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
    "ont-weight: normal; text-align: center; text-decoration: none"
        Me.Label9.Tag = ""
        Me.Label9.Text = "CARE"
        Me.Label9.Top = 0.175!
        Me.Label9.Width = 10.458!
        '
        'Line44
        '
        Me.Line44.Height = 0.0!
        Me.Line44.Left = 0.0!
        Me.Line44.LineColor = System.Drawing.Color.Silver
        Me.Line44.LineWeight = 3.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Tag = ""
        Me.Line44.Top = 0.1666667!
        Me.Line44.Width = 10.5!
        Me.Line44.X1 = 0.0!
        Me.Line44.X2 = 10.5!
        Me.Line44.Y1 = 0.1666667!
        Me.Line44.Y2 = 0.1666667!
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
        Me.ReportInfo1.Top = 0.167!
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
        Me.ReportInfo2.Top = 0.167!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.txtReportDate, Me.Label86})
        Me.ReportHeader.Height = 0.4583333!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.375!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: Navy; font-size: 20pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Voucher History Detail By Child/Month"
        Me.lblTitle.Top = 0.04166667!
        Me.lblTitle.Width = 6.916667!
        '
        'txtReportDate
        '
        Me.txtReportDate.DataField = "ReportDate"
        Me.txtReportDate.Height = 0.2083333!
        Me.txtReportDate.Left = 9.416667!
        Me.txtReportDate.Name = "txtReportDate"
        Me.txtReportDate.OutputFormat = "M/d/yyyy"
        Me.txtReportDate.Style = "color: Black; font-weight: bold; text-align: right"
        Me.txtReportDate.Tag = ""
        Me.txtReportDate.Text = "ReportDate"
        Me.txtReportDate.Top = 0.04166667!
        Me.txtReportDate.Width = 1.041667!
        '
        'Label86
        '
        Me.Label86.Height = 0.2083333!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 8.833333!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Navy; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label86.Tag = ""
        Me.Label86.Text = "As Of:"
        Me.Label86.Top = 0.04166667!
        Me.Label86.Width = 0.5833333!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label80, Me.Text82, Me.Text83, Me.Text84, Me.Text119, Me.Text120, Me.Label122, Me.Label106, Me.Text107, Me.Label144, Me.Label33, Me.TextBox9, Me.Label69, Me.TextBox39})
        Me.ReportFooter.Height = 0.3333333!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'CriteriaHeader
        '
        Me.CriteriaHeader.BackColor = System.Drawing.Color.White
        Me.CriteriaHeader.CanGrow = False
        Me.CriteriaHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtVoucherDateStart, Me.Label11, Me.Label12, Me.txtVoucherDateStop, Me.txtProgramID, Me.Label13, Me.txtFamilyID, Me.Label41, Me.txtVoucherNoStart, Me.Label43, Me.Label44, Me.txtVoucherNoStop, Me.txtChildID, Me.Label47, Me.txtBatchNoStart, Me.Label49, Me.Label50, Me.txtBatchNoStop, Me.txtProviderID, Me.Label54, Me.Label14, Me.txtServStartDate, Me.Label67, Me.Label68, Me.txtServDateStop, Me.Label48, Me.txtPayeeStart, Me.Label71, Me.Label72, Me.txtPayeeStop, Me.Label15, Me.txtFiscalYearStart, Me.Label16, Me.Label17, Me.txtFiscalYearStop, Me.txtCheckNoStart, Me.Label18, Me.Label29, Me.txtCheckNoStop, Me.txtSpecialistID, Me.Label32, Me.txtControlNoStart, Me.Label34, Me.Label35, Me.txtControlNoStop, Me.Text16, Me.Label40, Me.Label42, Me.Label45, Me.Label46, Me.Label62, Me.Label63})
        Me.CriteriaHeader.Height = 1.26075!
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
        Me.txtVoucherDateStart.Left = 7.864585!
        Me.txtVoucherDateStart.Name = "txtVoucherDateStart"
        Me.txtVoucherDateStart.OutputFormat = "M/d/yyyy"
        Me.txtVoucherDateStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-" & _
    "size: 8pt; font-weight: normal; text-align: left"
        Me.txtVoucherDateStart.Tag = "SourceCriteria=VoucherDateStart;DataType=8"
        Me.txtVoucherDateStart.Text = "Cri_VoucherDateStart"
        Me.txtVoucherDateStart.Top = 0.4166667!
        Me.txtVoucherDateStart.Width = 0.8333333!
        '
        'Label11
        '
        Me.Label11.Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 7.020836!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" & _
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Voucher Date:"
        Me.Label11.Top = 0.4166667!
        Me.Label11.Width = 0.8020833!
        '
        'Label12
        '
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 8.718753!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: norm" & _
    "al; text-align: center"
        Me.Label12.Tag = ""
        Me.Label12.Text = "to:"
        Me.Label12.Top = 0.4166667!
        Me.Label12.Width = 0.25!
        '
        'txtVoucherDateStop
        '
        Me.txtVoucherDateStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherDateStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherDateStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherDateStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherDateStop.DataField = "Cri_VoucherDateStop"
        Me.txtVoucherDateStop.Height = 0.1666667!
        Me.txtVoucherDateStop.Left = 8.968753!
        Me.txtVoucherDateStop.Name = "txtVoucherDateStop"
        Me.txtVoucherDateStop.OutputFormat = "M/d/yyyy"
        Me.txtVoucherDateStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-" & _
    "size: 8pt; font-weight: normal; text-align: left"
        Me.txtVoucherDateStop.Tag = "SourceCriteria=VoucherDateStop;DataType=8"
        Me.txtVoucherDateStop.Text = "Cri_VoucherDateStop"
        Me.txtVoucherDateStop.Top = 0.4166667!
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
        Me.txtProgramID.Left = 1.28125!
        Me.txtProgramID.Name = "txtProgramID"
        Me.txtProgramID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" & _
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtProgramID.Tag = "SourceCriteria=ProgramID;DataType=19"
        Me.txtProgramID.Text = "Cri_ProgramID"
        Me.txtProgramID.Top = 0.8333333!
        Me.txtProgramID.Width = 2.458333!
        '
        'Label13
        '
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.375!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" & _
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Program ID:"
        Me.Label13.Top = 0.8333333!
        Me.Label13.Width = 0.8645833!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyID.DataField = "Cri_FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 1.28125!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" & _
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtFamilyID.Tag = "SourceCriteria=FamilyID;DataType=19"
        Me.txtFamilyID.Text = "Cri_FamilyID"
        Me.txtFamilyID.Top = 1.041667!
        Me.txtFamilyID.Width = 2.458333!
        '
        'Label41
        '
        Me.Label41.Height = 0.1666667!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.375!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" & _
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label41.Tag = ""
        Me.Label41.Text = "Family ID:"
        Me.Label41.Top = 1.041667!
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
        Me.txtVoucherNoStart.Left = 4.833334!
        Me.txtVoucherNoStart.Name = "txtVoucherNoStart"
        Me.txtVoucherNoStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" & _
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtVoucherNoStart.Tag = "SourceCriteria=VoucherIDStart;DataType=19"
        Me.txtVoucherNoStart.Text = "Cri_VoucherIDStart"
        Me.txtVoucherNoStart.Top = 1.041667!
        Me.txtVoucherNoStart.Width = 0.8333333!
        '
        'Label43
        '
        Me.Label43.Height = 0.1666667!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 4.0!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" & _
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = "Voucher No:"
        Me.Label43.Top = 1.041667!
        Me.Label43.Width = 0.7916667!
        '
        'Label44
        '
        Me.Label44.Height = 0.1666667!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 5.666667!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: norm" & _
    "al; text-align: center"
        Me.Label44.Tag = ""
        Me.Label44.Text = "to:"
        Me.Label44.Top = 1.041667!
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
        Me.txtVoucherNoStop.Left = 5.916667!
        Me.txtVoucherNoStop.Name = "txtVoucherNoStop"
        Me.txtVoucherNoStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" & _
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtVoucherNoStop.Tag = "SourceCriteria=VoucherIDStop;DataType=19"
        Me.txtVoucherNoStop.Text = "Cri_VoucherIDStop"
        Me.txtVoucherNoStop.Top = 1.041667!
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
        Me.txtChildID.Left = 4.833334!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" & _
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtChildID.Tag = "SourceCriteria=ChildID;DataType=19"
        Me.txtChildID.Text = "Cri_ChildID"
        Me.txtChildID.Top = 0.2083333!
        Me.txtChildID.Width = 0.8333333!
        '
        'Label47
        '
        Me.Label47.Height = 0.1666667!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 4.0!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" & _
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label47.Tag = ""
        Me.Label47.Text = "Child ID:"
        Me.Label47.Top = 0.2083333!
        Me.Label47.Width = 0.7916667!
        '
        'txtBatchNoStart
        '
        Me.txtBatchNoStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBatchNoStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBatchNoStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBatchNoStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBatchNoStart.DataField = "Cri_BatchIDStart"
        Me.txtBatchNoStart.Height = 0.1666667!
        Me.txtBatchNoStart.Left = 4.833334!
        Me.txtBatchNoStart.Name = "txtBatchNoStart"
        Me.txtBatchNoStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" & _
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtBatchNoStart.Tag = "SourceCriteria=BatchIDStart;DataType=19"
        Me.txtBatchNoStart.Text = "Cri_BatchIDStart"
        Me.txtBatchNoStart.Top = 0.8333333!
        Me.txtBatchNoStart.Width = 0.8333333!
        '
        'Label49
        '
        Me.Label49.Height = 0.1666667!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 4.0!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" & _
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label49.Tag = ""
        Me.Label49.Text = "Batch No:"
        Me.Label49.Top = 0.8333333!
        Me.Label49.Width = 0.7916667!
        '
        'Label50
        '
        Me.Label50.Height = 0.1666667!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 5.666667!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: norm" & _
    "al; text-align: center"
        Me.Label50.Tag = ""
        Me.Label50.Text = "to:"
        Me.Label50.Top = 0.8333333!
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
        Me.txtBatchNoStop.Left = 5.916667!
        Me.txtBatchNoStop.Name = "txtBatchNoStop"
        Me.txtBatchNoStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" & _
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtBatchNoStop.Tag = "SourceCriteria=BatchIDStop;DataType=19"
        Me.txtBatchNoStop.Text = "Cri_BatchIDStop"
        Me.txtBatchNoStop.Top = 0.8333333!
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
        Me.txtProviderID.Left = 1.28125!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" & _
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
        Me.Label54.Left = 0.375!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" & _
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Provider ID:"
        Me.Label54.Top = 0.2083333!
        Me.Label54.Width = 0.8645833!
        '
        'Label14
        '
        Me.Label14.Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.0!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" & _
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Payment Type:"
        Me.Label14.Top = 0.0!
        Me.Label14.Width = 0.8272528!
        '
        'txtServStartDate
        '
        Me.txtServStartDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtServStartDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtServStartDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtServStartDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtServStartDate.DataField = "Cri_ServDateStart"
        Me.txtServStartDate.Height = 0.1666667!
        Me.txtServStartDate.Left = 7.864585!
        Me.txtServStartDate.Name = "txtServStartDate"
        Me.txtServStartDate.OutputFormat = "M/d/yyyy"
        Me.txtServStartDate.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-" & _
    "size: 8pt; font-weight: normal; text-align: left"
        Me.txtServStartDate.Tag = "SourceCriteria=ServDateStart;DataType=8"
        Me.txtServStartDate.Text = "Cri_ServDateStart"
        Me.txtServStartDate.Top = 0.625!
        Me.txtServStartDate.Width = 0.8333333!
        '
        'Label67
        '
        Me.Label67.Height = 0.1666667!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 7.020836!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" & _
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label67.Tag = ""
        Me.Label67.Text = "Service Date:"
        Me.Label67.Top = 0.625!
        Me.Label67.Width = 0.8020833!
        '
        'Label68
        '
        Me.Label68.Height = 0.1666667!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 8.718753!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: norm" & _
    "al; text-align: center"
        Me.Label68.Tag = ""
        Me.Label68.Text = "to:"
        Me.Label68.Top = 0.625!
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
        Me.txtServDateStop.Left = 8.968753!
        Me.txtServDateStop.Name = "txtServDateStop"
        Me.txtServDateStop.OutputFormat = "M/d/yyyy"
        Me.txtServDateStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-" & _
    "size: 8pt; font-weight: normal; text-align: left"
        Me.txtServDateStop.Tag = "SourceCriteria=ServDateStop;DataType=8"
        Me.txtServDateStop.Text = "Cri_ServDateStop"
        Me.txtServDateStop.Top = 0.625!
        Me.txtServDateStop.Width = 0.8333333!
        '
        'Label48
        '
        Me.Label48.Height = 0.1666667!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.375!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" & _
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
        Me.txtPayeeStart.Left = 4.833334!
        Me.txtPayeeStart.Name = "txtPayeeStart"
        Me.txtPayeeStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" & _
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtPayeeStart.Tag = "SourceCriteria=PayeeStart;DataType=10"
        Me.txtPayeeStart.Text = "Cri_PayeeStart"
        Me.txtPayeeStart.Top = 0.625!
        Me.txtPayeeStart.Width = 0.8333333!
        '
        'Label71
        '
        Me.Label71.Height = 0.1666667!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 4.0!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" & _
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label71.Tag = ""
        Me.Label71.Text = "Payee:"
        Me.Label71.Top = 0.625!
        Me.Label71.Width = 0.7916667!
        '
        'Label72
        '
        Me.Label72.Height = 0.1666667!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 5.666667!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: norm" & _
    "al; text-align: center"
        Me.Label72.Tag = ""
        Me.Label72.Text = "to:"
        Me.Label72.Top = 0.625!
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
        Me.txtPayeeStop.Left = 5.916667!
        Me.txtPayeeStop.Name = "txtPayeeStop"
        Me.txtPayeeStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" & _
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtPayeeStop.Tag = "SourceCriteria=PayeeStop;DataType=10"
        Me.txtPayeeStop.Text = "Cri_PayeeStop"
        Me.txtPayeeStop.Top = 0.625!
        Me.txtPayeeStop.Width = 0.8333333!
        '
        'Label15
        '
        Me.Label15.Height = 0.1666667!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.375!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" & _
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Provider Type:"
        Me.Label15.Top = 0.4166667!
        Me.Label15.Width = 0.8645833!
        '
        'txtFiscalYearStart
        '
        Me.txtFiscalYearStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFiscalYearStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFiscalYearStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFiscalYearStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFiscalYearStart.DataField = "Cri_FiscalStart"
        Me.txtFiscalYearStart.Height = 0.1666667!
        Me.txtFiscalYearStart.Left = 7.864585!
        Me.txtFiscalYearStart.Name = "txtFiscalYearStart"
        Me.txtFiscalYearStart.OutputFormat = "M/d/yyyy"
        Me.txtFiscalYearStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-" & _
    "size: 8pt; font-weight: normal; text-align: left"
        Me.txtFiscalYearStart.Tag = "SourceCriteria=VoucherDateStart;DataType=8"
        Me.txtFiscalYearStart.Text = "Cri_FiscalStart"
        Me.txtFiscalYearStart.Top = 0.2083333!
        Me.txtFiscalYearStart.Width = 0.8333333!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 7.020836!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" & _
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Fiscal Year:"
        Me.Label16.Top = 0.2083333!
        Me.Label16.Width = 0.8020833!
        '
        'Label17
        '
        Me.Label17.Height = 0.1666667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 8.718753!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: norm" & _
    "al; text-align: center"
        Me.Label17.Tag = ""
        Me.Label17.Text = "to:"
        Me.Label17.Top = 0.2083333!
        Me.Label17.Width = 0.25!
        '
        'txtFiscalYearStop
        '
        Me.txtFiscalYearStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFiscalYearStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFiscalYearStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFiscalYearStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFiscalYearStop.DataField = "Cri_FiscalStop"
        Me.txtFiscalYearStop.Height = 0.1666667!
        Me.txtFiscalYearStop.Left = 8.968753!
        Me.txtFiscalYearStop.Name = "txtFiscalYearStop"
        Me.txtFiscalYearStop.OutputFormat = "M/d/yyyy"
        Me.txtFiscalYearStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-" & _
    "size: 8pt; font-weight: normal; text-align: left"
        Me.txtFiscalYearStop.Tag = "SourceCriteria=VoucherDateStop;DataType=8"
        Me.txtFiscalYearStop.Text = "Cri_FiscalStop"
        Me.txtFiscalYearStop.Top = 0.2083333!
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
        Me.txtCheckNoStart.Left = 7.874308!
        Me.txtCheckNoStart.Name = "txtCheckNoStart"
        Me.txtCheckNoStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" & _
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtCheckNoStart.Tag = "SourceCriteria=VoucherIDStart;DataType=19"
        Me.txtCheckNoStart.Text = "Cri_CheckStart"
        Me.txtCheckNoStart.Top = 0.0!
        Me.txtCheckNoStart.Width = 0.8326389!
        '
        'Label18
        '
        Me.Label18.Height = 0.1666667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 7.020836!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" & _
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label18.Tag = ""
        Me.Label18.Text = "Check No:"
        Me.Label18.Top = 0.0!
        Me.Label18.Width = 0.8020833!
        '
        'Label29
        '
        Me.Label29.Height = 0.1666667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 8.718059!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: norm" & _
    "al; text-align: center"
        Me.Label29.Tag = ""
        Me.Label29.Text = "to:"
        Me.Label29.Top = 0.0!
        Me.Label29.Width = 0.25!
        '
        'txtCheckNoStop
        '
        Me.txtCheckNoStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCheckNoStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCheckNoStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCheckNoStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCheckNoStop.DataField = "Cri_CheckStop"
        Me.txtCheckNoStop.Height = 0.1666667!
        Me.txtCheckNoStop.Left = 8.968753!
        Me.txtCheckNoStop.Name = "txtCheckNoStop"
        Me.txtCheckNoStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" & _
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtCheckNoStop.Tag = "SourceCriteria=VoucherIDStop;DataType=19"
        Me.txtCheckNoStop.Text = "Cri_CheckStop"
        Me.txtCheckNoStop.Top = 0.0!
        Me.txtCheckNoStop.Width = 0.8430555!
        '
        'txtSpecialistID
        '
        Me.txtSpecialistID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistID.DataField = "Cri_SpecialistID"
        Me.txtSpecialistID.Height = 0.1666667!
        Me.txtSpecialistID.Left = 4.833334!
        Me.txtSpecialistID.Name = "txtSpecialistID"
        Me.txtSpecialistID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" & _
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtSpecialistID.Tag = "SourceCriteria=SpecialistID;DataType=19"
        Me.txtSpecialistID.Text = "Cri_SpecialistID"
        Me.txtSpecialistID.Top = 0.4166667!
        Me.txtSpecialistID.Width = 0.8333333!
        '
        'Label32
        '
        Me.Label32.Height = 0.1666667!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 4.0!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" & _
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Specialist ID:"
        Me.Label32.Top = 0.4166667!
        Me.Label32.Width = 0.7916667!
        '
        'txtControlNoStart
        '
        Me.txtControlNoStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtControlNoStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtControlNoStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtControlNoStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtControlNoStart.DataField = "Cri_ControlNumberStart"
        Me.txtControlNoStart.Height = 0.1666667!
        Me.txtControlNoStart.Left = 7.874308!
        Me.txtControlNoStart.Name = "txtControlNoStart"
        Me.txtControlNoStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-" & _
    "size: 8pt; font-weight: normal; text-align: left"
        Me.txtControlNoStart.Tag = "SourceCriteria=ControlNoStart;DataType=8"
        Me.txtControlNoStart.Text = "Cri_ControlNumberStart"
        Me.txtControlNoStart.Top = 0.8333333!
        Me.txtControlNoStart.Width = 0.8326389!
        '
        'Label34
        '
        Me.Label34.Height = 0.1666667!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 7.020836!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" & _
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label34.Tag = ""
        Me.Label34.Text = "Control No:"
        Me.Label34.Top = 0.8333333!
        Me.Label34.Width = 0.8020833!
        '
        'Label35
        '
        Me.Label35.Height = 0.1666667!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 8.718753!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: norm" & _
    "al; text-align: center"
        Me.Label35.Tag = ""
        Me.Label35.Text = "to:"
        Me.Label35.Top = 0.8333333!
        Me.Label35.Width = 0.25!
        '
        'txtControlNoStop
        '
        Me.txtControlNoStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtControlNoStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtControlNoStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtControlNoStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtControlNoStop.DataField = "Cri_ControlNumberStop"
        Me.txtControlNoStop.Height = 0.1666667!
        Me.txtControlNoStop.Left = 8.968753!
        Me.txtControlNoStop.Name = "txtControlNoStop"
        Me.txtControlNoStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-" & _
    "size: 8pt; font-weight: normal; text-align: left"
        Me.txtControlNoStop.Tag = "SourceCriteria=ControlNoStop;DataType=8"
        Me.txtControlNoStop.Text = "Cri_ControlNumberStop"
        Me.txtControlNoStop.Top = 0.8333333!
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
        Me.Text16.Left = 1.291667!
        Me.Text16.Name = "Text16"
        Me.Text16.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" & _
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.Text16.Tag = "SourceCriteria=ProgramID;DataType=19"
        Me.Text16.Text = "Cri_ProgramGroup"
        Me.Text16.Top = 0.625!
        Me.Text16.Width = 2.458333!
        '
        'Label40
        '
        Me.Label40.Height = 0.1666667!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.375!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" & _
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label40.Tag = ""
        Me.Label40.Text = "Program Group:"
        Me.Label40.Top = 0.625!
        Me.Label40.Width = 0.8645833!
        '
        'Label42
        '
        Me.Label42.DataField = "Cri_DivisionName"
        Me.Label42.Height = 0.2!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 1.301253!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = ""
        Me.Label42.Text = "Cri_DivisionName"
        Me.Label42.Top = 0.0!
        Me.Label42.Width = 2.449!
        '
        'Label45
        '
        Me.Label45.DataField = "Cri_ProviderType"
        Me.Label45.Height = 0.158!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 1.301253!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = ""
        Me.Label45.Text = "Cri_ProviderType"
        Me.Label45.Top = 0.425!
        Me.Label45.Width = 2.449!
        '
        'Label46
        '
        Me.Label46.DataField = "Cri_PaymentType"
        Me.Label46.Height = 0.2!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 4.843253!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = ""
        Me.Label46.Text = "Cri_PaymentType"
        Me.Label46.Top = 0.0!
        Me.Label46.Width = 1.907!
        '
        'Label62
        '
        Me.Label62.Height = 0.1666667!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 7.01!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" & _
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label62.Tag = ""
        Me.Label62.Text = "Provider APID:"
        Me.Label62.Top = 1.042!
        Me.Label62.Width = 0.8645833!
        '
        'Label63
        '
        Me.Label63.DataField = "Cri_ProviderAPID"
        Me.Label63.Height = 0.2!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 7.886!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = ""
        Me.Label63.Text = "Cri_ProviderAPID"
        Me.Label63.Top = 1.009!
        Me.Label63.Width = 1.854746!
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
        Me.LabelHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label5, Me.Label2, Me.Label4, Me.Label3, Me.Label10, Me.Label27, Me.Label26, Me.Label25, Me.Label24, Me.Label23, Me.Label22, Me.Label21, Me.Label20, Me.Label19, Me.Line1})
        Me.LabelHeader.Height = 0.4166667!
        Me.LabelHeader.Name = "LabelHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.2917!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.375!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Navy; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label1.Tag = "Hide=1"
        Me.Label1.Text = "Voucher" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Date"
        Me.Label1.Top = 0.0002999977!
        Me.Label1.Width = 0.625!
        '
        'Label5
        '
        Me.Label5.Height = 0.2917!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.0417!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Navy; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label5.Tag = "Hide=1"
        Me.Label5.Text = "Provider " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ID"
        Me.Label5.Top = 0.0002999977!
        Me.Label5.Width = 0.4583!
        '
        'Label2
        '
        Me.Label2.Height = 0.2917!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.5417!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Navy; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label2.Tag = "Hide=1"
        Me.Label2.Text = "Child " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ID"
        Me.Label2.Top = 0.0002999977!
        Me.Label2.Width = 0.4167!
        '
        'Label4
        '
        Me.Label4.Height = 0.2917!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 2.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Navy; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label4.Tag = "Hide=1"
        Me.Label4.Text = "Child" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Name"
        Me.Label4.Top = 0.0002999977!
        Me.Label4.Width = 1.1667!
        '
        'Label3
        '
        Me.Label3.Height = 0.2917!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.2083!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Navy; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label3.Tag = "Hide=1"
        Me.Label3.Text = "Program" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Name"
        Me.Label3.Top = 0.0002999977!
        Me.Label3.Width = 0.8333!
        '
        'Label10
        '
        Me.Label10.Height = 0.2917!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.0833!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Navy; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label10.Tag = "Hide=1"
        Me.Label10.Text = "Service Start"
        Me.Label10.Top = 0.0!
        Me.Label10.Width = 0.5833!
        '
        'Label27
        '
        Me.Label27.Height = 0.2917!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 4.7083!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" & _
    " normal; text-align: center"
        Me.Label27.Tag = "Hide=1"
        Me.Label27.Text = "Service Stop"
        Me.Label27.Top = 0.0!
        Me.Label27.Width = 0.5833!
        '
        'Label26
        '
        Me.Label26.Height = 0.2917!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 5.333001!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" & _
    " normal; text-align: center"
        Me.Label26.Tag = "Hide=1"
        Me.Label26.Text = "Payment Type"
        Me.Label26.Top = 0.0002999977!
        Me.Label26.Width = 0.5833!
        '
        'Label25
        '
        Me.Label25.Height = 0.2917!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 5.9583!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" & _
    " normal; text-align: center"
        Me.Label25.Tag = "Hide=1"
        Me.Label25.Text = "Rate Type"
        Me.Label25.Top = 0.0002999977!
        Me.Label25.Width = 0.4583!
        '
        'Label24
        '
        Me.Label24.Height = 0.2917!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 6.4583!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" & _
    " normal; text-align: center"
        Me.Label24.Tag = "Hide=1"
        Me.Label24.Text = "Care Time"
        Me.Label24.Top = 0.0002999977!
        Me.Label24.Width = 0.4167!
        '
        'Label23
        '
        Me.Label23.Height = 0.2917!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 6.9167!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" & _
    " normal; text-align: center"
        Me.Label23.Tag = "Hide=1"
        Me.Label23.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Units"
        Me.Label23.Top = 0.0002999977!
        Me.Label23.Width = 0.2917!
        '
        'Label22
        '
        Me.Label22.Height = 0.2917!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 7.25!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" & _
    " normal; text-align: right"
        Me.Label22.Tag = "Hide=1"
        Me.Label22.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rate"
        Me.Label22.Top = 0.0002999977!
        Me.Label22.Width = 0.5!
        '
        'Label21
        '
        Me.Label21.Height = 0.2917!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 7.791701!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" & _
    " normal; text-align: right"
        Me.Label21.Tag = "DetachedLabel"
        Me.Label21.Text = "Prior " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Total"
        Me.Label21.Top = 0.0002999977!
        Me.Label21.Width = 0.875!
        '
        'Label20
        '
        Me.Label20.Height = 0.2917!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 8.708299!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" & _
    " normal; text-align: right"
        Me.Label20.Tag = "DetachedLabel"
        Me.Label20.Text = "Current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Month Total"
        Me.Label20.Top = 0.0002999977!
        Me.Label20.Width = 0.8708299!
        '
        'Label19
        '
        Me.Label19.Height = 0.2917!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 9.625!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" & _
    " normal; text-align: right"
        Me.Label19.Tag = "DetachedLabel"
        Me.Label19.Text = "YTD " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Total"
        Me.Label19.Top = 0.0!
        Me.Label19.Width = 0.875!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.375!
        Me.Line1.Width = 10.5!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.5!
        Me.Line1.Y1 = 0.375!
        Me.Line1.Y2 = 0.375!
        '
        'LabelFooter
        '
        Me.LabelFooter.Height = 0.0!
        Me.LabelFooter.Name = "LabelFooter"
        Me.LabelFooter.Visible = False
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label30, Me.TextBox5, Me.TextBox7, Me.Label31, Me.TextBox11, Me.lblTaxID, Me.txtTaxID})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 0.1667!
        Me.FamilyIDHeader.KeepTogether = True
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Label30
        '
        Me.Label30.Height = 0.1667!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.0!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" & _
    " bold; text-align: left; text-decoration: underline"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Family:"
        Me.Label30.Top = 0.0!
        Me.Label30.Width = 0.5!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "FamilyID"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 0.5!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "FamilyID"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 0.5833!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "=[PrimaryLastName] + "", "" + [PrimaryFirstName]"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 1.1667!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify; text-decora" & _
    "tion: underline"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "=[PrimaryLastName] & "", "" & [primaryfirstname]"
        Me.TextBox7.Top = 0.0!
        Me.TextBox7.Width = 3.1667!
        '
        'Label31
        '
        Me.Label31.Height = 0.1667!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 4.7083!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" & _
    " bold; text-align: left; text-decoration: underline"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Child Count:"
        Me.Label31.Top = 0.0!
        Me.Label31.Width = 0.7917!
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = False
        Me.TextBox11.DataField = "ChildCount"
        Me.TextBox11.Height = 0.1666667!
        Me.TextBox11.Left = 5.5417!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "ChildCount"
        Me.TextBox11.Top = 0.0!
        Me.TextBox11.Width = 0.4583!
        '
        'lblTaxID
        '
        Me.lblTaxID.Height = 0.1667!
        Me.lblTaxID.HyperLink = Nothing
        Me.lblTaxID.Left = 6.25!
        Me.lblTaxID.Name = "lblTaxID"
        Me.lblTaxID.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" & _
    " bold; text-align: left; text-decoration: underline"
        Me.lblTaxID.Tag = ""
        Me.lblTaxID.Text = "Tax ID:"
        Me.lblTaxID.Top = 0.0!
        Me.lblTaxID.Width = 0.5!
        '
        'txtTaxID
        '
        Me.txtTaxID.CanGrow = False
        Me.txtTaxID.DataField = "TaxID"
        Me.txtTaxID.Height = 0.1666667!
        Me.txtTaxID.Left = 6.7917!
        Me.txtTaxID.Name = "txtTaxID"
        Me.txtTaxID.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.txtTaxID.Tag = ""
        Me.txtTaxID.Text = "TaxID"
        Me.txtTaxID.Top = 0.0!
        Me.txtTaxID.Width = 1.5!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.CanGrow = False
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label28, Me.TextBox2, Me.TextBox4, Me.TextBox3, Me.TextBox6})
        Me.FamilyIDFooter.Height = 0.1667!
        Me.FamilyIDFooter.KeepTogether = True
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'Label28
        '
        Me.Label28.Height = 0.1563!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 6.134803!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" & _
    " bold; text-align: left"
        Me.Label28.Tag = "DetachedLabel"
        Me.Label28.Text = "Subtotal Family:"
        Me.Label28.Top = 0.0!
        Me.Label28.Width = 0.9583!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "FamilyID"
        Me.TextBox2.Height = 0.1667!
        Me.TextBox2.Left = 7.134806!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "FamilyID"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 0.5417!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "PriorTotal"
        Me.TextBox4.Height = 0.1667!
        Me.TextBox4.Left = 7.749403!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox4.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.TextBox4.SummaryGroup = "FamilyIDHeader"
        Me.TextBox4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "PriorTotal"
        Me.TextBox4.Top = 0.0!
        Me.TextBox4.Width = 0.875!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "CurrentTotal"
        Me.TextBox3.Height = 0.1667!
        Me.TextBox3.Left = 8.666!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox3.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.TextBox3.SummaryGroup = "FamilyIDHeader"
        Me.TextBox3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "CurrentTotal"
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 0.875!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "Total"
        Me.TextBox6.Height = 0.1667!
        Me.TextBox6.Left = 9.624403!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox6.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.TextBox6.SummaryGroup = "FamilyIDHeader"
        Me.TextBox6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "Total"
        Me.TextBox6.Top = 0.0!
        Me.TextBox6.Width = 0.875!
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.CanGrow = False
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0.0!
        Me.ChildIDHeader.KeepTogether = True
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label6, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34})
        Me.ChildIDFooter.Height = 0.1667!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'Label6
        '
        Me.Label6.Height = 0.1563!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 6.134803!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" & _
    " bold; text-align: left"
        Me.Label6.Tag = "DetachedLabel"
        Me.Label6.Text = "Subtotal Child:"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 0.9583!
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = False
        Me.TextBox31.DataField = "ChildID"
        Me.TextBox31.Height = 0.1667!
        Me.TextBox31.Left = 7.134806!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.TextBox31.Tag = ""
        Me.TextBox31.Text = "ChildID"
        Me.TextBox31.Top = 0.0!
        Me.TextBox31.Width = 0.5417!
        '
        'TextBox32
        '
        Me.TextBox32.DataField = "PriorTotal"
        Me.TextBox32.Height = 0.1667!
        Me.TextBox32.Left = 7.749403!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox32.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.TextBox32.SummaryGroup = "ChildIDHeader"
        Me.TextBox32.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox32.Tag = ""
        Me.TextBox32.Text = "PriorTotal"
        Me.TextBox32.Top = 0.0!
        Me.TextBox32.Width = 0.875!
        '
        'TextBox33
        '
        Me.TextBox33.DataField = "CurrentTotal"
        Me.TextBox33.Height = 0.1667!
        Me.TextBox33.Left = 8.666!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox33.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.TextBox33.SummaryGroup = "ChildIDHeader"
        Me.TextBox33.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox33.Tag = ""
        Me.TextBox33.Text = "CurrentTotal"
        Me.TextBox33.Top = 0.0!
        Me.TextBox33.Width = 0.875!
        '
        'TextBox34
        '
        Me.TextBox34.DataField = "Total"
        Me.TextBox34.Height = 0.1667!
        Me.TextBox34.Left = 9.624403!
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox34.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.TextBox34.SummaryGroup = "ChildIDHeader"
        Me.TextBox34.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox34.Tag = ""
        Me.TextBox34.Text = "Total"
        Me.TextBox34.Top = 0.0!
        Me.TextBox34.Width = 0.875!
        '
        'VoucherIDHeader
        '
        Me.VoucherIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label7, Me.Label36, Me.TextBox18, Me.Label37, Me.TextBox17, Me.TextBox1, Me.Label38, Me.TextBox19, Me.TextBox16, Me.Label39, Me.TextBox15})
        Me.VoucherIDHeader.DataField = "VoucherID"
        Me.VoucherIDHeader.KeepTogether = True
        Me.VoucherIDHeader.Name = "VoucherIDHeader"
        '
        'Label7
        '
        Me.Label7.Height = 0.1667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.625!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" & _
    " bold; text-align: left; text-decoration: underline"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Payee:"
        Me.Label7.Top = 0.042!
        Me.Label7.Width = 0.4790001!
        '
        'Label36
        '
        Me.Label36.Height = 0.1667!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.125!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" & _
    " bold; text-align: left; text-decoration: underline"
        Me.Label36.Tag = ""
        Me.Label36.Text = "Batch No:"
        Me.Label36.Top = 0.042!
        Me.Label36.Width = 0.625!
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = False
        Me.TextBox18.DataField = "BatchID"
        Me.TextBox18.Height = 0.1666667!
        Me.TextBox18.Left = 0.75!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: justify"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "BatchID"
        Me.TextBox18.Top = 0.042!
        Me.TextBox18.Width = 0.5!
        '
        'Label37
        '
        Me.Label37.Height = 0.1667!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 1.2917!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" & _
    " bold; text-align: left; text-decoration: underline"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Voucher No:"
        Me.Label37.Top = 0.042!
        Me.Label37.Width = 0.7917!
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = False
        Me.TextBox17.DataField = "VoucherID"
        Me.TextBox17.Height = 0.1666667!
        Me.TextBox17.Left = 2.0833!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: justify"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "VoucherID"
        Me.TextBox17.Top = 0.042!
        Me.TextBox17.Width = 0.5!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "Payee"
        Me.TextBox1.Height = 0.1667!
        Me.TextBox1.Left = 3.0417!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Payee"
        Me.TextBox1.Top = 0.042!
        Me.TextBox1.Width = 2.5417!
        '
        'Label38
        '
        Me.Label38.DataField = "ProviderTypeLabel"
        Me.Label38.Height = 0.1667!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 5.625!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" & _
    " bold; text-align: justify; text-decoration: underline"
        Me.Label38.Tag = ""
        Me.Label38.Text = "ProviderTypeLabel"
        Me.Label38.Top = 0.042!
        Me.Label38.Width = 0.8438!
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = False
        Me.TextBox19.DataField = "PayFamily"
        Me.TextBox19.Height = 0.1667!
        Me.TextBox19.Left = 7.5417!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: justify"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "PayFamily"
        Me.TextBox19.Top = 0.0003000014!
        Me.TextBox19.Visible = False
        Me.TextBox19.Width = 0.4583!
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.DataField = "ProviderType"
        Me.TextBox16.Height = 0.1667!
        Me.TextBox16.Left = 6.5417!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "ProviderType"
        Me.TextBox16.Top = 0.0417!
        Me.TextBox16.Width = 2.4583!
        '
        'Label39
        '
        Me.Label39.Height = 0.1667!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 9.0417!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" & _
    " bold; text-align: left; text-decoration: underline"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Check No:"
        Me.Label39.Top = 0.042!
        Me.Label39.Width = 0.625!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "CheckNumber"
        Me.TextBox15.Height = 0.1667!
        Me.TextBox15.Left = 9.6667!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "CheckNumber"
        Me.TextBox15.Top = 0.042!
        Me.TextBox15.Width = 0.7083!
        '
        'VoucherIDFooter
        '
        Me.VoucherIDFooter.Height = 0.0!
        Me.VoucherIDFooter.Name = "VoucherIDFooter"
        Me.VoucherIDFooter.Visible = False
        '
        'PrimaryLastNameHeader
        '
        Me.PrimaryLastNameHeader.DataField = "PrimaryLastName"
        Me.PrimaryLastNameHeader.Height = 0.0!
        Me.PrimaryLastNameHeader.Name = "PrimaryLastNameHeader"
        '
        'PrimaryLastNameFooter
        '
        Me.PrimaryLastNameFooter.Height = 0.0!
        Me.PrimaryLastNameFooter.Name = "PrimaryLastNameFooter"
        '
        'PrimaryFirstNameHeader
        '
        Me.PrimaryFirstNameHeader.DataField = "PrimaryFirstName"
        Me.PrimaryFirstNameHeader.Height = 0.0!
        Me.PrimaryFirstNameHeader.Name = "PrimaryFirstNameHeader"
        '
        'PrimaryFirstNameFooter
        '
        Me.PrimaryFirstNameFooter.Height = 0.0!
        Me.PrimaryFirstNameFooter.Name = "PrimaryFirstNameFooter"
        '
        'ChildNameHeader
        '
        Me.ChildNameHeader.DataField = "ChildName"
        Me.ChildNameHeader.Height = 0.0!
        Me.ChildNameHeader.Name = "ChildNameHeader"
        '
        'ChildNameFooter
        '
        Me.ChildNameFooter.Height = 0.0!
        Me.ChildNameFooter.Name = "ChildNameFooter"
        '
        'ServiceYearHeader
        '
        Me.ServiceYearHeader.DataField = "ServiceYear"
        Me.ServiceYearHeader.Height = 0.0!
        Me.ServiceYearHeader.Name = "ServiceYearHeader"
        '
        'ServiceYearFooter
        '
        Me.ServiceYearFooter.Height = 0.0!
        Me.ServiceYearFooter.Name = "ServiceYearFooter"
        '
        'ServiceMonthHeader
        '
        Me.ServiceMonthHeader.DataField = "ServiceMonth"
        Me.ServiceMonthHeader.Height = 0.0!
        Me.ServiceMonthHeader.Name = "ServiceMonthHeader"
        '
        'ServiceMonthFooter
        '
        Me.ServiceMonthFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label8, Me.TextBox35, Me.TextBox36, Me.TextBox37, Me.TextBox38})
        Me.ServiceMonthFooter.Height = 0.1667!
        Me.ServiceMonthFooter.Name = "ServiceMonthFooter"
        '
        'Label8
        '
        Me.Label8.Height = 0.1563!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 6.1354!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" & _
    " bold; text-align: left"
        Me.Label8.Tag = "DetachedLabel"
        Me.Label8.Text = "Subtotal Month:"
        Me.Label8.Top = 0.0!
        Me.Label8.Width = 0.9583!
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = False
        Me.TextBox35.DataField = "ServiceMonthYear"
        Me.TextBox35.Height = 0.1667!
        Me.TextBox35.Left = 7.135403!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.OutputFormat = ""
        Me.TextBox35.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.TextBox35.Tag = ""
        Me.TextBox35.Text = "Month/Year"
        Me.TextBox35.Top = 0.0!
        Me.TextBox35.Width = 0.5417!
        '
        'TextBox36
        '
        Me.TextBox36.DataField = "PriorTotal"
        Me.TextBox36.Height = 0.1667!
        Me.TextBox36.Left = 7.75!
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox36.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.TextBox36.SummaryGroup = "ServiceMonthHeader"
        Me.TextBox36.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox36.Tag = ""
        Me.TextBox36.Text = "PriorTotal"
        Me.TextBox36.Top = 0.0!
        Me.TextBox36.Width = 0.875!
        '
        'TextBox37
        '
        Me.TextBox37.DataField = "CurrentTotal"
        Me.TextBox37.Height = 0.1667!
        Me.TextBox37.Left = 8.666597!
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox37.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.TextBox37.SummaryGroup = "ServiceMonthHeader"
        Me.TextBox37.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox37.Tag = ""
        Me.TextBox37.Text = "CurrentTotal"
        Me.TextBox37.Top = 0.0!
        Me.TextBox37.Width = 0.875!
        '
        'TextBox38
        '
        Me.TextBox38.DataField = "Total"
        Me.TextBox38.Height = 0.1667!
        Me.TextBox38.Left = 9.625!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox38.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.TextBox38.SummaryGroup = "ServiceMonthHeader"
        Me.TextBox38.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox38.Tag = ""
        Me.TextBox38.Text = "Total"
        Me.TextBox38.Top = 0.0!
        Me.TextBox38.Width = 0.875!
        '
        'Label80
        '
        Me.Label80.Height = 0.15625!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 7.374999!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label80.Tag = "DetachedLabel"
        Me.Label80.Text = "Report Total:"
        Me.Label80.Top = 0.04191674!
        Me.Label80.Width = 0.7854993!
        '
        'Text82
        '
        Me.Text82.DataField = "PriorTotal"
        Me.Text82.Height = 0.1666667!
        Me.Text82.Left = 8.159998!
        Me.Text82.Name = "Text82"
        Me.Text82.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.Text82.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Text82.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text82.Tag = ""
        Me.Text82.Text = "PriorTotal"
        Me.Text82.Top = 0.03191668!
        Me.Text82.Width = 0.8079993!
        '
        'Text83
        '
        Me.Text83.DataField = "Total"
        Me.Text83.Height = 0.1666667!
        Me.Text83.Left = 9.717998!
        Me.Text83.Name = "Text83"
        Me.Text83.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.Text83.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Text83.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text83.Tag = ""
        Me.Text83.Text = "Total"
        Me.Text83.Top = 0.05158341!
        Me.Text83.Width = 0.75!
        '
        'Text84
        '
        Me.Text84.DataField = "CurrentTotal"
        Me.Text84.Height = 0.1666667!
        Me.Text84.Left = 8.967998!
        Me.Text84.Name = "Text84"
        Me.Text84.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.Text84.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Text84.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text84.Tag = ""
        Me.Text84.Text = "CurrentTotal"
        Me.Text84.Top = 0.05191669!
        Me.Text84.Width = 0.75!
        '
        'Text119
        '
        Me.Text119.DataField = "StartDate"
        Me.Text119.Height = 0.1666667!
        Me.Text119.Left = 6.160333!
        Me.Text119.Name = "Text119"
        Me.Text119.OutputFormat = "M/d/yy"
        Me.Text119.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" & _
    "t: 1"
        Me.Text119.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Min
        Me.Text119.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text119.Tag = ""
        Me.Text119.Text = "StartDate"
        Me.Text119.Top = 0.03191668!
        Me.Text119.Width = 0.5833333!
        '
        'Text120
        '
        Me.Text120.DataField = "StopDate"
        Me.Text120.Height = 0.1666667!
        Me.Text120.Left = 6.785333!
        Me.Text120.Name = "Text120"
        Me.Text120.OutputFormat = "M/d/yy"
        Me.Text120.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" & _
    "t: 1"
        Me.Text120.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Max
        Me.Text120.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text120.Tag = ""
        Me.Text120.Text = "StopDate"
        Me.Text120.Top = 0.03191668!
        Me.Text120.Width = 0.5833333!
        '
        'Label122
        '
        Me.Label122.Height = 0.15625!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 5.037!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label122.Tag = "DetachedLabel"
        Me.Label122.Text = "Service Date Range:"
        Me.Label122.Top = 0.03191668!
        Me.Label122.Width = 1.12375!
        '
        'Label106
        '
        Me.Label106.Height = 0.1666667!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 0.039!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label106.Tag = "DetachedLabel"
        Me.Label106.Text = "Total Children Serviced:"
        Me.Label106.Top = 0.0!
        Me.Label106.Width = 1.325!
        '
        'Text107
        '
        Me.Text107.DataField = "ChildTotal"
        Me.Text107.Height = 0.1666667!
        Me.Text107.Left = 1.364001!
        Me.Text107.Name = "Text107"
        Me.Text107.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Text107.Tag = ""
        Me.Text107.Text = "ChildTotal"
        Me.Text107.Top = 0.0003333166!
        Me.Text107.Width = 0.5!
        '
        'Label144
        '
        Me.Label144.Height = 0.1659722!
        Me.Label144.HyperLink = Nothing
        Me.Label144.Left = 6.722833!
        Me.Label144.Name = "Label144"
        Me.Label144.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-weight: normal; t" & _
    "ext-align: left; ddo-char-set: 1"
        Me.Label144.Tag = ""
        Me.Label144.Text = "-"
        Me.Label144.Top = 0.01108328!
        Me.Label144.Width = 0.1041667!
        '
        'Label33
        '
        Me.Label33.Height = 0.1666667!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 3.650999!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label33.Tag = "DetachedLabel"
        Me.Label33.Text = "Total Providers:"
        Me.Label33.Top = 0.0003333166!
        Me.Label33.Width = 0.873!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "ProviderTotal"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 4.524!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "ProviderTotal"
        Me.TextBox9.Top = 0.0103333!
        Me.TextBox9.Width = 0.434!
        '
        'Label69
        '
        Me.Label69.Height = 0.1666667!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 2.161001!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label69.Tag = "DetachedLabel"
        Me.Label69.Text = "Total Families:"
        Me.Label69.Top = 0.0103333!
        Me.Label69.Width = 0.873!
        '
        'TextBox39
        '
        Me.TextBox39.DataField = "FamilyTotal"
        Me.TextBox39.Height = 0.1666667!
        Me.TextBox39.Left = 3.033999!
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.TextBox39.Tag = ""
        Me.TextBox39.Text = "FamilyTotal"
        Me.TextBox39.Top = 0.0103333!
        Me.TextBox39.Width = 0.3759999!
        '
        'OleDBDataSource1
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" & _
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptVoucherHistory]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.5003!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.CriteriaHeader)
        Me.Sections.Add(Me.LabelHeader)
        Me.Sections.Add(Me.PrimaryLastNameHeader)
        Me.Sections.Add(Me.PrimaryFirstNameHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.ChildNameHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.ServiceYearHeader)
        Me.Sections.Add(Me.ServiceMonthHeader)
        Me.Sections.Add(Me.VoucherIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.VoucherIDFooter)
        Me.Sections.Add(Me.ServiceMonthFooter)
        Me.Sections.Add(Me.ServiceYearFooter)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.ChildNameFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.PrimaryFirstNameFooter)
        Me.Sections.Add(Me.PrimaryLastNameFooter)
        Me.Sections.Add(Me.LabelFooter)
        Me.Sections.Add(Me.CriteriaFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal" & _
            "; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: it" & _
            "alic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReportDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherDateStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherDateStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServDateStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayeeStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayeeStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiscalYearStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiscalYearStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckNoStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckNoStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtControlNoStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtControlNoStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTaxID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTaxID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class

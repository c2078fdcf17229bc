Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Export
Imports GrapeCity.ActiveReports.Export.Excel
Imports CAREWeb.AppCode.BLL

Partial Public Class AnnualImmunizationReport_Worksheet
    Inherits GrapeCity.ActiveReports.SectionReport

    'Required by the Visual Basic Component Designer
    'It can be modified using the Visual Basic Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AnnualImmunizationReport_Worksheet))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label179 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPageCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box11 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box13 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Shape12 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtSubTotalIEP = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSubTotalTME = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSubTotalCond = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSubTotalPME = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSubTotalPBE = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSubTotalAllReq = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSubTotalOverDue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSubTotalPolio = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSubTotalHib = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSubTotalVar = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSubTotalHepB = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSubTotalMMR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSubTotalDTP = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Counter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label178 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ghVaccinesCount = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.gfVaccinesCount = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line33 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line34 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line35 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line36 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line37 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line38 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line39 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line40 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line41 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line42 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line43 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line44 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line45 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line46 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line47 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblTotalHib = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalVar = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalHepB = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalMMR = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalDTP = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalPolio = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalOverDue = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalTME = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalCond = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalIEP = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalPME = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalPBE = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalAllReq = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Header_Pg1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblTotalChildren = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Footer_Pg1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Header_Pg2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Footer_Pg2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line48 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line49 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line50 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line51 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line52 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line53 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line54 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line55 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line56 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line57 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line58 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line59 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line60 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line61 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalChildren_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTotalAllReq_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalPBE_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalPME_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalIEP_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalMissingVac = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTotalPolio_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTotalDTP_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTotalMMR_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalHepB_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTotalVar_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTotalHib_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label95 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label97 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label98 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label99 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalCond_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalTME_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label101 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label103 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalOverDue_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalAtoG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label108 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalIEP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalTME, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalCond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalPME, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalPBE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalAllReq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalOverDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalPolio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalHib, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalVar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalHepB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalMMR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalDTP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Counter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalHib, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalVar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalHepB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalMMR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalDTP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalPolio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalOverDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalTME, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalCond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalIEP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalPME, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalPBE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalAllReq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalChildren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalChildren_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalAllReq_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalPBE_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalPME_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalIEP_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalMissingVac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalPolio_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalDTP_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalMMR_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalHepB_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalVar_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalHib_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalCond_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalTME_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalOverDue_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalAtoG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label45
        '
        Me.Label45.Height = 0.2600001!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 2.74!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "background-color: LightGrey; color: Black; font-size: 9.75pt; font-weight: bold; " &
    "text-align: center; ddo-char-set: 0"
        Me.Label45.Tag = ""
        Me.Label45.Text = "MISSING DOSES: child has an exemption to/ still needs:"
        Me.Label45.Top = 0.7180001!
        Me.Label45.Width = 5.526!
        '
        'Label10
        '
        Me.Label10.Height = 0.4583333!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.05208349!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label10.Tag = ""
        Me.Label10.Text = "CHILD CARE IMMUNIZATION ASSESSMENT WORK SHEET"
        Me.Label10.Top = 0!
        Me.Label10.Width = 8.213918!
        '
        'Label43
        '
        Me.Label43.Height = 0.1564167!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.989!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center; ddo-char-" &
    "set: 0"
        Me.Label43.Tag = ""
        Me.Label43.Text = "ID"
        Me.Label43.Top = 1.614!
        Me.Label43.Width = 0.9894999!
        '
        'Label179
        '
        Me.Label179.Height = 0.5100001!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 0.047!
        Me.Label179.Name = "Label179"
        Me.Label179.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label179.Tag = ""
        Me.Label179.Text = resources.GetString("Label179.Text")
        Me.Label179.Top = 0.208!
        Me.Label179.Width = 8.219001!
        '
        'txtPageCount
        '
        Me.txtPageCount.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPageCount.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPageCount.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPageCount.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPageCount.Height = 0.2083333!
        Me.txtPageCount.Left = 0!
        Me.txtPageCount.Name = "txtPageCount"
        Me.txtPageCount.Style = "background-color: #FF9900; color: #FF9900; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.txtPageCount.Tag = ""
        Me.txtPageCount.Text = Nothing
        Me.txtPageCount.Top = 1.239!
        Me.txtPageCount.Visible = False
        Me.txtPageCount.Width = 0.2916667!
        '
        'Label46
        '
        Me.Label46.Height = 0.5314165!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 2.146!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center; ddo-char-" &
    "set: 0"
        Me.Label46.Tag = ""
        Me.Label46.Text = "All" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Req" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vac"
        Me.Label46.Top = 1.239!
        Me.Label46.Width = 0.406!
        '
        'Label1
        '
        Me.Label1.Height = 0.2189999!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.464!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "— vaccine(s) missing"
        Me.Label1.Top = 1.073!
        Me.Label1.Width = 2.64!
        '
        'Label2
        '
        Me.Label2.Height = 0.1871667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.08299994!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Total Number of Children*"
        Me.Label2.Top = 0.737!
        Me.Label2.Width = 1.719!
        '
        'Label3
        '
        Me.Label3.Height = 0.1871667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.521!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 9.75pt; font-style: italic; font-weight: normal; text-ali" &
    "gn: left; ddo-char-set: 0"
        Me.Label3.Tag = ""
        Me.Label3.Text = "ages 2-5"
        Me.Label3.Top = 1.332!
        Me.Label3.Width = 0.687!
        '
        'Box11
        '
        Me.Box11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Height = 0.408!
        Me.Box11.Left = 0.354!
        Me.Box11.Name = "Box11"
        Me.Box11.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Box11.Tag = ""
        Me.Box11.Top = 0.924!
        Me.Box11.Width = 1.166917!
        '
        'Box13
        '
        Me.Box13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box13.Height = 0.2599999!
        Me.Box13.Left = 2.729!
        Me.Box13.Name = "Box13"
        Me.Box13.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Box13.Tag = ""
        Me.Box13.Top = 0.7180001!
        Me.Box13.Width = 5.537001!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildID, Me.txt, Me.txtChildName, Me.Shape12, Me.txtSubTotalIEP, Me.Label41, Me.Label42, Me.Label44, Me.Label47, Me.Label48, Me.Label49, Me.txtSubTotalTME, Me.txtSubTotalCond, Me.txtSubTotalPME, Me.txtSubTotalPBE, Me.txtSubTotalAllReq, Me.txtSubTotalOverDue, Me.txtSubTotalPolio, Me.txtSubTotalHib, Me.txtSubTotalVar, Me.txtSubTotalHepB, Me.txtSubTotalMMR, Me.txtSubTotalDTP, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label40, Me.Label50, Me.Line2, Me.Line3, Me.Line4, Me.Line5, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Line10, Me.Line11, Me.Line12, Me.Line13, Me.Counter})
        Me.Detail1.Height = 0.25475!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Shape12
        '
        Me.Shape12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape12.Height = 0.25!
        Me.Shape12.Left = 1.99!
        Me.Shape12.Name = "Shape12"
        Me.Shape12.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape12.Tag = ""
        Me.Shape12.Top = 0!
        Me.Shape12.Width = 6.276001!
        '
        'txtSubTotalIEP
        '
        Me.txtSubTotalIEP.Height = 0.2!
        Me.txtSubTotalIEP.Left = 3.622!
        Me.txtSubTotalIEP.Name = "txtSubTotalIEP"
        Me.txtSubTotalIEP.Style = "background-color: Aquamarine"
        Me.txtSubTotalIEP.Text = "tIEP"
        Me.txtSubTotalIEP.Top = 0.021!
        Me.txtSubTotalIEP.Visible = False
        Me.txtSubTotalIEP.Width = 0.2699995!
        '
        'Label41
        '
        Me.Label41.DataField = "OverDue"
        Me.Label41.Height = 0.1564167!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 4.881001!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center; ddo-char-" &
    "set: 0"
        Me.Label41.Tag = ""
        Me.Label41.Text = "Overdue"
        Me.Label41.Top = 0.05200002!
        Me.Label41.Width = 0.2879998!
        '
        'Label42
        '
        Me.Label42.DataField = "TME"
        Me.Label42.Height = 0.1564167!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 4.499!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center; ddo-char-" &
    "set: 0"
        Me.Label42.Tag = ""
        Me.Label42.Text = "AllTME"
        Me.Label42.Top = 0.05200002!
        Me.Label42.Width = 0.2450001!
        '
        'Label44
        '
        Me.Label44.DataField = "Cond"
        Me.Label44.Height = 0.1564167!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 4.097!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center; ddo-char-" &
    "set: 0"
        Me.Label44.Tag = ""
        Me.Label44.Text = "AllCond"
        Me.Label44.Top = 0.05200002!
        Me.Label44.Width = 0.2290003!
        '
        'Label47
        '
        Me.Label47.DataField = "IEP"
        Me.Label47.Height = 0.1564167!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 3.654!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center; ddo-char-" &
    "set: 0"
        Me.Label47.Tag = ""
        Me.Label47.Text = "AllIEP"
        Me.Label47.Top = 0.05200002!
        Me.Label47.Width = 0.2559995!
        '
        'Label48
        '
        Me.Label48.DataField = "PME"
        Me.Label48.Height = 0.1564167!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 3.243001!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center; ddo-char-" &
    "set: 0"
        Me.Label48.Tag = ""
        Me.Label48.Text = "ALLPME"
        Me.Label48.Top = 0.05200002!
        Me.Label48.Width = 0.2349999!
        '
        'Label49
        '
        Me.Label49.DataField = "PBE"
        Me.Label49.Height = 0.1564167!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 2.811001!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center; ddo-char-" &
    "set: 0"
        Me.Label49.Tag = ""
        Me.Label49.Text = "AllPBE"
        Me.Label49.Top = 0.05200002!
        Me.Label49.Width = 0.2649999!
        '
        'txtSubTotalTME
        '
        Me.txtSubTotalTME.Height = 0.2!
        Me.txtSubTotalTME.Left = 4.473!
        Me.txtSubTotalTME.Name = "txtSubTotalTME"
        Me.txtSubTotalTME.Style = "background-color: Aquamarine"
        Me.txtSubTotalTME.Text = "tTME"
        Me.txtSubTotalTME.Top = 0.034!
        Me.txtSubTotalTME.Visible = False
        Me.txtSubTotalTME.Width = 0.2699995!
        '
        'txtSubTotalCond
        '
        Me.txtSubTotalCond.Height = 0.2!
        Me.txtSubTotalCond.Left = 4.096!
        Me.txtSubTotalCond.Name = "txtSubTotalCond"
        Me.txtSubTotalCond.Style = "background-color: Aquamarine"
        Me.txtSubTotalCond.Text = "tCond"
        Me.txtSubTotalCond.Top = 0.034!
        Me.txtSubTotalCond.Visible = False
        Me.txtSubTotalCond.Width = 0.2699995!
        '
        'txtSubTotalPME
        '
        Me.txtSubTotalPME.Height = 0.2!
        Me.txtSubTotalPME.Left = 3.207!
        Me.txtSubTotalPME.Name = "txtSubTotalPME"
        Me.txtSubTotalPME.Style = "background-color: Aquamarine"
        Me.txtSubTotalPME.Text = "tPME"
        Me.txtSubTotalPME.Top = 0.021!
        Me.txtSubTotalPME.Visible = False
        Me.txtSubTotalPME.Width = 0.2699995!
        '
        'txtSubTotalPBE
        '
        Me.txtSubTotalPBE.Height = 0.2!
        Me.txtSubTotalPBE.Left = 2.824!
        Me.txtSubTotalPBE.Name = "txtSubTotalPBE"
        Me.txtSubTotalPBE.Style = "background-color: Aquamarine"
        Me.txtSubTotalPBE.Text = "tPBE"
        Me.txtSubTotalPBE.Top = 0.034!
        Me.txtSubTotalPBE.Visible = False
        Me.txtSubTotalPBE.Width = 0.2699995!
        '
        'txtSubTotalAllReq
        '
        Me.txtSubTotalAllReq.Height = 0.2!
        Me.txtSubTotalAllReq.Left = 2.146!
        Me.txtSubTotalAllReq.Name = "txtSubTotalAllReq"
        Me.txtSubTotalAllReq.Style = "background-color: Aquamarine"
        Me.txtSubTotalAllReq.Text = "tReq"
        Me.txtSubTotalAllReq.Top = 0.034!
        Me.txtSubTotalAllReq.Visible = False
        Me.txtSubTotalAllReq.Width = 0.2699995!
        '
        'txtSubTotalOverDue
        '
        Me.txtSubTotalOverDue.Height = 0.2!
        Me.txtSubTotalOverDue.Left = 4.914!
        Me.txtSubTotalOverDue.Name = "txtSubTotalOverDue"
        Me.txtSubTotalOverDue.Style = "background-color: Aquamarine"
        Me.txtSubTotalOverDue.Text = "tOver"
        Me.txtSubTotalOverDue.Top = 0.026!
        Me.txtSubTotalOverDue.Visible = False
        Me.txtSubTotalOverDue.Width = 0.2699995!
        '
        'txtSubTotalPolio
        '
        Me.txtSubTotalPolio.Height = 0.2!
        Me.txtSubTotalPolio.Left = 5.377!
        Me.txtSubTotalPolio.Name = "txtSubTotalPolio"
        Me.txtSubTotalPolio.Style = "background-color: Aquamarine"
        Me.txtSubTotalPolio.Text = "tPolio"
        Me.txtSubTotalPolio.Top = 0.008!
        Me.txtSubTotalPolio.Visible = False
        Me.txtSubTotalPolio.Width = 0.2699995!
        '
        'txtSubTotalHib
        '
        Me.txtSubTotalHib.Height = 0.2!
        Me.txtSubTotalHib.Left = 7.815001!
        Me.txtSubTotalHib.Name = "txtSubTotalHib"
        Me.txtSubTotalHib.Style = "background-color: Aquamarine"
        Me.txtSubTotalHib.Text = "tHib"
        Me.txtSubTotalHib.Top = 0.021!
        Me.txtSubTotalHib.Visible = False
        Me.txtSubTotalHib.Width = 0.2699995!
        '
        'txtSubTotalVar
        '
        Me.txtSubTotalVar.Height = 0.2!
        Me.txtSubTotalVar.Left = 7.341001!
        Me.txtSubTotalVar.Name = "txtSubTotalVar"
        Me.txtSubTotalVar.Style = "background-color: Aquamarine"
        Me.txtSubTotalVar.Text = "tVar"
        Me.txtSubTotalVar.Top = 0.008000001!
        Me.txtSubTotalVar.Visible = False
        Me.txtSubTotalVar.Width = 0.2699995!
        '
        'txtSubTotalHepB
        '
        Me.txtSubTotalHepB.Height = 0.2!
        Me.txtSubTotalHepB.Left = 6.838!
        Me.txtSubTotalHepB.Name = "txtSubTotalHepB"
        Me.txtSubTotalHepB.Style = "background-color: Aquamarine"
        Me.txtSubTotalHepB.Text = "tHepB"
        Me.txtSubTotalHepB.Top = 0.034!
        Me.txtSubTotalHepB.Visible = False
        Me.txtSubTotalHepB.Width = 0.2699995!
        '
        'txtSubTotalMMR
        '
        Me.txtSubTotalMMR.Height = 0.2!
        Me.txtSubTotalMMR.Left = 6.364!
        Me.txtSubTotalMMR.Name = "txtSubTotalMMR"
        Me.txtSubTotalMMR.Style = "background-color: Aquamarine"
        Me.txtSubTotalMMR.Text = "tMMR"
        Me.txtSubTotalMMR.Top = 0.02100001!
        Me.txtSubTotalMMR.Visible = False
        Me.txtSubTotalMMR.Width = 0.2699995!
        '
        'txtSubTotalDTP
        '
        Me.txtSubTotalDTP.Height = 0.2!
        Me.txtSubTotalDTP.Left = 5.890999!
        Me.txtSubTotalDTP.Name = "txtSubTotalDTP"
        Me.txtSubTotalDTP.Style = "background-color: Aquamarine"
        Me.txtSubTotalDTP.Text = "tDTP"
        Me.txtSubTotalDTP.Top = 0.013!
        Me.txtSubTotalDTP.Visible = False
        Me.txtSubTotalDTP.Width = 0.2699995!
        '
        'Label35
        '
        Me.Label35.DataField = "NOTAllHib"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class

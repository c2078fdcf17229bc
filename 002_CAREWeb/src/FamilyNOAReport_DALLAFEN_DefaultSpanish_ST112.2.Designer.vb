Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_DefaultSpanish_ST112))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfoPageCnt = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfoPageNum = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblFront = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblBack_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblback_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPageNum = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Header1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text0 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ProviderName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line53 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label297 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label325 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label329 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label330 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label316 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label334 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label335 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label336 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label337 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label338 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label339 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label340 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line341 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line342 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label345 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label346 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line347 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line348 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label349 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label350 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label351 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label352 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label353 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label354 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label355 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label356 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line358 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label360 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label361 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line363 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ChildName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildName3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildName4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderName3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderName4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line44 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line45 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label318 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line357 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line359 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line362 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line343 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl30Days = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtPrimaryParentCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line33 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text295 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrimaryParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text236 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrimaryParentAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line298 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label302 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label303 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label327 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line328 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label300 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text335 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label301 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line83 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line92 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line94 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line95 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line96 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line106 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label110 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line112 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line115 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line119 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label120 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label122 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label123 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label124 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label125 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label126 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label128 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label131 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label132 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line134 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line136 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label137 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label138 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label139 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label140 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label141 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtHearingAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingAddress2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLocalLegalAidAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLocalLegalAidAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLocalLegalAidCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox20 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line107 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line111 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line113 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line114 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line135 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line133 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label304 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label305 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label306 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label307 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label308 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label309 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label310 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label311 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label312 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label313 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox21 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox22 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox23 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box11 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Page_3Header = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfoPageCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfoPageNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFront, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBack_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblback_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPageNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label329, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label330, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label316, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label334, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label336, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label337, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label338, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label339, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label340, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label349, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label350, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label351, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label355, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label356, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label361, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl30Days, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryParentCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryParentAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHearingAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHearingAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocalLegalAidAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocalLegalAidAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocalLegalAidCityStateZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label304, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label308, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Height = 0.0!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfoPageCnt, Me.ReportInfoPageNum, Me.lblFront, Me.lblBack_2, Me.lblback_1, Me.Label44, Me.lblPageNum})
        Me.PageFooter.Height = 0.3400002!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.1666667!
        Me.ReportInfo2.Left = 6.855001!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 9.75pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 1.042!
        '
        'ReportInfoPageCnt
        '
        Me.ReportInfoPageCnt.FormatString = "{PageCount}"
        Me.ReportInfoPageCnt.Height = 0.2!
        Me.ReportInfoPageCnt.Left = 5.211165!
        Me.ReportInfoPageCnt.Name = "ReportInfoPageCnt"
        Me.ReportInfoPageCnt.Style = ""
        Me.ReportInfoPageCnt.Top = 0.0!
        Me.ReportInfoPageCnt.Visible = False
        Me.ReportInfoPageCnt.Width = 1.489!
        '
        'ReportInfoPageNum
        '
        Me.ReportInfoPageNum.FormatString = "{PageNumber}"
        Me.ReportInfoPageNum.Height = 0.2!
        Me.ReportInfoPageNum.Left = 5.184167!
        Me.ReportInfoPageNum.Name = "ReportInfoPageNum"
        Me.ReportInfoPageNum.Style = ""
        Me.ReportInfoPageNum.Top = 0.0!
        Me.ReportInfoPageNum.Visible = False
        Me.ReportInfoPageNum.Width = 1.489!
        '
        'lblFront
        '
        Me.lblFront.Height = 0.1700013!
        Me.lblFront.Left = 0.08216643!
        Me.lblFront.Name = "lblFront"
        Me.lblFront.Style = "font-size: 9.75pt; text-decoration: none; ddo-char-set: 1"
        Me.lblFront.Text = "NA 832 (3/20) Required Form - Substitutes Permitted"
        Me.lblFront.Top = 0.0!
        Me.lblFront.Width = 5.958001!
        '
        'lblBack_2
        '
        Me.lblBack_2.Height = 0.3400002!
        Me.lblBack_2.HyperLink = Nothing
        Me.lblBack_2.Left = 0.09216642!
        Me.lblBack_2.Name = "lblBack_2"
        Me.lblBack_2.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.lblBack_2.Tag = ""
        Me.lblBack_2.Text = "                           (SP) (Replaces NA BACK 8 And EP 5) (Revised 2/19)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Required" &
    " Form - No Substitute Permitted"
        Me.lblBack_2.Top = 0.0!
        Me.lblBack_2.Visible = False
        Me.lblBack_2.Width = 4.313416!
        '
        'lblback_1
        '
        Me.lblback_1.Height = 0.1830006!
        Me.lblback_1.HyperLink = Nothing
        Me.lblback_1.Left = 0.09216642!
        Me.lblback_1.Name = "lblback_1"
        Me.lblback_1.Style = "color: Black; font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblback_1.Tag = ""
        Me.lblback_1.Text = "NA BACK 9"
        Me.lblback_1.Top = 0.0!
        Me.lblback_1.Visible = False
        Me.lblback_1.Width = 0.867!
        '
        'Label44
        '
        Me.Label44.Height = 0.2!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 6.973999!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; text-decoratio" &
    "n: none"
        Me.Label44.Tag = ""
        Me.Label44.Text = "Page"
        Me.Label44.Top = 0.0!
        Me.Label44.Visible = False
        Me.Label44.Width = 0.4170001!
        '
        'lblPageNum
        '
        Me.lblPageNum.Height = 0.1569998!
        Me.lblPageNum.HyperLink = Nothing
        Me.lblPageNum.Left = 7.390999!
        Me.lblPageNum.Name = "lblPageNum"
        Me.lblPageNum.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; text-decorati" &
    "on: none"
        Me.lblPageNum.Tag = ""
        Me.lblPageNum.Text = ""
        Me.lblPageNum.Top = 0.0!
        Me.lblPageNum.Visible = False
        Me.lblPageNum.Width = 0.4170001!
        '
        'Header1
        '
        Me.Header1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text0, Me.TextBox2, Me.TextBox1, Me.Label34, Me.txtStartDate, Me.TextBox3, Me.Shape1, Me.ProviderName1, Me.ProviderName2, Me.Line53, Me.Label297, Me.Label325, Me.Label329, Me.Label330, Me.Label316, Me.Label334, Me.Label335, Me.Label336, Me.Label337, Me.Label338, Me.Label339, Me.Label340, Me.Line341, Me.Line342, Me.Label345, Me.Label346, Me.Line347, Me.Line348, Me.Label349, Me.Label350, Me.Label351, Me.Label352, Me.Label353, Me.Label354, Me.Label355, Me.Label356, Me.Line358, Me.Label360, Me.Label361, Me.Line363, Me.ChildName1, Me.ChildName2, Me.ChildName3, Me.ChildName4, Me.ProviderName3, Me.ProviderName4, Me.Line44, Me.Line45, Me.CheckBox1, Me.CheckBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.Label318, Me.Line1, Me.Line357, Me.Line359, Me.Line362, Me.Line343, Me.Label26, Me.lbl30Days, Me.CheckBox2, Me.TextBox4, Me.Line4, Me.txtPrimaryParentCityStateZip, Me.Label0, Me.Label2, Me.Line3, Me.Line5, Me.Label6, Me.Line7, Me.Line9, Me.Label14, Me.Label16, Me.Label25, Me.Line26, Me.Line27, Me.Line28, Me.Line29, Me.Line30, Me.Line31, Me.Line32, Me.Line33, Me.Text295, Me.txtPrimaryParentName, Me.txtFamilyID, Me.txtSpecialist, Me.txtAgencyPhone, Me.txtAgencyAddress, Me.txtAgencyCityStateZip, Me.Text236, Me.txtPrimaryParentAddress, Me.Line298, Me.Label302, Me.Label303, Me.Label327, Me.Line328, Me.Label300, Me.Text335, Me.Label4, Me.Label301, Me.Line15, Me.Line17, Me.Label1, Me.Label28, Me.Label8, Me.TextBox5})
        Me.Header1.DataField = "GroupCounter"
        Me.Header1.Height = 9.643001!
        Me.Header1.Name = "Header1"
        '
        'Text0
        '
        Me.Text0.CanShrink = True
        Me.Text0.DataField = "ChildrenName"
        Me.Text0.Height = 0.3190004!
        Me.Text0.Left = 0.141!
        Me.Text0.Name = "Text0"
        Me.Text0.Style = "background-color: White; color: Black; font-size: 10.2pt; font-weight: normal; te" &
    "xt-align: center; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.Text0.Tag = ""
        Me.Text0.Text = "ChildName"
        Me.Text0.Top = 4.41!
        Me.Text0.Width = 3.017!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.2020001!
        Me.TextBox2.Left = 1.769!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-size: 10.2pt; text-align: center; ddo-char-set: 0"
        Me.TextBox2.Text = "(Fecha)"
        Me.TextBox2.Top = 4.18!
        Me.TextBox2.Width = 0.918!
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.2309989!
        Me.TextBox1.Left = 0.822!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-size: 10.2pt; text-align: center; ddo-char-set: 0"
        Me.TextBox1.Text = "(Fecha)"
        Me.TextBox1.Top = 4.18!
        Me.TextBox1.Width = 0.757!
        '
        'Label34
        '
        Me.Label34.Height = 0.3974162!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.1461666!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" &
    "gn: left; ddo-char-set: 0"
        Me.Label34.Tag = ""
        Me.Label34.Text = "Usted fue aprobado para recibir servicios de cuidado " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "inf" &
    "antil del  __________ al___________  para"
        Me.Label34.Top = 3.835584!
        Me.Label34.Width = 3.418833!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1458333!
        Me.txtStartDate.Left = 0.822!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 0"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "CertStartDate"
        Me.txtStartDate.Top = 4.014!
        Me.txtStartDate.Width = 0.79!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "EndDate"
        Me.TextBox3.Height = 0.1458333!
        Me.TextBox3.Left = 1.79!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 0"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "CertStopDate"
        Me.TextBox3.Top = 4.014!
        Me.TextBox3.Width = 0.8080001!
        '
        'Shape1
        '
        Me.Shape1.Height = 4.736!
        Me.Shape1.Left = 3.604!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 3.8!
        Me.Shape1.Width = 4.28!
        '
        'ProviderName1
        '
        Me.ProviderName1.DataField = "ProviderName1"
        Me.ProviderName1.Height = 0.25!
        Me.ProviderName1.Left = 3.665!
        Me.ProviderName1.Name = "ProviderName1"
        Me.ProviderName1.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.ProviderName1.Tag = ""
        Me.ProviderName1.Text = "ProviderName1"
        Me.ProviderName1.Top = 4.447!
        Me.ProviderName1.Width = 1.962!
        '
        'ProviderName2
        '
        Me.ProviderName2.DataField = "ProviderName2"
        Me.ProviderName2.Height = 0.2129998!
        Me.ProviderName2.Left = 5.811!
        Me.ProviderName2.Name = "ProviderName2"
        Me.ProviderName2.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.ProviderName2.Tag = ""
        Me.ProviderName2.Text = "ProviderName2"
        Me.ProviderName2.Top = 4.477!
        Me.ProviderName2.Width = 1.798!
        '
        'Line53
        '
        Me.Line53.Height = 5.86!
        Me.Line53.Left = 3.565!
        Me.Line53.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Line53.LineWeight = 6.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Tag = ""
        Me.Line53.Top = 3.709!
        Me.Line53.Width = 0.0!
        Me.Line53.X1 = 3.565!
        Me.Line53.X2 = 3.565!
        Me.Line53.Y1 = 3.709!
        Me.Line53.Y2 = 9.569!
        '
        'Label297
        '
        Me.Label297.Height = 0.83!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 0.146!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" &
    "gn: left"
        Me.Label297.Tag = ""
        Me.Label297.Text = resources.GetString("Label297.Text")
        Me.Label297.Top = 7.318!
        Me.Label297.Width = 3.095167!
        '
        'Label325
        '
        Me.Label325.Height = 1.395001!
        Me.Label325.HyperLink = Nothing
        Me.Label325.Left = 0.043!
        Me.Label325.Name = "Label325"
        Me.Label325.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" &
    "gn: left; ddo-char-set: 1"
        Me.Label325.Tag = ""
        Me.Label325.Text = resources.GetString("Label325.Text")
        Me.Label325.Top = 8.194!
        Me.Label325.Width = 3.261333!
        '
        'Label329
        '
        Me.Label329.Height = 1.046!
        Me.Label329.HyperLink = Nothing
        Me.Label329.Left = 3.592!
        Me.Label329.Name = "Label329"
        Me.Label329.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" &
    "gn: left"
        Me.Label329.Tag = ""
        Me.Label329.Text = resources.GetString("Label329.Text")
        Me.Label329.Top = 8.523001!
        Me.Label329.Width = 4.246!
        '
        'Label330
        '
        Me.Label330.Height = 0.1670001!
        Me.Label330.HyperLink = Nothing
        Me.Label330.Left = 3.665!
        Me.Label330.Name = "Label330"
        Me.Label330.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label330.Tag = ""
        Me.Label330.Text = "Nombre del niño:"
        Me.Label330.Top = 3.826999!
        Me.Label330.Width = 1.187!
        '
        'Label316
        '
        Me.Label316.Height = 0.1875!
        Me.Label316.HyperLink = Nothing
        Me.Label316.Left = 0.146!
        Me.Label316.Name = "Label316"
        Me.Label316.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: bold; text-align" &
    ": left; ddo-char-set: 0"
        Me.Label316.Tag = ""
        Me.Label316.Text = "SERVICIOS DE CUIDADO INFANTIL"
        Me.Label316.Top = 3.596!
        Me.Label316.Width = 2.671!
        '
        'Label334
        '
        Me.Label334.Height = 0.1878334!
        Me.Label334.HyperLink = Nothing
        Me.Label334.Left = 3.665!
        Me.Label334.Name = "Label334"
        Me.Label334.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label334.Tag = ""
        Me.Label334.Text = "Nombre del proveedor:"
        Me.Label334.Top = 4.222586!
        Me.Label334.Width = 1.703999!
        '
        'Label335
        '
        Me.Label335.Height = 0.1878334!
        Me.Label335.HyperLink = Nothing
        Me.Label335.Left = 3.665!
        Me.Label335.Name = "Label335"
        Me.Label335.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label335.Tag = ""
        Me.Label335.Text = "Tasa:"
        Me.Label335.Top = 5.120999!
        Me.Label335.Width = 0.6562495!
        '
        'Label336
        '
        Me.Label336.Height = 0.1878334!
        Me.Label336.HyperLink = Nothing
        Me.Label336.Left = 3.665!
        Me.Label336.Name = "Label336"
        Me.Label336.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: left; ddo-char-set" &
    ": 0"
        Me.Label336.Tag = ""
        Me.Label336.Text = "Límite de reembolso:"
        Me.Label336.Top = 5.575!
        Me.Label336.Width = 1.656!
        '
        'Label337
        '
        Me.Label337.Height = 0.19309!
        Me.Label337.HyperLink = Nothing
        Me.Label337.Left = 5.811!
        Me.Label337.Name = "Label337"
        Me.Label337.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label337.Tag = ""
        Me.Label337.Text = "Nombre del niño:"
        Me.Label337.Top = 3.789!
        Me.Label337.Width = 1.174!
        '
        'Label338
        '
        Me.Label338.Height = 0.2139233!
        Me.Label338.HyperLink = Nothing
        Me.Label338.Left = 5.811!
        Me.Label338.Name = "Label338"
        Me.Label338.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label338.Tag = ""
        Me.Label338.Text = "Nombre del proveedor:"
        Me.Label338.Top = 4.233!
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class

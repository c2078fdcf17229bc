Partial Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST111
	Inherits GrapeCity.ActiveReports.SectionReport

	<System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST111))
		Dim oleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
		Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
		Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
		Me.Header1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label304 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Box11 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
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
		Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
		Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label313 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
		Me.Line97 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line98 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line99 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line106 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line107 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label110 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line111 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line112 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line113 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line114 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line115 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line116 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line117 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line118 = New GrapeCity.ActiveReports.SectionReportModel.Line()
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
		Me.Line133 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line134 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line135 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line136 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label137 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label138 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label139 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label140 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label141 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line142 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.txtHearingAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtHearingAddress2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtHearingCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtLocalLegalAidAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtLocalLegalAidAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtLocalLegalAidCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label314 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line53 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.txtEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label244 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label266 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label271 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label273 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label275 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label277 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label279 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label281 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label283 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label289 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label291 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.CheckBox16 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.CheckBox17 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.CheckBox18 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.CheckBox19 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.SubReport1 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
		Me.txtNoSpecialNeedsChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.txtNOAText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtOtherDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label304, System.ComponentModel.ISupportInitialize).BeginInit()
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
		CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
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
		CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label313, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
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
		CType(Me.Label314, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label244, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label266, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label271, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label273, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label275, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label277, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label279, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label281, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label283, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label289, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label291, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtNoSpecialNeedsChildName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtNOAText, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtOtherDescription, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		' 
		' PageHeader1
		' 
		Me.PageHeader1.Height = 0!
		Me.PageHeader1.Name = "PageHeader1"
		' 
		' Detail1
		' 
		Me.Detail1.BackColor = System.Drawing.Color.White
		Me.Detail1.Height = 0!
		Me.Detail1.KeepTogether = True
		Me.Detail1.Name = "Detail1"
		' 
		' PageFooter1
		' 
		Me.PageFooter1.CanShrink = True
		Me.PageFooter1.Name = "PageFooter1"
		' 
		' Header1
		' 
		Me.Header1.Height = 0!
		Me.Header1.Name = "Header1"
		Me.Header1.Visible = False
		' 
		' GroupFooter1
		' 
		Me.GroupFooter1.CanGrow = False
		Me.GroupFooter1.CanShrink = True
		Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label109, Me.Label55, Me.Label50, Me.Label48, Me.Label7, Me.Label304, Me.Box11, Me.Label305, Me.Label306, Me.Label307, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label308, Me.Label309, Me.Label23, Me.Label310, Me.Label27, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label311, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label40, Me.Label41, Me.Label42, Me.Label312, Me.Label45, Me.Label313, Me.Label49, Me.Label52, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label72, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Label78, Me.Label79, Me.Label82, Me.Line83, Me.Label85, Me.Label87, Me.Label89, Me.Label91, Me.Line92, Me.Label93, Me.Line94, Me.Line95, Me.Line96, Me.Line97, Me.Line98, Me.Line99, Me.Label102, Me.Label104, Me.Label105, Me.Line106, Me.Line107, Me.Label110, Me.Line111, Me.Line112, Me.Line113, Me.Line114, Me.Line115, Me.Line116, Me.Line117, Me.Line118, Me.Line119, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.Label126, Me.Label127, Me.Label128, Me.Label131, Me.Label132, Me.Line133, Me.Line134, Me.Line135, Me.Line136, Me.Label137, Me.Label138, Me.Label139, Me.Label140, Me.Label141, Me.Line142, Me.txtHearingAddress1, Me.txtHearingAddress2, Me.txtHearingCityStateZipCode, Me.txtLocalLegalAidAddress1, Me.txtLocalLegalAidAddress, Me.txtLocalLegalAidCityStateZipCode, Me.Label314, Me.Label9, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox9})
		Me.GroupFooter1.Height = 10.13542F
		Me.GroupFooter1.KeepTogether = True
		Me.GroupFooter1.Name = "GroupFooter1"
		' 
		' Label109
		' 
		Me.Label109.Height = 0.125F
		Me.Label109.HyperLink = Nothing
		Me.Label109.Left = 4.291667F
		Me.Label109.Name = "Label109"
		Me.Label109.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
		Me.Label109.Tag = ""
		Me.Label109.Text = "NAME OF PERSON WHOSE BENEFITS WERE DENIED, CHANGED OR STOPPED"
		Me.Label109.Top = 6.875F
		Me.Label109.Width = 3.709333F
		' 
		' Label55
		' 
		Me.Label55.Height = 0.75F
		Me.Label55.HyperLink = Nothing
		Me.Label55.Left = 0F
		Me.Label55.Name = "Label55"
		Me.Label55.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
		Me.Label55.Tag = ""
		Me.Label55.Text = resources.GetString("Label55.Text")
		Me.Label55.Top = 9.041667F
		Me.Label55.Width = 4.125F
		' 
		' Label50
		' 
		Me.Label50.Height = 0.2916667F
		Me.Label50.HyperLink = Nothing
		Me.Label50.Left = 0F
		Me.Label50.Name = "Label50"
		Me.Label50.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
		Me.Label50.Tag = ""
		Me.Label50.Text = "                             Your welfare office will give you information when you ask for i" & "t."
		Me.Label50.Top = 8.666667F
		Me.Label50.Width = 3.958333F
		' 
		' Label48
		' 
		Me.Label48.Height = 0.75F
		Me.Label48.HyperLink = Nothing
		Me.Label48.Left = 0F
		Me.Label48.Name = "Label48"
		Me.Label48.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
		Me.Label48.Tag = ""
		Me.Label48.Text = resources.GetString("Label48.Text")
		Me.Label48.Top = 7.833333F
		Me.Label48.Width = 3.958333F
		' 
		' Label7
		' 
		Me.Label7.Height = 0.6666667F
		Me.Label7.HyperLink = Nothing
		Me.Label7.Left = 0.04166668F
		Me.Label7.Name = "Label7"
		Me.Label7.Style = "color: Black; font-weight: bold; text-align: left"
		Me.Label7.Tag = ""
		Me.Label7.Text = resources.GetString("Label7.Text")
		Me.Label7.Top = 0.2916667F
		Me.Label7.Width = 4.083333F
		' 
		' Label304
		' 
		Me.Label304.Height = 0.25F
		Me.Label304.HyperLink = Nothing
		Me.Label304.Left = 0.04166668F
		Me.Label304.Name = "Label304"
		Me.Label304.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
		Me.Label304.Tag = ""
		Me.Label304.Text = "YOUR HEARING RIGHTS"
		Me.Label304.Top = 0.04166668F
		Me.Label304.Width = 2.458333F
		' 
		' Box11
		' 
		Me.Box11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box11.Height = 1F
		Me.Box11.Left = 0F
		Me.Box11.Name = "Box11"
		Me.Box11.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999F, Nothing, Nothing, Nothing, Nothing)
		Me.Box11.Tag = ""
		Me.Box11.Top = 0F
		Me.Box11.Width = 4.166667F
		' 
		' Label305
		' 
		Me.Label305.Height = 0.3333333F
		Me.Label305.HyperLink = Nothing
		Me.Label305.Left = 0F
		Me.Label305.Name = "Label305"
		Me.Label305.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
		Me.Label305.Tag = ""
		Me.Label305.Text = "If you ask for a hearing before an action on Cash Aid," & vbCrLf & "Medi-Cal, Food" &
	" Stamps, or Child Care takes place:" & vbCrLf
		Me.Label305.Top = 1.083333F
		Me.Label305.Width = 4.166667F
		' 
		' Label306
		' 
		Me.Label306.Height = 0.3333333F
		Me.Label306.HyperLink = Nothing
		Me.Label306.Left = 0.1666667F
		Me.Label306.Name = "Label306"
		Me.Label306.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label306.Tag = ""
		Me.Label306.Text = "Your Cash Aid or Medi-Cal will stay the same while you wait for a hearing."
		Me.Label306.Top = 1.416667F
		Me.Label306.Width = 3.5F
		' 
		' Label307
		' 
		Me.Label307.Height = 0.3333333F
		Me.Label307.HyperLink = Nothing
		Me.Label307.Left = 0.1666667F
		Me.Label307.Name = "Label307"
		Me.Label307.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label307.Tag = ""
		Me.Label307.Text = "Your Child Care Services may stay the same while you wait for a hearing."
		Me.Label307.Top = 1.75F
		Me.Label307.Width = 3.5F
		' 
		' Label17
		' 
		Me.Label17.Height = 0.3333333F
		Me.Label17.HyperLink = Nothing
		Me.Label17.Left = 0.1666667F
		Me.Label17.Name = "Label17"
		Me.Label17.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label17.Tag = ""
		Me.Label17.Text = "Your Food Stamps will stay the same until the hearing or the end of your certifica" & "tion period, whichever is earlier." & vbCrLf
		Me.Label17.Top = 2.083333F
		Me.Label17.Width = 3.5F
		' 
		' Label18
		' 
		Me.Label18.Height = 0.3333333F
		Me.Label18.HyperLink = Nothing
		Me.Label18.Left = 0F
		Me.Label18.Name = "Label18"
		Me.Label18.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
		Me.Label18.Tag = ""
		Me.Label18.Text = "*"
		Me.Label18.Top = 1.416667F
		Me.Label18.Width = 0.1666667F
		' 
		' Label19
		' 
		Me.Label19.Height = 0.3333333F
		Me.Label19.HyperLink = Nothing
		Me.Label19.Left = 0F
		Me.Label19.Name = "Label19"
		Me.Label19.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
		Me.Label19.Tag = ""
		Me.Label19.Text = "*"
		Me.Label19.Top = 1.75F
		Me.Label19.Width = 0.1666667F
		' 
		' Label20
		' 
		Me.Label20.Height = 0.3333333F
		Me.Label20.HyperLink = Nothing
		Me.Label20.Left = 0F
		Me.Label20.Name = "Label20"
		Me.Label20.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
		Me.Label20.Tag = ""
		Me.Label20.Text = "*"
		Me.Label20.Top = 2.083333F
		Me.Label20.Width = 0.1666667F
		' 
		' Label308
		' 
		Me.Label308.Height = 0.3333333F
		Me.Label308.HyperLink = Nothing
		Me.Label308.Left = 0F
		Me.Label308.Name = "Label308"
		Me.Label308.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
		Me.Label308.Tag = ""
		Me.Label308.Text = "If the hearing decision says we are right, you will owe us for any" & vbCrLf & "extra " &
	"Cash Aid, Food Stamps or Child Care Services you got." & vbCrLf
		Me.Label308.Top = 2.541667F
		Me.Label308.Width = 3.875F
		' 
		' Label309
		' 
		Me.Label309.Height = 0.1666667F
		Me.Label309.HyperLink = Nothing
		Me.Label309.Left = 0F
		Me.Label309.Name = "Label309"
		Me.Label309.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label309.Tag = ""
		Me.Label309.Text = "To let us lower or stop your benefits before the hearing, check below:"
		Me.Label309.Top = 2.875F
		Me.Label309.Width = 4.166667F
		' 
		' Label23
		' 
		Me.Label23.Height = 0.1666667F
		Me.Label23.HyperLink = Nothing
		Me.Label23.Left = 0F
		Me.Label23.Name = "Label23"
		Me.Label23.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label23.Tag = ""
		Me.Label23.Text = "Yes, lower or stop:"
		Me.Label23.Top = 3.041667F
		Me.Label23.Width = 1.125F
		' 
		' Label310
		' 
		Me.Label310.Height = 0.1666667F
		Me.Label310.HyperLink = Nothing
		Me.Label310.Left = 1.333333F
		Me.Label310.Name = "Label310"
		Me.Label310.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label310.Tag = ""
		Me.Label310.Text = "Cash Aid"
		Me.Label310.Top = 3.041667F
		Me.Label310.Width = 0.5833333F
		' 
		' Label27
		' 
		Me.Label27.Height = 0.1666667F
		Me.Label27.HyperLink = Nothing
		Me.Label27.Left = 2.166667F
		Me.Label27.Name = "Label27"
		Me.Label27.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label27.Tag = ""
		Me.Label27.Text = "Food Stamps"
		Me.Label27.Top = 3.041667F
		Me.Label27.Width = 0.8333333F
		' 
		' Label29
		' 
		Me.Label29.Height = 0.1666667F
		Me.Label29.HyperLink = Nothing
		Me.Label29.Left = 3.25F
		Me.Label29.Name = "Label29"
		Me.Label29.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label29.Tag = ""
		Me.Label29.Text = "Child Care"
		Me.Label29.Top = 3.041667F
		Me.Label29.Width = 0.6666667F
		' 
		' Label30
		' 
		Me.Label30.Height = 0.1666667F
		Me.Label30.HyperLink = Nothing
		Me.Label30.Left = 0F
		Me.Label30.Name = "Label30"
		Me.Label30.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
		Me.Label30.Tag = ""
		Me.Label30.Text = "While You Wait for a Hearing Decision for:" & vbCrLf
		Me.Label30.Top = 3.333333F
		Me.Label30.Width = 4.166667F
		' 
		' Label31
		' 
		Me.Label31.Height = 0.1666667F
		Me.Label31.HyperLink = Nothing
		Me.Label31.Left = 0F
		Me.Label31.Name = "Label31"
		Me.Label31.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoratio" & "n: underline"
		Me.Label31.Tag = ""
		Me.Label31.Text = "Welfare to Work:" & vbCrLf
		Me.Label31.Top = 3.5F
		Me.Label31.Width = 4.166667F
		' 
		' Label32
		' 
		Me.Label32.Height = 0.1666667F
		Me.Label32.HyperLink = Nothing
		Me.Label32.Left = 0F
		Me.Label32.Name = "Label32"
		Me.Label32.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label32.Tag = ""
		Me.Label32.Text = "You do not have to take part in the activities."
		Me.Label32.Top = 3.75F
		Me.Label32.Width = 4F
		' 
		' Label33
		' 
		Me.Label33.Height = 0.3333333F
		Me.Label33.HyperLink = Nothing
		Me.Label33.Left = 0.1666667F
		Me.Label33.Name = "Label33"
		Me.Label33.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label33.Tag = ""
		Me.Label33.Text = "To get those supportive services, you must go to the activity the" & vbCrLf & "county" &
	" told you to attend." & vbCrLf
		Me.Label33.Top = 5.166667F
		Me.Label33.Width = 3.791667F
		' 
		' Label311
		' 
		Me.Label311.Height = 0.5F
		Me.Label311.HyperLink = Nothing
		Me.Label311.Left = 0.1666667F
		Me.Label311.Name = "Label311"
		Me.Label311.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label311.Tag = ""
		Me.Label311.Text = "If the amount of supportive services the county pays while you wait for a hearing " & "decision is not enough to allow you to participate, you can stop going to the ac" & "tivity." & vbCrLf
		Me.Label311.Top = 5.5F
		Me.Label311.Width = 3.791667F
		' 
		' Label35
		' 
		Me.Label35.Height = 0.3333333F
		Me.Label35.HyperLink = Nothing
		Me.Label35.Left = 0F
		Me.Label35.Name = "Label35"
		Me.Label35.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
		Me.Label35.Tag = ""
		Me.Label35.Text = "*"
		Me.Label35.Top = 5.166667F
		Me.Label35.Width = 0.1666667F
		' 
		' Label36
		' 
		Me.Label36.Height = 0.5F
		Me.Label36.HyperLink = Nothing
		Me.Label36.Left = 0F
		Me.Label36.Name = "Label36"
		Me.Label36.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
		Me.Label36.Tag = ""
		Me.Label36.Text = "*"
		Me.Label36.Top = 5.5F
		Me.Label36.Width = 0.1666667F
		' 
		' Label37
		' 
		Me.Label37.Height = 0.1666667F
		Me.Label37.HyperLink = Nothing
		Me.Label37.Left = 0F
		Me.Label37.Name = "Label37"
		Me.Label37.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoratio" & "n: underline"
		Me.Label37.Tag = ""
		Me.Label37.Text = "Cal-Learn:" & vbCrLf
		Me.Label37.Top = 6.083333F
		Me.Label37.Width = 4.166667F
		' 
		' Label38
		' 
		Me.Label38.Height = 0.3333333F
		Me.Label38.HyperLink = Nothing
		Me.Label38.Left = 0.1666667F
		Me.Label38.Name = "Label38"
		Me.Label38.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label38.Tag = ""
		Me.Label38.Text = "You cannot participate in the Cal-Learn Program if we told you we cannot serve you" & "."
		Me.Label38.Top = 6.25F
		Me.Label38.Width = 3.583333F
		' 
		' Label39
		' 
		Me.Label39.Height = 0.3333333F
		Me.Label39.HyperLink = Nothing
		Me.Label39.Left = 0.1666667F
		Me.Label39.Name = "Label39"
		Me.Label39.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label39.Tag = ""
		Me.Label39.Text = "We will only pay for Cal-Learn supportive services for an approved activity." & vbCrLf
		Me.Label39.Top = 6.583333F
		Me.Label39.Width = 3.583333F
		' 
		' Label40
		' 
		Me.Label40.Height = 0.3333333F
		Me.Label40.HyperLink = Nothing
		Me.Label40.Left = 0F
		Me.Label40.Name = "Label40"
		Me.Label40.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
		Me.Label40.Tag = ""
		Me.Label40.Text = "*"
		Me.Label40.Top = 6.25F
		Me.Label40.Width = 0.1666667F
		' 
		' Label41
		' 
		Me.Label41.Height = 0.3333333F
		Me.Label41.HyperLink = Nothing
		Me.Label41.Left = 0F
		Me.Label41.Name = "Label41"
		Me.Label41.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
		Me.Label41.Tag = ""
		Me.Label41.Text = "*"
		Me.Label41.Top = 6.583333F
		Me.Label41.Width = 0.1666667F
		' 
		' Label42
		' 
		Me.Label42.Height = 0.1666667F
		Me.Label42.HyperLink = Nothing
		Me.Label42.Left = 0F
		Me.Label42.Name = "Label42"
		Me.Label42.Style = "color: Black; font-weight: bold; text-align: left"
		Me.Label42.Tag = ""
		Me.Label42.Text = "OTHER INFORMATION"
		Me.Label42.Top = 7.041667F
		Me.Label42.Width = 4.166667F
		' 
		' Label312
		' 
		Me.Label312.Height = 0.1666667F
		Me.Label312.HyperLink = Nothing
		Me.Label312.Left = 0F
		Me.Label312.Name = "Label312"
		Me.Label312.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label312.Tag = ""
		Me.Label312.Text = "Medi-Cal Managed Care Plan Members:"
		Me.Label312.Top = 7.291667F
		Me.Label312.Width = 2.208333F
		' 
		' Label45
		' 
		Me.Label45.Height = 0.4583333F
		Me.Label45.HyperLink = Nothing
		Me.Label45.Left = 0F
		Me.Label45.Name = "Label45"
		Me.Label45.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
		Me.Label45.Tag = ""
		Me.Label45.Text = resources.GetString("Label45.Text")
		Me.Label45.Top = 7.291667F
		Me.Label45.Width = 4.041667F
		' 
		' Label313
		' 
		Me.Label313.Height = 0.1666667F
		Me.Label313.HyperLink = Nothing
		Me.Label313.Left = 0F
		Me.Label313.Name = "Label313"
		Me.Label313.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label313.Tag = ""
		Me.Label313.Text = "Child and/or Medical Support:"
		Me.Label313.Top = 7.833333F
		Me.Label313.Width = 1.666667F
		' 
		' Label49
		' 
		Me.Label49.Height = 0.1666667F
		Me.Label49.HyperLink = Nothing
		Me.Label49.Left = 0F
		Me.Label49.Name = "Label49"
		Me.Label49.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label49.Tag = ""
		Me.Label49.Text = "Family Planning:"
		Me.Label49.Top = 8.666667F
		Me.Label49.Width = 0.9583333F
		' 
		' Label52
		' 
		Me.Label52.Height = 0.1666667F
		Me.Label52.HyperLink = Nothing
		Me.Label52.Left = 0F
		Me.Label52.Name = "Label52"
		Me.Label52.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label52.Tag = ""
		Me.Label52.Text = "Hearing File:"
		Me.Label52.Top = 9.041667F
		Me.Label52.Width = 0.7916667F
		' 
		' Label58
		' 
		Me.Label58.Height = 0.2916667F
		Me.Label58.HyperLink = Nothing
		Me.Label58.Left = 0F
		Me.Label58.Name = "Label58"
		Me.Label58.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label58.Tag = ""
		Me.Label58.Text = "                                                                                                   (W&I Code Sections 10850 and 10950.)" & vbCrLf
		Me.Label58.Top = 9.546528F
		Me.Label58.Width = 4.125F
		' 
		' Label59
		' 
		Me.Label59.Height = 0.3333333F
		Me.Label59.HyperLink = Nothing
		Me.Label59.Left = 0F
		Me.Label59.Name = "Label59"
		Me.Label59.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label59.Tag = ""
		Me.Label59.Text = "You may receive child care payments for employment and for activities approved by " & "the county before this notice."
		Me.Label59.Top = 4F
		Me.Label59.Width = 4F
		' 
		' Label60
		' 
		Me.Label60.Height = 0.3333333F
		Me.Label60.HyperLink = Nothing
		Me.Label60.Left = 0F
		Me.Label60.Name = "Label60"
		Me.Label60.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label60.Tag = ""
		Me.Label60.Text = "If we told you your other supportive services payments will stop, you will not get" & " any more payments, even if you go to your activity."
		Me.Label60.Top = 4.416667F
		Me.Label60.Width = 4F
		' 
		' Label61
		' 
		Me.Label61.Height = 0.3333333F
		Me.Label61.HyperLink = Nothing
		Me.Label61.Left = 0F
		Me.Label61.Name = "Label61"
		Me.Label61.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label61.Tag = ""
		Me.Label61.Text = "If we told you we will pay your other supportive services, they will be paid in the" & " amount and in the way we told you in this notice."
		Me.Label61.Top = 4.833333F
		Me.Label61.Width = 4F
		' 
		' Label62
		' 
		Me.Label62.Height = 0.25F
		Me.Label62.HyperLink = Nothing
		Me.Label62.Left = 4.25F
		Me.Label62.Name = "Label62"
		Me.Label62.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
		Me.Label62.Tag = ""
		Me.Label62.Text = "TO ASK FOR A HEARING:"
		Me.Label62.Top = 0.04166668F
		Me.Label62.Width = 3.74F
		' 
		' Label63
		' 
		Me.Label63.Height = 0.1666667F
		Me.Label63.HyperLink = Nothing
		Me.Label63.Left = 4.416667F
		Me.Label63.Name = "Label63"
		Me.Label63.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
		Me.Label63.Tag = ""
		Me.Label63.Text = "Fill out this page."
		Me.Label63.Top = 0.3333333F
		Me.Label63.Width = 3.573333F
		' 
		' Label66
		' 
		Me.Label66.Height = 0.3333333F
		Me.Label66.HyperLink = Nothing
		Me.Label66.Left = 4.416667F
		Me.Label66.Name = "Label66"
		Me.Label66.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label66.Tag = ""
		Me.Label66.Text = "Make a copy of the front and back of this page for your records.  " & "If you ask" &
	", your worker will get you a copy of this page." & vbCrLf & vbCrLf
		Me.Label66.Top = 0.5F
		Me.Label66.Width = 3.573333F
		' 
		' Label67
		' 
		Me.Label67.Height = 0.1666667F
		Me.Label67.HyperLink = Nothing
		Me.Label67.Left = 4.416667F
		Me.Label67.Name = "Label67"
		Me.Label67.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
		Me.Label67.Tag = ""
		Me.Label67.Text = "Send or take this page to:" & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf
		Me.Label67.Top = 0.8333333F
		Me.Label67.Width = 3.573333F
		' 
		' Label68
		' 
		Me.Label68.Height = 0.5F
		Me.Label68.HyperLink = Nothing
		Me.Label68.Left = 4.416667F
		Me.Label68.Name = "Label68"
		Me.Label68.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
		Me.Label68.Tag = ""
		Me.Label68.Text = "OR" & vbCrLf & "Call toll free: 1-800-952-5253 or for hearing or speech impaired who use " &
	"TDD, 1-800-952-8349."
		Me.Label68.Top = 1.583333F
		Me.Label68.Width = 3.573333F
		' 
		' Label69
		' 
		Me.Label69.Height = 0.625F
		Me.Label69.HyperLink = Nothing
		Me.Label69.Left = 4.25F
		Me.Label69.Name = "Label69"
		Me.Label69.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
		Me.Label69.Tag = ""
		Me.Label69.Text = resources.GetString("Label69.Text")
		Me.Label69.Top = 2.125F
		Me.Label69.Width = 3.74F
		' 
		' Label72
		' 
		Me.Label72.Height = 0.3333333F
		Me.Label72.HyperLink = Nothing
		Me.Label72.Left = 4.25F
		Me.Label72.Name = "Label72"
		Me.Label72.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
		Me.Label72.Tag = ""
		Me.Label72.Text = "If you do not want to go to the hearing alone, you can bring a friend or someone " & "with you."
		Me.Label72.Top = 3.333333F
		Me.Label72.Width = 3.74F
		' 
		' Label73
		' 
		Me.Label73.Height = 0.1666667F
		Me.Label73.HyperLink = Nothing
		Me.Label73.Left = 4.25F
		Me.Label73.Name = "Label73"
		Me.Label73.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
		Me.Label73.Tag = ""
		Me.Label73.Text = "*"
		Me.Label73.Top = 0.3333333F
		Me.Label73.Width = 0.1666667F
		' 
		' Label74
		' 
		Me.Label74.Height = 0.3333333F
		Me.Label74.HyperLink = Nothing
		Me.Label74.Left = 4.25F
		Me.Label74.Name = "Label74"
		Me.Label74.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
		Me.Label74.Tag = ""
		Me.Label74.Text = "*"
		Me.Label74.Top = 0.5F
		Me.Label74.Width = 0.1666667F
		' 
		' Label75
		' 
		Me.Label75.Height = 0.1666667F
		Me.Label75.HyperLink = Nothing
		Me.Label75.Left = 4.25F
		Me.Label75.Name = "Label75"
		Me.Label75.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
		Me.Label75.Tag = ""
		Me.Label75.Text = "*"
		Me.Label75.Top = 0.8333333F
		Me.Label75.Width = 0.1666667F
		' 
		' Label76
		' 
		Me.Label76.Height = 0.3333333F
		Me.Label76.HyperLink = Nothing
		Me.Label76.Left = 4.25F
		Me.Label76.Name = "Label76"
		Me.Label76.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
		Me.Label76.Tag = ""
		Me.Label76.Text = "*"
		Me.Label76.Top = 1.75F
		Me.Label76.Width = 0.1666667F
		' 
		' Label78
		' 
		Me.Label78.Height = 0.1666667F
		Me.Label78.HyperLink = Nothing
		Me.Label78.Left = 4.25F
		Me.Label78.Name = "Label78"
		Me.Label78.Style = "color: Black; font-weight: bold; text-align: center"
		Me.Label78.Tag = ""
		Me.Label78.Text = "HEARING REQUEST"
		Me.Label78.Top = 3.708333F
		Me.Label78.Width = 3.74F
		' 
		' Label79
		' 
		Me.Label79.Height = 0.1666667F
		Me.Label79.HyperLink = Nothing
		Me.Label79.Left = 4.25F
		Me.Label79.Name = "Label79"
		Me.Label79.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label79.Tag = ""
		Me.Label79.Text = "I want a hearing due to an action by the Welfare Department of"
		Me.Label79.Top = 3.916667F
		Me.Label79.Width = 3.74F
		' 
		' Label82
		' 
		Me.Label82.Height = 0.1666667F
		Me.Label82.HyperLink = Nothing
		Me.Label82.Left = 6.918F
		Me.Label82.Name = "Label82"
		Me.Label82.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label82.Tag = ""
		Me.Label82.Text = "County about my:"
		Me.Label82.Top = 4.083F
		Me.Label82.Width = 1.083333F
		' 
		' Line83
		' 
		Me.Line83.Height = 0F
		Me.Line83.Left = 4.25F
		Me.Line83.LineWeight = 0F
		Me.Line83.Name = "Line83"
		Me.Line83.Tag = ""
		Me.Line83.Top = 4.25F
		Me.Line83.Width = 2.625F
		Me.Line83.X1 = 4.25F
		Me.Line83.X2 = 6.875F
		Me.Line83.Y1 = 4.25F
		Me.Line83.Y2 = 4.25F
		' 
		' Label85
		' 
		Me.Label85.Height = 0.1666667F
		Me.Label85.HyperLink = Nothing
		Me.Label85.Left = 4.416667F
		Me.Label85.Name = "Label85"
		Me.Label85.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label85.Tag = ""
		Me.Label85.Text = "Cash Aid"
		Me.Label85.Top = 4.291667F
		Me.Label85.Width = 0.5833333F
		' 
		' Label87
		' 
		Me.Label87.Height = 0.1666667F
		Me.Label87.HyperLink = Nothing
		Me.Label87.Left = 5.25F
		Me.Label87.Name = "Label87"
		Me.Label87.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label87.Tag = ""
		Me.Label87.Text = "Food Stamps"
		Me.Label87.Top = 4.291667F
		Me.Label87.Width = 0.8333333F
		' 
		' Label89
		' 
		Me.Label89.Height = 0.1666667F
		Me.Label89.HyperLink = Nothing
		Me.Label89.Left = 6.333333F
		Me.Label89.Name = "Label89"
		Me.Label89.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label89.Tag = ""
		Me.Label89.Text = "Medi-Cal"
		Me.Label89.Top = 4.291667F
		Me.Label89.Width = 0.6666667F
		' 
		' Label91
		' 
		Me.Label91.Height = 0.1666667F
		Me.Label91.HyperLink = Nothing
		Me.Label91.Left = 4.416667F
		Me.Label91.Name = "Label91"
		Me.Label91.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label91.Tag = ""
		Me.Label91.Text = "Other (list)"
		Me.Label91.Top = 4.5F
		Me.Label91.Width = 0.6666667F
		' 
		' Line92
		' 
		Me.Line92.Height = 0F
		Me.Line92.Left = 5.166667F
		Me.Line92.LineWeight = 0F
		Me.Line92.Name = "Line92"
		Me.Line92.Tag = ""
		Me.Line92.Top = 4.666667F
		Me.Line92.Width = 2.833333F
		Me.Line92.X1 = 5.166667F
		Me.Line92.X2 = 8F
		Me.Line92.Y1 = 4.666667F
		Me.Line92.Y2 = 4.666667F
		' 
		' Label93
		' 
		Me.Label93.Height = 0.1666667F
		Me.Label93.HyperLink = Nothing
		Me.Label93.Left = 4.25F
		Me.Label93.Name = "Label93"
		Me.Label93.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
		Me.Label93.Tag = ""
		Me.Label93.Text = "Here's Why:"
		Me.Label93.Top = 4.791667F
		Me.Label93.Width = 0.7916667F
		' 
		' Line94
		' 
		Me.Line94.Height = 0F
		Me.Line94.Left = 5.125F
		Me.Line94.LineWeight = 0F
		Me.Line94.Name = "Line94"
		Me.Line94.Tag = ""
		Me.Line94.Top = 4.958333F
		Me.Line94.Width = 2.875F
		Me.Line94.X1 = 5.125F
		Me.Line94.X2 = 8F
		Me.Line94.Y1 = 4.958333F
		Me.Line94.Y2 = 4.958333F
		' 
		' Line95
		' 
		Me.Line95.Height = 0F
		Me.Line95.Left = 4.25F
		Me.Line95.LineWeight = 0F
		Me.Line95.Name = "Line95"
		Me.Line95.Tag = ""
		Me.Line95.Top = 5.166667F
		Me.Line95.Width = 3.75F
		Me.Line95.X1 = 4.25F
		Me.Line95.X2 = 8F
		Me.Line95.Y1 = 5.166667F
		Me.Line95.Y2 = 5.166667F
		' 
		' Line96
		' 
		Me.Line96.Height = 0F
		Me.Line96.Left = 4.25F
		Me.Line96.LineWeight = 0F
		Me.Line96.Name = "Line96"
		Me.Line96.Tag = ""
		Me.Line96.Top = 5.375F
		Me.Line96.Width = 3.75F
		Me.Line96.X1 = 4.25F
		Me.Line96.X2 = 8F
		Me.Line96.Y1 = 5.375F
		Me.Line96.Y2 = 5.375F
		' 
		' Line97
		' 
		Me.Line97.Height = 0F
		Me.Line97.Left = 4.25F
		Me.Line97.LineWeight = 0F
		Me.Line97.Name = "Line97"
		Me.Line97.Tag = ""
		Me.Line97.Top = 5.583333F
		Me.Line97.Width = 3.75F
		Me.Line97.X1 = 4.25F
		Me.Line97.X2 = 8F
		Me.Line97.Y1 = 5.583333F
		Me.Line97.Y2 = 5.583333F
		' 
		' Line98
		' 
		Me.Line98.Height = 0F
		Me.Line98.Left = 4.25F
		Me.Line98.LineWeight = 0F
		Me.Line98.Name = "Line98"
		Me.Line98.Tag = ""
		Me.Line98.Top = 5.791667F
		Me.Line98.Width = 3.75F
		Me.Line98.X1 = 4.25F
		Me.Line98.X2 = 8F
		Me.Line98.Y1 = 5.791667F
		Me.Line98.Y2 = 5.791667F
		' 
		' Line99
		' 
		Me.Line99.Height = 0F
		Me.Line99.Left = 4.25F
		Me.Line99.LineWeight = 0F
		Me.Line99.Name = "Line99"
		Me.Line99.Tag = ""
		Me.Line99.Top = 6F
		Me.Line99.Width = 3.75F
		Me.Line99.X1 = 4.25F
		Me.Line99.X2 = 8F
		Me.Line99.Y1 = 6F
		Me.Line99.Y2 = 6F
		' 
		' Label102
		' 
		Me.Label102.Height = 0.1666667F
		Me.Label102.HyperLink = Nothing
		Me.Label102.Left = 4.416667F
		Me.Label102.Name = "Label102"
		Me.Label102.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
		Me.Label102.Tag = ""
		Me.Label102.Text = "If you need more space, check here and add a page."
		Me.Label102.Top = 6.041667F
		Me.Label102.Width = 3.584333F
		' 
		' Label104
		' 
		Me.Label104.Height = 0.3333333F
		Me.Label104.HyperLink = Nothing
		Me.Label104.Left = 4.416667F
		Me.Label104.Name = "Label104"
		Me.Label104.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label104.Tag = ""
		Me.Label104.Text = "I need the state to provide me with an interpreter at no cost to me.  (A relative " &
	"or friend cannot interpret for you at the hearing.)"
		Me.Label104.Top = 6.291667F
		Me.Label104.Width = 3.584333F
		' 
		' Label105
		' 
		Me.Label105.Height = 0.1666667F
		Me.Label105.HyperLink = Nothing
		Me.Label105.Left = 4.416667F
		Me.Label105.Name = "Label105"
		Me.Label105.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
		Me.Label105.Tag = ""
		Me.Label105.Text = "My language or dialect is:"
		Me.Label105.Top = 6.625F
		Me.Label105.Width = 1.5F
		' 
		' Line106
		' 
		Me.Line106.Height = 0F
		Me.Line106.Left = 5.958333F
		Me.Line106.LineWeight = 0F
		Me.Line106.Name = "Line106"
		Me.Line106.Tag = ""
		Me.Line106.Top = 6.791667F
		Me.Line106.Width = 2.041667F
		Me.Line106.X1 = 5.958333F
		Me.Line106.X2 = 8F
		Me.Line106.Y1 = 6.791667F
		Me.Line106.Y2 = 6.791667F
		' 
		' Line107
		' 
		Me.Line107.Height = 0F
		Me.Line107.Left = 4.25F
		Me.Line107.LineWeight = 0F
		Me.Line107.Name = "Line107"
		Me.Line107.Tag = ""
		Me.Line107.Top = 6.875F
		Me.Line107.Width = 3.75F
		Me.Line107.X1 = 4.25F
		Me.Line107.X2 = 8F
		Me.Line107.Y1 = 6.875F
		Me.Line107.Y2 = 6.875F
		' 
		' Label110
		' 
		Me.Label110.Height = 0.125F
		Me.Label110.HyperLink = Nothing
		Me.Label110.Left = 4.291667F
		Me.Label110.Name = "Label110"
		Me.Label110.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
		Me.Label110.Tag = ""
		Me.Label110.Text = "BIRTH DATE"
		Me.Label110.Top = 7.125F
		Me.Label110.Width = 1F
		' 
		' Line111
		' 
		Me.Line111.Height = 0F
		Me.Line111.Left = 4.25F
		Me.Line111.LineWeight = 0F
		Me.Line111.Name = "Line111"
		Me.Line111.Tag = ""
		Me.Line111.Top = 7.125F
		Me.Line111.Width = 3.75F
		Me.Line111.X1 = 4.25F
		Me.Line111.X2 = 8F
		Me.Line111.Y1 = 7.125F
		Me.Line111.Y2 = 7.125F
		' 
		' Line112
		' 
		Me.Line112.Height = 0.25F
		Me.Line112.Left = 6.75F
		Me.Line112.LineWeight = 0F
		Me.Line112.Name = "Line112"
		Me.Line112.Tag = ""
		Me.Line112.Top = 7.125F
		Me.Line112.Width = 0F
		Me.Line112.X1 = 6.75F
		Me.Line112.X2 = 6.75F
		Me.Line112.Y1 = 7.125F
		Me.Line112.Y2 = 7.375F
		' 
		' Line113
		' 
		Me.Line113.Height = 0F
		Me.Line113.Left = 4.25F
		Me.Line113.LineWeight = 0F
		Me.Line113.Name = "Line113"
		Me.Line113.Tag = ""
		Me.Line113.Top = 7.375F
		Me.Line113.Width = 3.75F
		Me.Line113.X1 = 4.25F
		Me.Line113.X2 = 8F
		Me.Line113.Y1 = 7.375F
		Me.Line113.Y2 = 7.375F
		' 
		' Line114
		' 
		Me.Line114.Height = 0F
		Me.Line114.Left = 4.25F
		Me.Line114.LineWeight = 0F
		Me.Line114.Name = "Line114"
		Me.Line114.Tag = ""
		Me.Line114.Top = 7.625F
		Me.Line114.Width = 3.75F
		Me.Line114.X1 = 4.25F
		Me.Line114.X2 = 8F
		Me.Line114.Y1 = 7.625F
		Me.Line114.Y2 = 7.625F
		' 
		' Line115
		' 
		Me.Line115.Height = 0F
		Me.Line115.Left = 4.25F
		Me.Line115.LineWeight = 0F
		Me.Line115.Name = "Line115"
		Me.Line115.Tag = ""
		Me.Line115.Top = 7.875F
		Me.Line115.Width = 3.75F
		Me.Line115.X1 = 4.25F
		Me.Line115.X2 = 8F
		Me.Line115.Y1 = 7.875F
		Me.Line115.Y2 = 7.875F
		' 
		' Line116
		' 
		Me.Line116.Height = 0F
		Me.Line116.Left = 4.25F
		Me.Line116.LineWeight = 0F
		Me.Line116.Name = "Line116"
		Me.Line116.Tag = ""
		Me.Line116.Top = 8.125F
		Me.Line116.Width = 3.75F
		Me.Line116.X1 = 4.25F
		Me.Line116.X2 = 8F
		Me.Line116.Y1 = 8.125F
		Me.Line116.Y2 = 8.125F
		' 
		' Line117
		' 
		Me.Line117.Height = 0F
		Me.Line117.Left = 4.25F
		Me.Line117.LineWeight = 0F
		Me.Line117.Name = "Line117"
		Me.Line117.Tag = ""
		Me.Line117.Top = 8.375F
		Me.Line117.Width = 3.75F
		Me.Line117.X1 = 4.25F
		Me.Line117.X2 = 8F
		Me.Line117.Y1 = 8.375F
		Me.Line117.Y2 = 8.375F
		' 
		' Line118
		' 
		Me.Line118.Height = 0.25F
		Me.Line118.Left = 6.75F
		Me.Line118.LineWeight = 0F
		Me.Line118.Name = "Line118"
		Me.Line118.Tag = ""
		Me.Line118.Top = 8.125F
		Me.Line118.Width = 0F
		Me.Line118.X1 = 6.75F
		Me.Line118.X2 = 6.75F
		Me.Line118.Y1 = 8.125F
		Me.Line118.Y2 = 8.375F
		' 
		' Line119
		' 
		Me.Line119.Height = 0.25F
		Me.Line119.Left = 6.75F
		Me.Line119.LineWeight = 0F
		Me.Line119.Name = "Line119"
		Me.Line119.Tag = ""
		Me.Line119.Top = 7.875F
		Me.Line119.Width = 0F
		Me.Line119.X1 = 6.75F
		Me.Line119.X2 = 6.75F
		Me.Line119.Y1 = 7.875F
		Me.Line119.Y2 = 8.125F
		' 
		' Label120
		' 
		Me.Label120.Height = 0.125F
		Me.Label120.HyperLink = Nothing
		Me.Label120.Left = 6.791667F
		Me.Label120.Name = "Label120"
		Me.Label120.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
		Me.Label120.Tag = ""
		Me.Label120.Text = "PHONE NUMBER"
		Me.Label120.Top = 7.125F
		Me.Label120.Width = 1F
		' 
		' Label121
		' 
		Me.Label121.Height = 0.125F
		Me.Label121.HyperLink = Nothing
		Me.Label121.Left = 4.291667F
		Me.Label121.Name = "Label121"
		Me.Label121.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
		Me.Label121.Tag = ""
		Me.Label121.Text = "STREET ADDRESS"
		Me.Label121.Top = 7.375F
		Me.Label121.Width = 1F
		' 
		' Label122
		' 
		Me.Label122.Height = 0.125F
		Me.Label122.HyperLink = Nothing
		Me.Label122.Left = 4.291667F
		Me.Label122.Name = "Label122"
		Me.Label122.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
		Me.Label122.Tag = ""
		Me.Label122.Text = "CITY"
		Me.Label122.Top = 7.625F
		Me.Label122.Width = 1F
		' 
		' Label123
		' 
		Me.Label123.Height = 0.125F
		Me.Label123.HyperLink = Nothing
		Me.Label123.Left = 6.791667F
		Me.Label123.Name = "Label123"
		Me.Label123.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
		Me.Label123.Tag = ""
		Me.Label123.Text = "STATE"
		Me.Label123.Top = 7.625F
		Me.Label123.Width = 0.3333333F
		' 
		' Label124
		' 
		Me.Label124.Height = 0.125F
		Me.Label124.HyperLink = Nothing
		Me.Label124.Left = 7.41F
		Me.Label124.Name = "Label124"
		Me.Label124.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
		Me.Label124.Tag = ""
		Me.Label124.Text = "ZIP CODE"
		Me.Label124.Top = 7.625F
		Me.Label124.Width = 0.5833333F
		' 
		' Label125
		' 
		Me.Label125.Height = 0.125F
		Me.Label125.HyperLink = Nothing
		Me.Label125.Left = 4.291667F
		Me.Label125.Name = "Label125"
		Me.Label125.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
		Me.Label125.Tag = ""
		Me.Label125.Text = "SIGNATURE"
		Me.Label125.Top = 7.875F
		Me.Label125.Width = 1F
		' 
		' Label126
		' 
		Me.Label126.Height = 0.125F
		Me.Label126.HyperLink = Nothing
		Me.Label126.Left = 4.291667F
		Me.Label126.Name = "Label126"
		Me.Label126.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
		Me.Label126.Tag = ""
		Me.Label126.Text = "NAME OF PERSON COMPLETING THIS FORM"
		Me.Label126.Top = 8.125F
		Me.Label126.Width = 2.375F
		' 
		' Label127
		' 
		Me.Label127.Height = 0.125F
		Me.Label127.HyperLink = Nothing
		Me.Label127.Left = 6.791667F
		Me.Label127.Name = "Label127"
		Me.Label127.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
		Me.Label127.Tag = ""
		Me.Label127.Text = "DATE"
		Me.Label127.Top = 7.875F
		Me.Label127.Width = 1F
		' 
		' Label128
		' 
		Me.Label128.Height = 0.125F
		Me.Label128.HyperLink = Nothing
		Me.Label128.Left = 6.791667F
		Me.Label128.Name = "Label128"
		Me.Label128.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
		Me.Label128.Tag = ""
		Me.Label128.Text = "PHONE NUMBER"
		Me.Label128.Top = 8.125F
		Me.Label128.Width = 1F
		' 
		' Label131
		' 
		Me.Label131.Height = 0.625F
		Me.Label131.HyperLink = Nothing
		Me.Label131.Left = 4.416667F
		Me.Label131.Name = "Label131"
		Me.Label131.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
		Me.Label131.Tag = ""
		Me.Label131.Text = resources.GetString("Label131.Text")
		Me.Label131.Top = 8.416667F
		Me.Label131.Width = 3.584333F
		' 
		' Label132
		' 
		Me.Label132.Height = 0.125F
		Me.Label132.HyperLink = Nothing
		Me.Label132.Left = 4.291667F
		Me.Label132.Name = "Label132"
		Me.Label132.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
		Me.Label132.Tag = ""
		Me.Label132.Text = "NAME"
		Me.Label132.Top = 9.083333F
		Me.Label132.Width = 1F
		' 
		' Line133
		' 
		Me.Line133.Height = 0F
		Me.Line133.Left = 4.25F
		Me.Line133.LineWeight = 0F
		Me.Line133.Name = "Line133"
		Me.Line133.Tag = ""
		Me.Line133.Top = 9.083333F
		Me.Line133.Width = 3.75F
		Me.Line133.X1 = 4.25F
		Me.Line133.X2 = 8F
		Me.Line133.Y1 = 9.083333F
		Me.Line133.Y2 = 9.083333F
		' 
		' Line134
		' 
		Me.Line134.Height = 0.25F
		Me.Line134.Left = 6.75F
		Me.Line134.LineWeight = 0F
		Me.Line134.Name = "Line134"
		Me.Line134.Tag = ""
		Me.Line134.Top = 9.083333F
		Me.Line134.Width = 0F
		Me.Line134.X1 = 6.75F
		Me.Line134.X2 = 6.75F
		Me.Line134.Y1 = 9.083333F
		Me.Line134.Y2 = 9.333333F
		' 
		' Line135
		' 
		Me.Line135.Height = 0F
		Me.Line135.Left = 4.25F
		Me.Line135.LineWeight = 0F
		Me.Line135.Name = "Line135"
		Me.Line135.Tag = ""
		Me.Line135.Top = 9.333333F
		Me.Line135.Width = 3.75F
		Me.Line135.X1 = 4.25F
		Me.Line135.X2 = 8F
		Me.Line135.Y1 = 9.333333F
		Me.Line135.Y2 = 9.333333F
		' 
		' Line136
		' 
		Me.Line136.Height = 0F
		Me.Line136.Left = 4.25F
		Me.Line136.LineWeight = 0F
		Me.Line136.Name = "Line136"
		Me.Line136.Tag = ""
		Me.Line136.Top = 9.583333F
		Me.Line136.Width = 3.75F
		Me.Line136.X1 = 4.25F
		Me.Line136.X2 = 8F
		Me.Line136.Y1 = 9.583333F
		Me.Line136.Y2 = 9.583333F
		' 
		' Label137
		' 
		Me.Label137.Height = 0.125F
		Me.Label137.HyperLink = Nothing
		Me.Label137.Left = 6.791667F
		Me.Label137.Name = "Label137"
		Me.Label137.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
		Me.Label137.Tag = ""
		Me.Label137.Text = "PHONE NUMBER"
		Me.Label137.Top = 9.083333F
		Me.Label137.Width = 1F
		' 
		' Label138
		' 
		Me.Label138.Height = 0.125F
		Me.Label138.HyperLink = Nothing
		Me.Label138.Left = 4.291667F
		Me.Label138.Name = "Label138"
		Me.Label138.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
		Me.Label138.Tag = ""
		Me.Label138.Text = "STREET ADDRESS"
		Me.Label138.Top = 9.333333F
		Me.Label138.Width = 1F
		' 
		' Label139
		' 
		Me.Label139.Height = 0.125F
		Me.Label139.HyperLink = Nothing
		Me.Label139.Left = 4.291667F
		Me.Label139.Name = "Label139"
		Me.Label139.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
		Me.Label139.Tag = ""
		Me.Label139.Text = "CITY"
		Me.Label139.Top = 9.583333F
		Me.Label139.Width = 1F
		' 
		' Label140
		' 
		Me.Label140.Height = 0.125F
		Me.Label140.HyperLink = Nothing
		Me.Label140.Left = 6.791667F
		Me.Label140.Name = "Label140"
		Me.Label140.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
		Me.Label140.Tag = ""
		Me.Label140.Text = "STATE"
		Me.Label140.Top = 9.583333F
		Me.Label140.Width = 0.3333333F
		' 
		' Label141
		' 
		Me.Label141.Height = 0.125F
		Me.Label141.HyperLink = Nothing
		Me.Label141.Left = 7.41F
		Me.Label141.Name = "Label141"
		Me.Label141.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
		Me.Label141.Tag = ""
		Me.Label141.Text = "ZIP CODE"
		Me.Label141.Top = 9.583334F
		Me.Label141.Width = 0.5833333F
		' 
		' Line142
		' 
		Me.Line142.Height = 0F
		Me.Line142.Left = 4.25F
		Me.Line142.LineWeight = 0F
		Me.Line142.Name = "Line142"
		Me.Line142.Tag = ""
		Me.Line142.Top = 9.833333F
		Me.Line142.Width = 3.75F
		Me.Line142.X1 = 4.25F
		Me.Line142.X2 = 8F
		Me.Line142.Y1 = 9.833333F
		Me.Line142.Y2 = 9.833333F
		' 
		' txtHearingAddress1
		' 
		Me.txtHearingAddress1.CanGrow = False
		Me.txtHearingAddress1.DataField = "HearingAddress1"
		Me.txtHearingAddress1.Height = 0.1666667F
		Me.txtHearingAddress1.Left = 4.5F
		Me.txtHearingAddress1.Name = "txtHearingAddress1"
		Me.txtHearingAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" & "align: left"
		Me.txtHearingAddress1.Tag = ""
		Me.txtHearingAddress1.Text = "HearingAddress1"
		Me.txtHearingAddress1.Top = 1.041667F
		Me.txtHearingAddress1.Width = 3.49F
		' 
		' txtHearingAddress2
		' 
		Me.txtHearingAddress2.CanGrow = False
		Me.txtHearingAddress2.DataField = "HearingAddress2"
		Me.txtHearingAddress2.Height = 0.1666667F
		Me.txtHearingAddress2.Left = 4.5F
		Me.txtHearingAddress2.Name = "txtHearingAddress2"
		Me.txtHearingAddress2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" & "align: left"
		Me.txtHearingAddress2.Tag = ""
		Me.txtHearingAddress2.Text = "HearingAddress2"
		Me.txtHearingAddress2.Top = 1.208333F
		Me.txtHearingAddress2.Width = 3.49F
		' 
		' txtHearingCityStateZipCode
		' 
		Me.txtHearingCityStateZipCode.CanGrow = False
		Me.txtHearingCityStateZipCode.DataField = "HearingCityStateZipCode"
		Me.txtHearingCityStateZipCode.Height = 0.1666667F
		Me.txtHearingCityStateZipCode.Left = 4.5F
		Me.txtHearingCityStateZipCode.Name = "txtHearingCityStateZipCode"
		Me.txtHearingCityStateZipCode.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" & "align: left"
		Me.txtHearingCityStateZipCode.Tag = ""
		Me.txtHearingCityStateZipCode.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
		Me.txtHearingCityStateZipCode.Top = 1.375F
		Me.txtHearingCityStateZipCode.Width = 3.49F
		' 
		' txtLocalLegalAidAddress1
		' 
		Me.txtLocalLegalAidAddress1.CanGrow = False
		Me.txtLocalLegalAidAddress1.DataField = "LocalLegalAidAddress1"
		Me.txtLocalLegalAidAddress1.Height = 0.1666667F
		Me.txtLocalLegalAidAddress1.Left = 4.5F
		Me.txtLocalLegalAidAddress1.Name = "txtLocalLegalAidAddress1"
		Me.txtLocalLegalAidAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" & "align: left"
		Me.txtLocalLegalAidAddress1.Tag = ""
		Me.txtLocalLegalAidAddress1.Text = "LocalLegalAidAddress1"
		Me.txtLocalLegalAidAddress1.Top = 2.792F
		Me.txtLocalLegalAidAddress1.Width = 3.49F
		' 
		' txtLocalLegalAidAddress
		' 
		Me.txtLocalLegalAidAddress.CanGrow = False
		Me.txtLocalLegalAidAddress.DataField = "LocalLegalAidAddress2"
		Me.txtLocalLegalAidAddress.Height = 0.1666667F
		Me.txtLocalLegalAidAddress.Left = 4.5F
		Me.txtLocalLegalAidAddress.Name = "txtLocalLegalAidAddress"
		Me.txtLocalLegalAidAddress.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" & "align: left"
		Me.txtLocalLegalAidAddress.Tag = ""
		Me.txtLocalLegalAidAddress.Text = "LocalLegalAidAddress2"
		Me.txtLocalLegalAidAddress.Top = 2.958333F
		Me.txtLocalLegalAidAddress.Width = 3.49F
		' 
		' txtLocalLegalAidCityStateZipCode
		' 
		Me.txtLocalLegalAidCityStateZipCode.CanGrow = False
		Me.txtLocalLegalAidCityStateZipCode.DataField = "LocalLegalAidCityStateZipCode"
		Me.txtLocalLegalAidCityStateZipCode.Height = 0.1666667F
		Me.txtLocalLegalAidCityStateZipCode.Left = 4.5F
		Me.txtLocalLegalAidCityStateZipCode.Name = "txtLocalLegalAidCityStateZipCode"
		Me.txtLocalLegalAidCityStateZipCode.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" & "align: left"
		Me.txtLocalLegalAidCityStateZipCode.Tag = ""
		Me.txtLocalLegalAidCityStateZipCode.Text = "=FixCityStateZip([LocalLegalAidCity],[LocalLegalAidState],[LocalLegalAidZipCode])"
		Me.txtLocalLegalAidCityStateZipCode.Top = 3.125F
		Me.txtLocalLegalAidCityStateZipCode.Width = 3.49F
		' 
		' Label314
		' 
		Me.Label314.Height = 0.125F
		Me.Label314.HyperLink = Nothing
		Me.Label314.Left = 0F
		Me.Label314.Name = "Label314"
		Me.Label314.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
		Me.Label314.Tag = ""
		Me.Label314.Text = "NA BACK 9"
		Me.Label314.Top = 9.996F
		Me.Label314.Width = 0.5F
		' 
		' Label9
		' 
		Me.Label9.Height = 0.125F
		Me.Label9.HyperLink = Nothing
		Me.Label9.Left = 0.5F
		Me.Label9.Name = "Label9"
		Me.Label9.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
		Me.Label9.Tag = ""
		Me.Label9.Text = "(REPLACES NA BACK 8 AND EP 5) REQUIRED FORM - NO SUBSTITUTE PERMITTED"
		Me.Label9.Top = 9.996F
		Me.Label9.Width = 3.667F
		' 
		' CheckBox1
		' 
		Me.CheckBox1.Height = 0.1667F
		Me.CheckBox1.Left = 1.1667F
		Me.CheckBox1.Name = "CheckBox1"
		Me.CheckBox1.Style = ""
		Me.CheckBox1.Text = ""
		Me.CheckBox1.Top = 3.05F
		Me.CheckBox1.Width = 0.1806F
		' 
		' CheckBox2
		' 
		Me.CheckBox2.Height = 0.1667F
		Me.CheckBox2.Left = 2F
		Me.CheckBox2.Name = "CheckBox2"
		Me.CheckBox2.Style = ""
		Me.CheckBox2.Text = ""
		Me.CheckBox2.Top = 3.05F
		Me.CheckBox2.Width = 0.1806F
		' 
		' CheckBox3
		' 
		Me.CheckBox3.Height = 0.1667F
		Me.CheckBox3.Left = 3.0833F
		Me.CheckBox3.Name = "CheckBox3"
		Me.CheckBox3.Style = ""
		Me.CheckBox3.Text = ""
		Me.CheckBox3.Top = 3.05F
		Me.CheckBox3.Width = 0.1806F
		' 
		' CheckBox4
		' 
		Me.CheckBox4.Height = 0.1667F
		Me.CheckBox4.Left = 4.25F
		Me.CheckBox4.Name = "CheckBox4"
		Me.CheckBox4.Style = ""
		Me.CheckBox4.Text = ""
		Me.CheckBox4.Top = 4.3125F
		Me.CheckBox4.Width = 0.1806F
		' 
		' CheckBox5
		' 
		Me.CheckBox5.Height = 0.1667F
		Me.CheckBox5.Left = 5.0833F
		Me.CheckBox5.Name = "CheckBox5"
		Me.CheckBox5.Style = ""
		Me.CheckBox5.Text = ""
		Me.CheckBox5.Top = 4.3125F
		Me.CheckBox5.Width = 0.1806F
		' 
		' CheckBox6
		' 
		Me.CheckBox6.Height = 0.1667F
		Me.CheckBox6.Left = 6.1667F
		Me.CheckBox6.Name = "CheckBox6"
		Me.CheckBox6.Style = ""
		Me.CheckBox6.Text = ""
		Me.CheckBox6.Top = 4.3125F
		Me.CheckBox6.Width = 0.1806F
		' 
		' CheckBox7
		' 
		Me.CheckBox7.Height = 0.1667F
		Me.CheckBox7.Left = 4.25F
		Me.CheckBox7.Name = "CheckBox7"
		Me.CheckBox7.Style = ""
		Me.CheckBox7.Text = ""
		Me.CheckBox7.Top = 6.0625F
		Me.CheckBox7.Width = 0.1806F
		' 
		' CheckBox8
		' 
		Me.CheckBox8.Height = 0.1667F
		Me.CheckBox8.Left = 4.25F
		Me.CheckBox8.Name = "CheckBox8"
		Me.CheckBox8.Style = ""
		Me.CheckBox8.Text = ""
		Me.CheckBox8.Top = 6.3125F
		Me.CheckBox8.Width = 0.1806F
		' 
		' CheckBox9
		' 
		Me.CheckBox9.Height = 0.1667F
		Me.CheckBox9.Left = 4.25F
		Me.CheckBox9.Name = "CheckBox9"
		Me.CheckBox9.Style = ""
		Me.CheckBox9.Text = ""
		Me.CheckBox9.Top = 8.4375F
		Me.CheckBox9.Width = 0.1806F
		' 
		' GroupHeader2
		' 
		Me.GroupHeader2.CanGrow = False
		Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label3})
		Me.GroupHeader2.Height = 0.8749667F
		Me.GroupHeader2.KeepTogether = True
		Me.GroupHeader2.Name = "GroupHeader2"
		' 
		' Label1
		' 
		Me.Label1.Height = 0.854F
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 0.0833F
		Me.Label1.Name = "Label1"
		Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 18pt; font-weight: bold; te" & "xt-align: left; ddo-char-set: 1"
		Me.Label1.Tag = ""
		Me.Label1.Text = "ԳՈՐԾՈՂՈՒԹՅԱՆ ԾԱՆՈՒՑՈՒՄ" & vbCrLf & "Գործողության ծանուցում " & vbCrLf & "ԵՐԵԽԱՅԻ ԽՆԱՄՔԻ ՄԵՐԺՈՒՄ                                                                           "
		Me.Label1.Top = 0F
		Me.Label1.Width = 4.1187F
		' 
		' Label3
		' 
		Me.Label3.Height = 0.2083F
		Me.Label3.HyperLink = Nothing
		Me.Label3.Left = 4.25F
		Me.Label3.Name = "Label3"
		Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; te" & "xt-align: left"
		Me.Label3.Tag = ""
		Me.Label3.Text = "CALWORKS  ՓՈՒԼ1 ԵՐԵԽԱՅԻ ԽՆԱՄՔ  "
		Me.Label3.Top = 0.0833F
		Me.Label3.Width = 3.2083F
		' 
		' GroupFooter2
		' 
		Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label15, Me.TextBox1, Me.Line23, Me.Line24})
		Me.GroupFooter2.Height = 0.2083F
		Me.GroupFooter2.Name = "GroupFooter2"
		' 
		' Label15
		' 
		Me.Label15.Height = 0.2083F
		Me.Label15.HyperLink = Nothing
		Me.Label15.Left = 0.292F
		Me.Label15.Name = "Label15"
		Me.Label15.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label15.Tag = ""
		Me.Label15.Text = "ST1-11"
		Me.Label15.Top = 0.04F
		Me.Label15.Width = 0.6667F
		' 
		' TextBox1
		' 
		Me.TextBox1.Height = 0.2083F
		Me.TextBox1.Left = 5.333F
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & "pt; font-weight: normal; text-align: right"
		Me.TextBox1.Tag = ""
		Me.TextBox1.Text = "2/11/1999"
		Me.TextBox1.Top = 0.04F
		Me.TextBox1.Width = 2.125F
		' 
		' Line23
		' 
		Me.Line23.Height = 0F
		Me.Line23.Left = 0F
		Me.Line23.LineWeight = 1F
		Me.Line23.Name = "Line23"
		Me.Line23.Top = 0.04F
		Me.Line23.Width = 7.458F
		Me.Line23.X1 = 0F
		Me.Line23.X2 = 7.458F
		Me.Line23.Y1 = 0.04F
		Me.Line23.Y2 = 0.04F
		' 
		' Line24
		' 
		Me.Line24.Height = 0F
		Me.Line24.Left = 0F
		Me.Line24.LineWeight = 1F
		Me.Line24.Name = "Line24"
		Me.Line24.Top = 0F
		Me.Line24.Width = 7.458F
		Me.Line24.X1 = 0F
		Me.Line24.X2 = 7.458F
		Me.Line24.Y1 = 0F
		Me.Line24.Y2 = 0F
		' 
		' GroupHeader1
		' 
		Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label34, Me.Label22, Me.Label43, Me.Label51, Me.Line53, Me.txtEffectiveDate, Me.Label244, Me.Label266, Me.Label271, Me.Label273, Me.Label275, Me.Label277, Me.Label279, Me.Label281, Me.Label283, Me.Label289, Me.Label291, Me.CheckBox10, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.Label5, Me.Label11, Me.Label13, Me.CheckBox14, Me.CheckBox15, Me.CheckBox16, Me.CheckBox17, Me.CheckBox18, Me.CheckBox19, Me.TextBox5, Me.TextBox6, Me.SubReport1, Me.txtNoSpecialNeedsChildName, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.Line16, Me.Line18, Me.Line19, Me.Line20, Me.Line21, Me.txtNOAText, Me.txtOtherDescription, Me.Label21, Me.Label24, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.Line1, Me.Line2, Me.Line4, Me.Line6, Me.Line8, Me.Line10, Me.Line12, Me.Line14, Me.TextBox7, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.Label44, Me.Line3, Me.Label46, Me.Line5, Me.Label47, Me.Line7, Me.Label53, Me.Line9, Me.Label54, Me.Line11, Me.Label56, Me.Line13, Me.Label57, Me.Line15, Me.Label64, Me.Line17, Me.Label90, Me.Line22, Me.Line25})
		Me.GroupHeader1.Height = 9.032001F
		Me.GroupHeader1.Name = "GroupHeader1"
		' 
		' Label34
		' 
		Me.Label34.Height = 0.2291667F
		Me.Label34.HyperLink = Nothing
		Me.Label34.Left = 0F
		Me.Label34.Name = "Label34"
		Me.Label34.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
		Me.Label34.Tag = ""
		Me.Label34.Text = "As of __________ your child care eligibility has been denied for:"
		Me.Label34.Top = 3.270833F
		Me.Label34.Width = 3.75F
		' 
		' Label22
		' 
		Me.Label22.Height = 0.4166672F
		Me.Label22.HyperLink = Nothing
		Me.Label22.Left = 3.958333F
		Me.Label22.Name = "Label22"
		Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" & "ext-align: left; ddo-char-set: 1"
		Me.Label22.Tag = ""
		Me.Label22.Text = "Նահանգային լսում: Եթե կարծում եք, որ այս գործողությունը սխալ է, կարող եք խնդրել լսում: Այս է" &
	"ջի հետևի մասը բացատրում է նչպես անել այն:   "
		Me.Label22.Top = 2.583333F
		Me.Label22.Width = 3.458333F
		' 
		' Label43
		' 
		Me.Label43.Height = 0.7809998F
		Me.Label43.HyperLink = Nothing
		Me.Label43.Left = 0.000333339F
		Me.Label43.Name = "Label43"
		Me.Label43.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left; ddo-char-set: 1"
		Me.Label43.Tag = ""
		Me.Label43.Text = resources.GetString("Label43.Text")
		Me.Label43.Top = 8.251F
		Me.Label43.Width = 3.791667F
		' 
		' Label51
		' 
		Me.Label51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label51.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label51.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label51.Height = 0.2083333F
		Me.Label51.HyperLink = Nothing
		Me.Label51.Left = 0F
		Me.Label51.Name = "Label51"
		Me.Label51.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-size: 1" & "2pt; font-weight: bold; text-align: center"
		Me.Label51.Tag = ""
		Me.Label51.Text = "ԵՐԵԽԱՆԵՐԻ ԽՆԱՄՔԻ ՎԵՐԱԲԵՐՅԱԼ"
		Me.Label51.Top = 3F
		Me.Label51.Width = 3.791667F
		' 
		' Line53
		' 
		Me.Line53.Height = 6.032001F
		Me.Line53.Left = 3.822917F
		Me.Line53.LineWeight = 5F
		Me.Line53.Name = "Line53"
		Me.Line53.Tag = ""
		Me.Line53.Top = 3F
		Me.Line53.Width = 8.296967E-05F
		Me.Line53.X1 = 3.822917F
		Me.Line53.X2 = 3.823F
		Me.Line53.Y1 = 3F
		Me.Line53.Y2 = 9.032001F
		' 
		' txtEffectiveDate
		' 
		Me.txtEffectiveDate.DataField = "EffectiveDateDisplay"
		Me.txtEffectiveDate.Height = 0.1458333F
		Me.txtEffectiveDate.Left = 0.3653333F
		Me.txtEffectiveDate.Name = "txtEffectiveDate"
		Me.txtEffectiveDate.OutputFormat = resources.GetString("txtEffectiveDate.OutputFormat")
		Me.txtEffectiveDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & "-align: center"
		Me.txtEffectiveDate.Tag = ""
		Me.txtEffectiveDate.Text = "EffectiveDateDisplay"
		Me.txtEffectiveDate.Top = 3.271F
		Me.txtEffectiveDate.Width = 0.7083333F
		' 
		' Label244
		' 
		Me.Label244.Height = 0.2083333F
		Me.Label244.HyperLink = Nothing
		Me.Label244.Left = 0F
		Me.Label244.Name = "Label244"
		Me.Label244.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
		Me.Label244.Tag = ""
		Me.Label244.Text = "Ահա թե ինչո՞ւ."
		Me.Label244.Top = 4.666667F
		Me.Label244.Width = 3.75F
		' 
		' Label266
		' 
		Me.Label266.Height = 0.2083333F
		Me.Label266.HyperLink = Nothing
		Me.Label266.Left = 0F
		Me.Label266.Name = "Label266"
		Me.Label266.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left; white-space: nowrap"
		Me.Label266.Tag = ""
		Me.Label266.Text = "     Your child(ren)"
		Me.Label266.Top = 3.541667F
		Me.Label266.Width = 0.9583333F
		' 
		' Label271
		' 
		Me.Label271.Height = 0.1873329F
		Me.Label271.HyperLink = Nothing
		Me.Label271.Left = 0.1666666F
		Me.Label271.Name = "Label271"
		Me.Label271.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label271.Tag = ""
		Me.Label271.Text = "You are not working or in an approved Welfare-to-Work activity/program."
		Me.Label271.Top = 4.916667F
		Me.Label271.Width = 3.541667F
		' 
		' Label273
		' 
		Me.Label273.Height = 0.1666667F
		Me.Label273.HyperLink = Nothing
		Me.Label273.Left = 0.1669999F
		Me.Label273.Name = "Label273"
		Me.Label273.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label273.Tag = ""
		Me.Label273.Text = "Դուք չեք համագործակցել  CalWORKs  ծրագրի հետ: "
		Me.Label273.Top = 5.201334F
		Me.Label273.Width = 3.541667F
		' 
		' Label275
		' 
		Me.Label275.Height = 0.1666667F
		Me.Label275.HyperLink = Nothing
		Me.Label275.Left = 0.1704722F
		Me.Label275.Name = "Label275"
		Me.Label275.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label275.Tag = ""
		Me.Label275.Text = "the age we can pay for and is not disabled or under court supervision."
		Me.Label275.Top = 5.576334F
		Me.Label275.Width = 3.541667F
		' 
		' Label277
		' 
		Me.Label277.Height = 0.1666667F
		Me.Label277.HyperLink = Nothing
		Me.Label277.Left = 0.1669999F
		Me.Label277.Name = "Label277"
		Me.Label277.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label277.Tag = ""
		Me.Label277.Text = "You have not given us proof that show your aided child,"
		Me.Label277.Top = 5.784668F
		Me.Label277.Width = 3.541667F
		' 
		' Label279
		' 
		Me.Label279.Height = 0.2916667F
		Me.Label279.HyperLink = Nothing
		Me.Label279.Left = 0.1669999F
		Me.Label279.Name = "Label279"
		Me.Label279.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label279.Tag = ""
		Me.Label279.Text = "The child care provider is your child's parent, legal guardian, or a member of you" &
	"r CalWORKs assistance unit."
		Me.Label279.Top = 6.326334F
		Me.Label279.Width = 3.541667F
		' 
		' Label281
		' 
		Me.Label281.Height = 0.1666667F
		Me.Label281.HyperLink = Nothing
		Me.Label281.Left = 0.1704722F
		Me.Label281.Name = "Label281"
		Me.Label281.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label281.Tag = ""
		Me.Label281.Text = "his/her application for Trustline denied, revoked or closed."
		Me.Label281.Top = 6.826334F
		Me.Label281.Width = 3.541667F
		' 
		' Label283
		' 
		Me.Label283.Height = 0.2710001F
		Me.Label283.HyperLink = Nothing
		Me.Label283.Left = 0.1669999F
		Me.Label283.Name = "Label283"
		Me.Label283.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" & "ext-align: left; ddo-char-set: 1"
		Me.Label283.Tag = ""
		Me.Label283.Text = "Ձեր խնամակալը չի լրացրել/ստացել  Առողջության և Անվտանգության (Health and Safety) վկայականը"
		Me.Label283.Top = 6.993001F
		Me.Label283.Width = 3.541667F
		' 
		' Label289
		' 
		Me.Label289.Height = 0.1666667F
		Me.Label289.HyperLink = Nothing
		Me.Label289.Left = 0.1669999F
		Me.Label289.Name = "Label289"
		Me.Label289.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label289.Tag = ""
		Me.Label289.Text = "Դուք չեք կարողացել ձեր երեխայի համար Երեխայի Խնամք գտնել"
		Me.Label289.Top = 7.243001F
		Me.Label289.Width = 3.552083F
		' 
		' Label291
		' 
		Me.Label291.Height = 0.1666667F
		Me.Label291.HyperLink = Nothing
		Me.Label291.Left = 0.1666666F
		Me.Label291.Name = "Label291"
		Me.Label291.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label291.Tag = ""
		Me.Label291.Text = "Այլ"
		Me.Label291.Top = 7.638667F
		Me.Label291.Width = 0.3853334F
		' 
		' CheckBox10
		' 
		Me.CheckBox10.DataField = "Children"
		Me.CheckBox10.Height = 0.1667F
		Me.CheckBox10.Left = 3.3319E-05F
		Me.CheckBox10.Name = "CheckBox10"
		Me.CheckBox10.Style = "white-space: nowrap"
		Me.CheckBox10.Text = ""
		Me.CheckBox10.Top = 3.5625F
		Me.CheckBox10.Width = 0.1806F
		' 
		' CheckBox11
		' 
		Me.CheckBox11.DataField = "WelfareToWorkNotApproved"
		Me.CheckBox11.Height = 0.1667F
		Me.CheckBox11.Left = 3.3319E-05F
		Me.CheckBox11.Name = "CheckBox11"
		Me.CheckBox11.Style = "white-space: nowrap"
		Me.CheckBox11.Text = ""
		Me.CheckBox11.Top = 4.9375F
		Me.CheckBox11.Width = 0.1806F
		' 
		' CheckBox12
		' 
		Me.CheckBox12.DataField = "NoCooperationCalWORKs"
		Me.CheckBox12.Height = 0.1667F
		Me.CheckBox12.Left = 0.000366658F
		Me.CheckBox12.Name = "CheckBox12"
		Me.CheckBox12.Style = "white-space: nowrap"
		Me.CheckBox12.Text = ""
		Me.CheckBox12.Top = 5.222167F
		Me.CheckBox12.Width = 0.1806F
		' 
		' CheckBox13
		' 
		Me.CheckBox13.DataField = "OverAgeLimit"
		Me.CheckBox13.Height = 0.1667F
		Me.CheckBox13.Left = 0.000366658F
		Me.CheckBox13.Name = "CheckBox13"
		Me.CheckBox13.Style = "white-space: nowrap"
		Me.CheckBox13.Text = ""
		Me.CheckBox13.Top = 5.430468F
		Me.CheckBox13.Width = 0.1806F
		' 
		' Label5
		' 
		Me.Label5.Height = 0.1667F
		Me.Label5.HyperLink = Nothing
		Me.Label5.Left = 0.1669666F
		Me.Label5.Name = "Label5"
		Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label5.Tag = ""
		Me.Label5.Text = "Your child "
		Me.Label5.Top = 5.409667F
		Me.Label5.Width = 0.5833F
		' 
		' Label11
		' 
		Me.Label11.Height = 0.1666667F
		Me.Label11.HyperLink = Nothing
		Me.Label11.Left = 2.041966F
		Me.Label11.Name = "Label11"
		Me.Label11.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label11.Tag = ""
		Me.Label11.Text = "is"
		Me.Label11.Top = 5.409667F
		Me.Label11.Width = 0.1667F
		' 
		' Label13
		' 
		Me.Label13.Height = 0.1666667F
		Me.Label13.HyperLink = Nothing
		Me.Label13.Left = 2.458667F
		Me.Label13.Name = "Label13"
		Me.Label13.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label13.Tag = ""
		Me.Label13.Text = "years old, which is over"
		Me.Label13.Top = 5.409667F
		Me.Label13.Width = 1.25F
		' 
		' CheckBox14
		' 
		Me.CheckBox14.DataField = "NoSpecialNeeds"
		Me.CheckBox14.Height = 0.1667F
		Me.CheckBox14.Left = 0.000366658F
		Me.CheckBox14.Name = "CheckBox14"
		Me.CheckBox14.Style = "white-space: nowrap"
		Me.CheckBox14.Text = ""
		Me.CheckBox14.Top = 5.805468F
		Me.CheckBox14.Width = 0.1806F
		' 
		' CheckBox15
		' 
		Me.CheckBox15.DataField = "ProviderIneligible"
		Me.CheckBox15.Height = 0.1667F
		Me.CheckBox15.Left = 0.000366658F
		Me.CheckBox15.Name = "CheckBox15"
		Me.CheckBox15.Style = "white-space: nowrap"
		Me.CheckBox15.Text = ""
		Me.CheckBox15.Top = 6.347168F
		Me.CheckBox15.Width = 0.1806F
		' 
		' CheckBox16
		' 
		Me.CheckBox16.DataField = "TrustlineDenied"
		Me.CheckBox16.Height = 0.1667F
		Me.CheckBox16.Left = 0.000366658F
		Me.CheckBox16.Name = "CheckBox16"
		Me.CheckBox16.Style = "white-space: nowrap"
		Me.CheckBox16.Text = ""
		Me.CheckBox16.Top = 6.680468F
		Me.CheckBox16.Width = 0.1806F
		' 
		' CheckBox17
		' 
		Me.CheckBox17.DataField = "ProviderUncertified"
		Me.CheckBox17.Height = 0.1667F
		Me.CheckBox17.Left = 0.000366658F
		Me.CheckBox17.Name = "CheckBox17"
		Me.CheckBox17.Style = "white-space: nowrap"
		Me.CheckBox17.Text = ""
		Me.CheckBox17.Top = 7.055465F
		Me.CheckBox17.Width = 0.1806F
		' 
		' CheckBox18
		' 
		Me.CheckBox18.DataField = "UnableToLocateChildCare"
		Me.CheckBox18.Height = 0.1667F
		Me.CheckBox18.Left = 0.000366658F
		Me.CheckBox18.Name = "CheckBox18"
		Me.CheckBox18.Style = "white-space: nowrap"
		Me.CheckBox18.Text = ""
		Me.CheckBox18.Top = 7.263868F
		Me.CheckBox18.Width = 0.1806F
		' 
		' CheckBox19
		' 
		Me.CheckBox19.DataField = "Other"
		Me.CheckBox19.Height = 0.1667F
		Me.CheckBox19.Left = 0.000366658F
		Me.CheckBox19.Name = "CheckBox19"
		Me.CheckBox19.Style = "white-space: nowrap"
		Me.CheckBox19.Text = ""
		Me.CheckBox19.Top = 7.638868F
		Me.CheckBox19.Width = 0.1806F
		' 
		' TextBox5
		' 
		Me.TextBox5.CanGrow = False
		Me.TextBox5.DataField = "OverAgeLimitChildName"
		Me.TextBox5.Height = 0.1667F
		Me.TextBox5.Left = 0.7537667F
		Me.TextBox5.MultiLine = False
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & "align: left; white-space: nowrap"
		Me.TextBox5.Tag = ""
		Me.TextBox5.Text = "OverAgeLimitChildName"
		Me.TextBox5.Top = 5.409667F
		Me.TextBox5.Width = 1.2917F
		' 
		' TextBox6
		' 
		Me.TextBox6.DataField = "OverAgeLimitChildAge"
		Me.TextBox6.Height = 0.1667F
		Me.TextBox6.Left = 2.208667F
		Me.TextBox6.Name = "TextBox6"
		Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
		Me.TextBox6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & "align: left"
		Me.TextBox6.Tag = ""
		Me.TextBox6.Text = "OverAgeLimitChildAge"
		Me.TextBox6.Top = 5.409667F
		Me.TextBox6.Width = 0.25F
		' 
		' SubReport1
		' 
		Me.SubReport1.CloseBorder = False
		Me.SubReport1.Height = 1F
		Me.SubReport1.Left = 0.9583334F
		Me.SubReport1.Name = "SubReport1"
		Me.SubReport1.Report = Nothing
		Me.SubReport1.ReportName = "SubReportChildren"
		Me.SubReport1.Top = 3.545F
		Me.SubReport1.Width = 2.802F
		' 
		' txtNoSpecialNeedsChildName
		' 
		Me.txtNoSpecialNeedsChildName.DataField = "NoSpecialNeedsChildName"
		Me.txtNoSpecialNeedsChildName.Height = 0.17F
		Me.txtNoSpecialNeedsChildName.Left = 0.1686666F
		Me.txtNoSpecialNeedsChildName.Name = "txtNoSpecialNeedsChildName"
		Me.txtNoSpecialNeedsChildName.Style = "font-family: Times New Roman; font-size: 8pt; white-space: nowrap; ddo-char-set:" & " 1"
		Me.txtNoSpecialNeedsChildName.Text = "TextBox8"
		Me.txtNoSpecialNeedsChildName.Top = 5.954667F
		Me.txtNoSpecialNeedsChildName.Width = 1.333F
		' 
		' TextBox8
		' 
		Me.TextBox8.Height = 0.1567499F
		Me.TextBox8.Left = 1.594083F
		Me.TextBox8.Name = "TextBox8"
		Me.TextBox8.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
		Me.TextBox8.Text = ", has a physical or mental condition that"
		Me.TextBox8.Top = 5.971667F
		Me.TextBox8.Width = 2.114583F
		' 
		' TextBox9
		' 
		Me.TextBox9.Height = 0.1567499F
		Me.TextBox9.Left = 0.1666666F
		Me.TextBox9.Name = "TextBox9"
		Me.TextBox9.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
		Me.TextBox9.Text = "needs special care."
		Me.TextBox9.Top = 6.128667F
		Me.TextBox9.Width = 2.114583F
		' 
		' TextBox10
		' 
		Me.TextBox10.Height = 0.1567499F
		Me.TextBox10.Left = 0.1806666F
		Me.TextBox10.Name = "TextBox10"
		Me.TextBox10.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
		Me.TextBox10.Text = "Your license-exempt child care provider"
		Me.TextBox10.Top = 6.669667F
		Me.TextBox10.Width = 1.865F
		' 
		' TextBox11
		' 
		Me.TextBox11.DataField = "TrustlineDeniedProviderName"
		Me.TextBox11.Height = 0.1567499F
		Me.TextBox11.Left = 2.041667F
		Me.TextBox11.Name = "TextBox11"
		Me.TextBox11.Style = "font-family: Times New Roman; font-size: 8pt; white-space: nowrap; ddo-char-set:" & " 1"
		Me.TextBox11.Text = "Your license-exempt child care provider"
		Me.TextBox11.Top = 6.680667F
		Me.TextBox11.Width = 1.292F
		' 
		' TextBox12
		' 
		Me.TextBox12.Height = 0.1567499F
		Me.TextBox12.Left = 3.333666F
		Me.TextBox12.Name = "TextBox12"
		Me.TextBox12.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
		Me.TextBox12.Text = "had"
		Me.TextBox12.Top = 6.670667F
		Me.TextBox12.Width = 0.375F
		' 
		' TextBox13
		' 
		Me.TextBox13.CanGrow = False
		Me.TextBox13.DataField = "UnableToLocateChildCareChildName"
		Me.TextBox13.Height = 0.17F
		Me.TextBox13.Left = 0.1766667F
		Me.TextBox13.Name = "TextBox13"
		Me.TextBox13.Style = "font-family: Times New Roman; font-size: 8pt; white-space: nowrap; ddo-char-set:" & " 1"
		Me.TextBox13.Text = "Your license-exempt child care provider"
		Me.TextBox13.Top = 7.430667F
		Me.TextBox13.Width = 3.54F
		' 
		' Line16
		' 
		Me.Line16.Height = 0F
		Me.Line16.Left = 0.1806666F
		Me.Line16.LineWeight = 1F
		Me.Line16.Name = "Line16"
		Me.Line16.Top = 6.108667F
		Me.Line16.Width = 1.321F
		Me.Line16.X1 = 0.1806666F
		Me.Line16.X2 = 1.501667F
		Me.Line16.Y1 = 6.108667F
		Me.Line16.Y2 = 6.108667F
		' 
		' Line18
		' 
		Me.Line18.Height = 0F
		Me.Line18.Left = 2.045667F
		Me.Line18.LineWeight = 1F
		Me.Line18.Name = "Line18"
		Me.Line18.Top = 6.817667F
		Me.Line18.Width = 1.287999F
		Me.Line18.X1 = 2.045667F
		Me.Line18.X2 = 3.333666F
		Me.Line18.Y1 = 6.817667F
		Me.Line18.Y2 = 6.817667F
		' 
		' Line19
		' 
		Me.Line19.Height = 0F
		Me.Line19.Left = 0.1806666F
		Me.Line19.LineWeight = 1F
		Me.Line19.Name = "Line19"
		Me.Line19.Top = 7.570667F
		Me.Line19.Width = 3.527999F
		Me.Line19.X1 = 0.1806666F
		Me.Line19.X2 = 3.708666F
		Me.Line19.Y1 = 7.570667F
		Me.Line19.Y2 = 7.570667F
		' 
		' Line20
		' 
		Me.Line20.Height = 0F
		Me.Line20.Left = 0.7506666F
		Me.Line20.LineWeight = 1F
		Me.Line20.Name = "Line20"
		Me.Line20.Top = 5.566668F
		Me.Line20.Width = 1.291F
		Me.Line20.X1 = 0.7506666F
		Me.Line20.X2 = 2.041667F
		Me.Line20.Y1 = 5.566668F
		Me.Line20.Y2 = 5.566668F
		' 
		' Line21
		' 
		Me.Line21.Height = 0F
		Me.Line21.Left = 2.208667F
		Me.Line21.LineWeight = 1F
		Me.Line21.Name = "Line21"
		Me.Line21.Top = 5.566668F
		Me.Line21.Width = 0.25F
		Me.Line21.X1 = 2.208667F
		Me.Line21.X2 = 2.458667F
		Me.Line21.Y1 = 5.566668F
		Me.Line21.Y2 = 5.566668F
		' 
		' txtNOAText
		' 
		Me.txtNOAText.CanGrow = False
		Me.txtNOAText.DataField = "NOAText"
		Me.txtNOAText.Height = 5.822917F
		Me.txtNOAText.Left = 4.125333F
		Me.txtNOAText.Name = "txtNOAText"
		Me.txtNOAText.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" & ": 1"
		Me.txtNOAText.Tag = ""
		Me.txtNOAText.Text = "=UCase([NOAText])"
		Me.txtNOAText.Top = 3.058F
		Me.txtNOAText.Width = 3.322917F
		' 
		' txtOtherDescription
		' 
		Me.txtOtherDescription.CanGrow = False
		Me.txtOtherDescription.DataField = "OtherDescription"
		Me.txtOtherDescription.DistinctField = ""
		Me.txtOtherDescription.Height = 0.6120004F
		Me.txtOtherDescription.Left = 0.5523333F
		Me.txtOtherDescription.Name = "txtOtherDescription"
		Me.txtOtherDescription.OutputFormat = resources.GetString("txtOtherDescription.OutputFormat")
		Me.txtOtherDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " & "8.25pt; font-weight: normal; text-align: left; text-decoration: underline"
		Me.txtOtherDescription.SummaryGroup = ""
		Me.txtOtherDescription.Tag = ""
		Me.txtOtherDescription.Text = Nothing
		Me.txtOtherDescription.Top = 7.639F
		Me.txtOtherDescription.Width = 3.167F
		' 
		' Label21
		' 
		Me.Label21.Height = 0.4584172F
		Me.Label21.HyperLink = Nothing
		Me.Label21.Left = 3.9583F
		Me.Label21.Name = "Label21"
		Me.Label21.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" & "ext-align: left; ddo-char-set: 1"
		Me.Label21.Tag = ""
		Me.Label21.Text = "Հարցե՞ր. Զանգահարեք աշխատակազմին վերոհիշյալ գործակալությունում: Դուք նույնպես կարող եք զանգ" &
	"ահարել, եթե կարծում եք, որ ծանուցումը սխալ է: " & vbCrLf
		Me.Label21.Top = 2.124583F
		Me.Label21.Width = 3.458333F
		' 
		' Label24
		' 
		Me.Label24.Height = 0.1666667F
		Me.Label24.HyperLink = Nothing
		Me.Label24.Left = 0F
		Me.Label24.Name = "Label24"
		Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; " & "text-align: left"
		Me.Label24.Tag = ""
		Me.Label24.Text = "(ADDRESSEE)"
		Me.Label24.Top = 1.791217F
		Me.Label24.Width = 1.2183F
		' 
		' TextBox2
		' 
		Me.TextBox2.CanGrow = False
		Me.TextBox2.DataField = "FamilyName"
		Me.TextBox2.Height = 0.1667F
		Me.TextBox2.Left = 0.1666F
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & "align: left; white-space: nowrap"
		Me.TextBox2.Tag = ""
		Me.TextBox2.Text = "FamilyName"
		Me.TextBox2.Top = 2.207917F
		Me.TextBox2.Width = 2.8333F
		' 
		' TextBox3
		' 
		Me.TextBox3.CanGrow = False
		Me.TextBox3.DataField = "StreetAddress"
		Me.TextBox3.Height = 0.1667F
		Me.TextBox3.Left = 0.1666F
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & "align: left"
		Me.TextBox3.Tag = ""
		Me.TextBox3.Text = "StreetAddress"
		Me.TextBox3.Top = 2.416217F
		Me.TextBox3.Width = 2.8333F
		' 
		' TextBox4
		' 
		Me.TextBox4.CanGrow = False
		Me.TextBox4.DataField = "CityStateZip"
		Me.TextBox4.Height = 0.1667F
		Me.TextBox4.Left = 0.1666F
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & "align: left"
		Me.TextBox4.Tag = ""
		Me.TextBox4.Text = "=([CityState]) & "" "" & (FormatField([ZipCode],""ZipCode""))"
		Me.TextBox4.Top = 2.624617F
		Me.TextBox4.Width = 2.8333F
		' 
		' Line1
		' 
		Me.Line1.Height = 0.2333598F
		Me.Line1.Left = 0.0413F
		Me.Line1.LineWeight = 1F
		Me.Line1.Name = "Line1"
		Me.Line1.Top = 2.166217F
		Me.Line1.Width = 0.0002999902F
		Me.Line1.X1 = 0.04159999F
		Me.Line1.X2 = 0.0413F
		Me.Line1.Y1 = 2.166217F
		Me.Line1.Y2 = 2.399577F
		' 
		' Line2
		' 
		Me.Line2.Height = 0.2082989F
		Me.Line2.Left = 0.0413F
		Me.Line2.LineWeight = 1F
		Me.Line2.Name = "Line2"
		Me.Line2.Top = 2.624617F
		Me.Line2.Width = 0F
		Me.Line2.X1 = 0.0413F
		Me.Line2.X2 = 0.0413F
		Me.Line2.Y1 = 2.624617F
		Me.Line2.Y2 = 2.832916F
		' 
		' Line4
		' 
		Me.Line4.Height = 0.2333601F
		Me.Line4.Left = 3.0416F
		Me.Line4.LineWeight = 1F
		Me.Line4.Name = "Line4"
		Me.Line4.Top = 2.165916F
		Me.Line4.Width = 0F
		Me.Line4.X1 = 3.0416F
		Me.Line4.X2 = 3.0416F
		Me.Line4.Y1 = 2.165916F
		Me.Line4.Y2 = 2.399276F
		' 
		' Line6
		' 
		Me.Line6.Height = 0.2082999F
		Me.Line6.Left = 3.0413F
		Me.Line6.LineWeight = 1F
		Me.Line6.Name = "Line6"
		Me.Line6.Top = 2.624917F
		Me.Line6.Width = 0F
		Me.Line6.X1 = 3.0413F
		Me.Line6.X2 = 3.0413F
		Me.Line6.Y1 = 2.624917F
		Me.Line6.Y2 = 2.833217F
		' 
		' Line8
		' 
		Me.Line8.Height = 0F
		Me.Line8.Left = 2.75F
		Me.Line8.LineWeight = 1F
		Me.Line8.Name = "Line8"
		Me.Line8.Top = 2.832917F
		Me.Line8.Width = 0.2913001F
		Me.Line8.X1 = 3.0413F
		Me.Line8.X2 = 2.75F
		Me.Line8.Y1 = 2.832917F
		Me.Line8.Y2 = 2.832917F
		' 
		' Line10
		' 
		Me.Line10.Height = 0F
		Me.Line10.Left = 2.75F
		Me.Line10.LineWeight = 1F
		Me.Line10.Name = "Line10"
		Me.Line10.Top = 2.165916F
		Me.Line10.Width = 0.2913001F
		Me.Line10.X1 = 3.0413F
		Me.Line10.X2 = 2.75F
		Me.Line10.Y1 = 2.165916F
		Me.Line10.Y2 = 2.165916F
		' 
		' Line12
		' 
		Me.Line12.Height = 0F
		Me.Line12.Left = 0.04199952F
		Me.Line12.LineWeight = 1F
		Me.Line12.Name = "Line12"
		Me.Line12.Top = 2.165916F
		Me.Line12.Width = 0.2913005F
		Me.Line12.X1 = 0.3333F
		Me.Line12.X2 = 0.04199952F
		Me.Line12.Y1 = 2.165916F
		Me.Line12.Y2 = 2.165916F
		' 
		' Line14
		' 
		Me.Line14.Height = 0F
		Me.Line14.Left = 0.04099944F
		Me.Line14.LineWeight = 1F
		Me.Line14.Name = "Line14"
		Me.Line14.Top = 2.832917F
		Me.Line14.Width = 0.2913006F
		Me.Line14.X1 = 0.3323F
		Me.Line14.X2 = 0.04099944F
		Me.Line14.Y1 = 2.832917F
		Me.Line14.Y2 = 2.832917F
		' 
		' TextBox7
		' 
		Me.TextBox7.CanGrow = False
		Me.TextBox7.DataField = "AgencyCityStateZip"
		Me.TextBox7.Height = 0.1666667F
		Me.TextBox7.Left = 4.802334F
		Me.TextBox7.Name = "TextBox7"
		Me.TextBox7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & "align: left"
		Me.TextBox7.Tag = ""
		Me.TextBox7.Text = "AgencyCityStateZip"
		Me.TextBox7.Top = 1.927083F
		Me.TextBox7.Width = 2.583333F
		' 
		' TextBox14
		' 
		Me.TextBox14.CanGrow = False
		Me.TextBox14.DataField = "AgencyStreetAddress"
		Me.TextBox14.Height = 0.1666667F
		Me.TextBox14.Left = 4.802334F
		Me.TextBox14.Name = "TextBox14"
		Me.TextBox14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & "align: left"
		Me.TextBox14.Tag = ""
		Me.TextBox14.Text = "AgencyStreetAddress"
		Me.TextBox14.Top = 1.71875F
		Me.TextBox14.Width = 2.583333F
		' 
		' TextBox15
		' 
		Me.TextBox15.DataField = "AgencyExtension"
		Me.TextBox15.Height = 0.1666667F
		Me.TextBox15.Left = 4.802334F
		Me.TextBox15.Name = "TextBox15"
		Me.TextBox15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & "align: left"
		Me.TextBox15.Tag = ""
		Me.TextBox15.Text = "AgencyExtension"
		Me.TextBox15.Top = 1.510417F
		Me.TextBox15.Width = 0.625F
		' 
		' TextBox16
		' 
		Me.TextBox16.CanGrow = False
		Me.TextBox16.DataField = "AgencyPhone"
		Me.TextBox16.Height = 0.1666667F
		Me.TextBox16.Left = 4.802334F
		Me.TextBox16.Name = "TextBox16"
		Me.TextBox16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & "align: left"
		Me.TextBox16.Tag = ""
		Me.TextBox16.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
		Me.TextBox16.Top = 1.25F
		Me.TextBox16.Width = 2.583333F
		' 
		' TextBox17
		' 
		Me.TextBox17.CanGrow = False
		Me.TextBox17.DataField = "AgencyName"
		Me.TextBox17.Height = 0.1666667F
		Me.TextBox17.Left = 4.989999F
		Me.TextBox17.Name = "TextBox17"
		Me.TextBox17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & "align: left; white-space: nowrap"
		Me.TextBox17.Tag = ""
		Me.TextBox17.Text = "AgencyName"
		Me.TextBox17.Top = 1.041667F
		Me.TextBox17.Width = 2.395667F
		' 
		' TextBox18
		' 
		Me.TextBox18.CanGrow = False
		Me.TextBox18.DataField = "SpecialistName"
		Me.TextBox18.Height = 0.1666667F
		Me.TextBox18.Left = 5.271F
		Me.TextBox18.Name = "TextBox18"
		Me.TextBox18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & "align: left; white-space: nowrap"
		Me.TextBox18.Tag = ""
		Me.TextBox18.Text = "SpecialistName"
		Me.TextBox18.Top = 0.625F
		Me.TextBox18.Width = 2.114666F
		' 
		' TextBox19
		' 
		Me.TextBox19.CanGrow = False
		Me.TextBox19.DataField = "CaseNumber"
		Me.TextBox19.Height = 0.1666667F
		Me.TextBox19.Left = 4.802334F
		Me.TextBox19.Name = "TextBox19"
		Me.TextBox19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & "align: left"
		Me.TextBox19.Tag = ""
		Me.TextBox19.Text = "CaseNumber"
		Me.TextBox19.Top = 0.4166665F
		Me.TextBox19.Width = 2.583333F
		' 
		' TextBox20
		' 
		Me.TextBox20.CanGrow = False
		Me.TextBox20.DataField = "FamilyName"
		Me.TextBox20.Height = 0.1666667F
		Me.TextBox20.Left = 4.802334F
		Me.TextBox20.Name = "TextBox20"
		Me.TextBox20.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & "align: left; white-space: nowrap"
		Me.TextBox20.Tag = ""
		Me.TextBox20.Text = "FamilyName"
		Me.TextBox20.Top = 0.2083333F
		Me.TextBox20.Width = 2.583333F
		' 
		' TextBox21
		' 
		Me.TextBox21.DataField = "NOADate"
		Me.TextBox21.Height = 0.1666667F
		Me.TextBox21.Left = 5.271F
		Me.TextBox21.Name = "TextBox21"
		Me.TextBox21.OutputFormat = resources.GetString("TextBox21.OutputFormat")
		Me.TextBox21.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & "align: left"
		Me.TextBox21.Tag = ""
		Me.TextBox21.Text = "NOADate"
		Me.TextBox21.Top = 0F
		Me.TextBox21.Width = 2.114666F
		' 
		' Label44
		' 
		Me.Label44.Height = 0.1666667F
		Me.Label44.HyperLink = Nothing
		Me.Label44.Left = 3.969F
		Me.Label44.Name = "Label44"
		Me.Label44.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label44.Tag = ""
		Me.Label44.Text = "Ծանուցման ամսաթիվ:"
		Me.Label44.Top = 0.04200006F
		Me.Label44.Width = 1.281F
		' 
		' Line3
		' 
		Me.Line3.Height = 0F
		Me.Line3.Left = 5.271F
		Me.Line3.LineWeight = 0F
		Me.Line3.Name = "Line3"
		Me.Line3.Tag = ""
		Me.Line3.Top = 0.1670001F
		Me.Line3.Width = 2.156333F
		Me.Line3.X1 = 5.271F
		Me.Line3.X2 = 7.427333F
		Me.Line3.Y1 = 0.1670001F
		Me.Line3.Y2 = 0.1670001F
		' 
		' Label46
		' 
		Me.Label46.Height = 0.1666667F
		Me.Label46.HyperLink = Nothing
		Me.Label46.Left = 3.969F
		Me.Label46.Name = "Label46"
		Me.Label46.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label46.Tag = ""
		Me.Label46.Text = "Գործի անուն:"
		Me.Label46.Top = 0.2604165F
		Me.Label46.Width = 0.75F
		' 
		' Line5
		' 
		Me.Line5.Height = 0F
		Me.Line5.Left = 4.760667F
		Me.Line5.LineWeight = 0F
		Me.Line5.Name = "Line5"
		Me.Line5.Tag = ""
		Me.Line5.Top = 0.3854165F
		Me.Line5.Width = 2.666666F
		Me.Line5.X1 = 4.760667F
		Me.Line5.X2 = 7.427333F
		Me.Line5.Y1 = 0.3854165F
		Me.Line5.Y2 = 0.3854165F
		' 
		' Label47
		' 
		Me.Label47.Height = 0.1666667F
		Me.Label47.HyperLink = Nothing
		Me.Label47.Left = 3.969F
		Me.Label47.Name = "Label47"
		Me.Label47.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label47.Tag = ""
		Me.Label47.Text = "Գործի համար:"
		Me.Label47.Top = 0.46875F
		Me.Label47.Width = 0.75F
		' 
		' Line7
		' 
		Me.Line7.Height = 0F
		Me.Line7.Left = 4.760667F
		Me.Line7.LineWeight = 0F
		Me.Line7.Name = "Line7"
		Me.Line7.Tag = ""
		Me.Line7.Top = 0.59375F
		Me.Line7.Width = 2.666666F
		Me.Line7.X1 = 4.760667F
		Me.Line7.X2 = 7.427333F
		Me.Line7.Y1 = 0.59375F
		Me.Line7.Y2 = 0.59375F
		' 
		' Label53
		' 
		Me.Label53.Height = 0.1666667F
		Me.Label53.HyperLink = Nothing
		Me.Label53.Left = 3.989999F
		Me.Label53.Name = "Label53"
		Me.Label53.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label53.Tag = ""
		Me.Label53.Text = "Աշխատակազմի անուն:"
		Me.Label53.Top = 0.677F
		Me.Label53.Width = 1.281F
		' 
		' Line9
		' 
		Me.Line9.Height = 8.350611E-05F
		Me.Line9.Left = 5.271F
		Me.Line9.LineWeight = 0F
		Me.Line9.Name = "Line9"
		Me.Line9.Tag = ""
		Me.Line9.Top = 0.802F
		Me.Line9.Width = 2.156333F
		Me.Line9.X1 = 5.271F
		Me.Line9.X2 = 7.427333F
		Me.Line9.Y1 = 0.802F
		Me.Line9.Y2 = 0.8020835F
		' 
		' Label54
		' 
		Me.Label54.Height = 0.1666667F
		Me.Label54.HyperLink = Nothing
		Me.Label54.Left = 3.969F
		Me.Label54.Name = "Label54"
		Me.Label54.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label54.Tag = ""
		Me.Label54.Text = "Անձնակազմի ստորագրություն:"
		Me.Label54.Top = 0.8854165F
		Me.Label54.Width = 2.521F
		' 
		' Line11
		' 
		Me.Line11.Height = 0F
		Me.Line11.Left = 5.584F
		Me.Line11.LineWeight = 0F
		Me.Line11.Name = "Line11"
		Me.Line11.Tag = ""
		Me.Line11.Top = 0.9899998F
		Me.Line11.Width = 1.843333F
		Me.Line11.X1 = 5.584F
		Me.Line11.X2 = 7.427333F
		Me.Line11.Y1 = 0.9899998F
		Me.Line11.Y2 = 0.9899998F
		' 
		' Label56
		' 
		Me.Label56.Height = 0.1666667F
		Me.Label56.HyperLink = Nothing
		Me.Label56.Left = 3.969F
		Me.Label56.Name = "Label56"
		Me.Label56.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label56.Tag = ""
		Me.Label56.Text = "Գործակալություն: "
		Me.Label56.Top = 1.09375F
		Me.Label56.Width = 0.9790007F
		' 
		' Line13
		' 
		Me.Line13.Height = 0.0002499819F
		Me.Line13.Left = 4.989999F
		Me.Line13.LineWeight = 0F
		Me.Line13.Name = "Line13"
		Me.Line13.Tag = ""
		Me.Line13.Top = 1.21875F
		Me.Line13.Width = 2.437334F
		Me.Line13.X1 = 4.989999F
		Me.Line13.X2 = 7.427333F
		Me.Line13.Y1 = 1.219F
		Me.Line13.Y2 = 1.21875F
		' 
		' Label57
		' 
		Me.Label57.Height = 0.1666667F
		Me.Label57.HyperLink = Nothing
		Me.Label57.Left = 3.969F
		Me.Label57.Name = "Label57"
		Me.Label57.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label57.Tag = ""
		Me.Label57.Text = "Հեռախոս:"
		Me.Label57.Top = 1.302083F
		Me.Label57.Width = 0.75F
		' 
		' Line15
		' 
		Me.Line15.Height = 0F
		Me.Line15.Left = 4.760667F
		Me.Line15.LineWeight = 0F
		Me.Line15.Name = "Line15"
		Me.Line15.Tag = ""
		Me.Line15.Top = 1.427083F
		Me.Line15.Width = 2.666666F
		Me.Line15.X1 = 4.760667F
		Me.Line15.X2 = 7.427333F
		Me.Line15.Y1 = 1.427083F
		Me.Line15.Y2 = 1.427083F
		' 
		' Label64
		' 
		Me.Label64.Height = 0.1666667F
		Me.Label64.HyperLink = Nothing
		Me.Label64.Left = 3.969F
		Me.Label64.Name = "Label64"
		Me.Label64.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label64.Tag = ""
		Me.Label64.Text = "Հասցե: "
		Me.Label64.Top = 1.71875F
		Me.Label64.Width = 0.75F
		' 
		' Line17
		' 
		Me.Line17.Height = 0F
		Me.Line17.Left = 4.760667F
		Me.Line17.LineWeight = 0F
		Me.Line17.Name = "Line17"
		Me.Line17.Tag = ""
		Me.Line17.Top = 1.885417F
		Me.Line17.Width = 2.666666F
		Me.Line17.X1 = 4.760667F
		Me.Line17.X2 = 7.427333F
		Me.Line17.Y1 = 1.885417F
		Me.Line17.Y2 = 1.885417F
		' 
		' Label90
		' 
		Me.Label90.Height = 0.1666667F
		Me.Label90.HyperLink = Nothing
		Me.Label90.Left = 3.969F
		Me.Label90.Name = "Label90"
		Me.Label90.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
		Me.Label90.Tag = ""
		Me.Label90.Text = "Ընդլայնում:"
		Me.Label90.Top = 1.510417F
		Me.Label90.Width = 0.75F
		' 
		' Line22
		' 
		Me.Line22.Height = 0F
		Me.Line22.Left = 4.760667F
		Me.Line22.LineWeight = 0F
		Me.Line22.Name = "Line22"
		Me.Line22.Tag = ""
		Me.Line22.Top = 1.677083F
		Me.Line22.Width = 2.666666F
		Me.Line22.X1 = 4.760667F
		Me.Line22.X2 = 7.427333F
		Me.Line22.Y1 = 1.677083F
		Me.Line22.Y2 = 1.677083F
		' 
		' Line25
		' 
		Me.Line25.Height = 0F
		Me.Line25.Left = 4.760667F
		Me.Line25.LineWeight = 0F
		Me.Line25.Name = "Line25"
		Me.Line25.Tag = ""
		Me.Line25.Top = 2.09375F
		Me.Line25.Width = 2.666666F
		Me.Line25.X1 = 4.760667F
		Me.Line25.X2 = 7.427333F
		Me.Line25.Y1 = 2.09375F
		Me.Line25.Y2 = 2.09375F
		' 
		' GroupFooter3
		' 
		Me.GroupFooter3.Height = 0.02083333F
		Me.GroupFooter3.Name = "GroupFooter3"
		' 
		' FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST111
		' 
		Me.MasterReport = False
		oleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport2" &
	"000(5.18).mdb"
		oleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_TALREVANArmenianArmenian_ST111]"
		Me.DataSource = oleDBDataSource1
		Me.PageSettings.Margins.Bottom = 0.25F
		Me.PageSettings.Margins.Left = 0.25F
		Me.PageSettings.Margins.Right = 0.25F
		Me.PageSettings.Margins.Top = 0.25F
		Me.PageSettings.PaperHeight = 11F
		Me.PageSettings.PaperWidth = 8.5F
		Me.PrintWidth = 8F
		Me.Script = resources.GetString("$this.Script")
		Me.Sections.Add(Me.PageHeader1)
		Me.Sections.Add(Me.Header1)
		Me.Sections.Add(Me.GroupHeader2)
		Me.Sections.Add(Me.GroupHeader1)
		Me.Sections.Add(Me.Detail1)
		Me.Sections.Add(Me.GroupFooter3)
		Me.Sections.Add(Me.GroupFooter2)
		Me.Sections.Add(Me.GroupFooter1)
		Me.Sections.Add(Me.PageFooter1)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 1" &
			"0pt; color: Black; ddo-char-set: 204", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label304, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label306, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label307, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label308, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label309, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label310, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label311, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label312, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label313, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHearingAddress1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHearingAddress2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtLocalLegalAidAddress1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtLocalLegalAidAddress, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtLocalLegalAidCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label314, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label244, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label266, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label271, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label273, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label275, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label277, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label279, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label281, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label283, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label289, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label291, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtNoSpecialNeedsChildName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtNOAText, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtOtherDescription, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
	End Sub
End Class

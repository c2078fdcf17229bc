Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST112
	Inherits GrapeCity.ActiveReports.SectionReport
	
	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIA_ST112))
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEndDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line53 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label263 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line44 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line45 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label244 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line245 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label246 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line247 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label248 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line249 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label250 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line251 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label252 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line253 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label254 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line255 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label256 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line257 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label258 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line259 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label261 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label262 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label264 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line265 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line266 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line267 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line268 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line269 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line270 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line271 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line272 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text273 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text274 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text275 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text276 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text277 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text278 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text279 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text280 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text281 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text282 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text283 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line284 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label315 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label316 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label318 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label317 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label360 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label353 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label342 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line369 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label375 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line357 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtProviderName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderCity1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line354 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line355 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtRateType1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line368 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line358 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtRateUnits2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox37 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label373 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label362 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label359 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label348 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox32 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.LicenseExempt = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label351 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label395 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line371 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line76 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line56 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line57 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label364 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox35 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderTypeCode2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRate2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label347 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderCityState2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderZip1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label363 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox24 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label352 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox21 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label345 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label393 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox34 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label361 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox26 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label343 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderZipCode2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox27 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label365 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line59 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChildName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line73 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtRateTotal2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateTotal1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line55 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label370 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label349 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderTypeCode1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line367 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox25 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox36 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label389 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox33 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox23 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.txtProviderStreetAddress2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label346 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox22 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label391 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label377 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRate1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label344 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRateUnits1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line58 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox20 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line72 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtRateType2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line74 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line356 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label366 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Children = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label312 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label120 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label122 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label123 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label124 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtHearingAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingAddress2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLocalLegalAidAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLocalLegalAidAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLocalLegalAidCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEndDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label263, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label252, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label254, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label258, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label261, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label262, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text273, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text275, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text276, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text278, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text280, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text283, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label315, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label316, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label317, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label342, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCity1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateType1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateUnits2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label373, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label362, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label359, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label348, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LicenseExempt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label351, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label395, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label364, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderTypeCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCityState2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderZip1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label393, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label361, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderZipCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateTotal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateTotal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label349, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderTypeCode1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderStreetAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label391, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateUnits1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateType2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label366, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtHearingAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHearingAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocalLegalAidAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocalLegalAidAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocalLegalAidCityStateZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0.0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtStartDate, Me.txtEndDate, Me.Line53, Me.Label263, Me.Line44, Me.Line45, Me.Label244, Me.Line245, Me.Label246, Me.Line247, Me.Label248, Me.Line249, Me.Label250, Me.Line251, Me.Label252, Me.Line253, Me.Label254, Me.Line255, Me.Label256, Me.Line257, Me.Label258, Me.Line259, Me.Label261, Me.Label262, Me.Label264, Me.Line265, Me.Line266, Me.Line267, Me.Line268, Me.Line269, Me.Line270, Me.Line271, Me.Line272, Me.Text273, Me.Text274, Me.Text275, Me.Text276, Me.Text277, Me.Text278, Me.Text279, Me.Text280, Me.Text281, Me.Text282, Me.Text283, Me.Label0, Me.Label8, Me.Line284, Me.Label315, Me.Label316, Me.Label318, Me.Label34, Me.Label317, Me.Label10, Me.Line1, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.Label11, Me.Label12, Me.Label360, Me.Label353, Me.Label342, Me.Line369, Me.Label71, Me.Label375, Me.Line357, Me.txtProviderName1, Me.txtProviderCity1, Me.Line354, Me.Line355, Me.txtRateType1, Me.Line368, Me.Line358, Me.txtRateUnits2, Me.CheckBox37, Me.Label373, Me.Label362, Me.Label359, Me.Label348, Me.CheckBox32, Me.Label70, Me.LicenseExempt, Me.Label351, Me.Label395, Me.Label64, Me.Label54, Me.Line371, Me.Line76, Me.Line56, Me.Line57, Me.Label364, Me.CheckBox35, Me.Label65, Me.txtProviderTypeCode2, Me.txtRate2, Me.Label347, Me.txtProviderCityState2, Me.txtProviderZip1, Me.Label363, Me.CheckBox24, Me.Label352, Me.CheckBox21, Me.Label345, Me.Label393, Me.CheckBox34, Me.Label361, Me.Label80, Me.CheckBox26, Me.Label343, Me.txtProviderZipCode2, Me.CheckBox12, Me.Label14, Me.CheckBox27, Me.Label365, Me.txtChildName1, Me.Line59, Me.txtChildName2, Me.Line73, Me.txtRateTotal2, Me.txtRateTotal1, Me.Line55, Me.Label370, Me.Label349, Me.txtProviderName2, Me.Label16, Me.txtProviderTypeCode1, Me.Line367, Me.CheckBox25, Me.CheckBox36, Me.Label389, Me.CheckBox33, Me.CheckBox23, Me.txtProviderStreetAddress2, Me.Label346, Me.txtProviderAddress1, Me.CheckBox22, Me.Label391, Me.Label377, Me.txtRate1, Me.Label344, Me.txtRateUnits1, Me.Line58, Me.CheckBox20, Me.Line72, Me.txtRateType2, Me.Line74, Me.Line356, Me.Label366, Me.Label51, Me.Label40, Me.Label13, Me.Children})
        Me.Detail1.Height = 10.28125!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1458333!
        Me.txtStartDate.Left = 0.333!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 3.802!
        Me.txtStartDate.Width = 0.6979167!
        '
        'txtEndDate
        '
        Me.txtEndDate.DataField = "StopDate"
        Me.txtEndDate.Height = 0.1458333!
        Me.txtEndDate.Left = 1.594!
        Me.txtEndDate.Name = "txtEndDate"
        Me.txtEndDate.OutputFormat = resources.GetString("txtEndDate.OutputFormat")
        Me.txtEndDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtEndDate.Tag = ""
        Me.txtEndDate.Text = "StopDate"
        Me.txtEndDate.Top = 3.802!
        Me.txtEndDate.Width = 0.6979167!
        '
        'Line53
        '
        Me.Line53.Height = 6.7705!
        Me.Line53.Left = 3.86!
        Me.Line53.LineWeight = 5.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Tag = ""
        Me.Line53.Top = 3.4375!
        Me.Line53.Width = 0.004600048!
        Me.Line53.X1 = 3.8646!
        Me.Line53.X2 = 3.86!
        Me.Line53.Y1 = 3.4375!
        Me.Line53.Y2 = 10.208!
        '
        'Label263
        '
        Me.Label263.Height = 0.5104!
        Me.Label263.HyperLink = Nothing
        Me.Label263.Left = 4.0!
        Me.Label263.Name = "Label263"
        Me.Label263.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label263.Tag = ""
        Me.Label263.Text = "YOU MUST TELL US BEFORE YOU CHANGE CHILD CARE PROVIDERS OR WE MAY NOT BE ABLE TO A" &
    "PPROVE AND PAY THE NEW PROVIDER."
        Me.Label263.Top = 3.4375!
        Me.Label263.Width = 3.75!
        '
        'Line44
        '
        Me.Line44.Height = 0.0!
        Me.Line44.Left = 0.0!
        Me.Line44.LineWeight = 0.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Tag = ""
        Me.Line44.Top = 10.2083!
        Me.Line44.Width = 8.0!
        Me.Line44.X1 = 0.0!
        Me.Line44.X2 = 8.0!
        Me.Line44.Y1 = 10.2083!
        Me.Line44.Y2 = 10.2083!
        '
        'Line45
        '
        Me.Line45.Height = 0.0!
        Me.Line45.Left = 0.0!
        Me.Line45.LineWeight = 0.0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 10.25!
        Me.Line45.Width = 8.0!
        Me.Line45.X1 = 0.0!
        Me.Line45.X2 = 8.0!
        Me.Line45.Y1 = 10.25!
        Me.Line45.Y2 = 10.25!
        '
        'Label244
        '
        Me.Label244.Height = 0.1666667!
        Me.Label244.HyperLink = Nothing
        Me.Label244.Left = 3.958333!
        Me.Label244.Name = "Label244"
        Me.Label244.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label244.Tag = ""
        Me.Label244.Text = "Notice Date:"
        Me.Label244.Top = 0.40625!
        Me.Label244.Width = 0.75!
        '
        'Line245
        '
        Me.Line245.Height = 0.0!
        Me.Line245.Left = 4.75!
        Me.Line245.LineWeight = 0.0!
        Me.Line245.Name = "Line245"
        Me.Line245.Tag = ""
        Me.Line245.Top = 0.53125!
        Me.Line245.Width = 3.041667!
        Me.Line245.X1 = 4.75!
        Me.Line245.X2 = 7.791667!
        Me.Line245.Y1 = 0.53125!
        Me.Line245.Y2 = 0.53125!
        '
        'Label246
        '
        Me.Label246.Height = 0.1666667!
        Me.Label246.HyperLink = Nothing
        Me.Label246.Left = 3.958333!
        Me.Label246.Name = "Label246"
        Me.Label246.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label246.Tag = ""
        Me.Label246.Text = "Case Name:"
        Me.Label246.Top = 0.6145833!
        Me.Label246.Width = 0.75!
        '
        'Line247
        '
        Me.Line247.Height = 0.0!
        Me.Line247.Left = 4.75!
        Me.Line247.LineWeight = 0.0!
        Me.Line247.Name = "Line247"
        Me.Line247.Tag = ""
        Me.Line247.Top = 0.7395833!
        Me.Line247.Width = 3.041667!
        Me.Line247.X1 = 4.75!
        Me.Line247.X2 = 7.791667!
        Me.Line247.Y1 = 0.7395833!
        Me.Line247.Y2 = 0.7395833!
        '
        'Label248
        '
        Me.Label248.Height = 0.1666667!
        Me.Label248.HyperLink = Nothing
        Me.Label248.Left = 3.958333!
        Me.Label248.Name = "Label248"
        Me.Label248.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label248.Tag = ""
        Me.Label248.Text = "Number:"
        Me.Label248.Top = 0.8229167!
        Me.Label248.Width = 0.75!
        '
        'Line249
        '
        Me.Line249.Height = 0.0!
        Me.Line249.Left = 4.75!
        Me.Line249.LineWeight = 0.0!
        Me.Line249.Name = "Line249"
        Me.Line249.Tag = ""
        Me.Line249.Top = 0.9479167!
        Me.Line249.Width = 3.041667!
        Me.Line249.X1 = 4.75!
        Me.Line249.X2 = 7.791667!
        Me.Line249.Y1 = 0.9479167!
        Me.Line249.Y2 = 0.9479167!
        '
        'Label250
        '
        Me.Label250.Height = 0.1666667!
        Me.Label250.HyperLink = Nothing
        Me.Label250.Left = 3.958333!
        Me.Label250.Name = "Label250"
        Me.Label250.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label250.Tag = ""
        Me.Label250.Text = "Staff Name:"
        Me.Label250.Top = 1.03125!
        Me.Label250.Width = 0.75!
        '
        'Line251
        '
        Me.Line251.Height = 0.0!
        Me.Line251.Left = 4.75!
        Me.Line251.LineWeight = 0.0!
        Me.Line251.Name = "Line251"
        Me.Line251.Tag = ""
        Me.Line251.Top = 1.15625!
        Me.Line251.Width = 3.041667!
        Me.Line251.X1 = 4.75!
        Me.Line251.X2 = 7.791667!
        Me.Line251.Y1 = 1.15625!
        Me.Line251.Y2 = 1.15625!
        '
        'Label252
        '
        Me.Label252.Height = 0.1666667!
        Me.Label252.HyperLink = Nothing
        Me.Label252.Left = 3.958333!
        Me.Label252.Name = "Label252"
        Me.Label252.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label252.Tag = ""
        Me.Label252.Text = "Staff Signature:"
        Me.Label252.Top = 1.239583!
        Me.Label252.Width = 0.7916667!
        '
        'Line253
        '
        Me.Line253.Height = 0.0!
        Me.Line253.Left = 4.75!
        Me.Line253.LineWeight = 0.0!
        Me.Line253.Name = "Line253"
        Me.Line253.Tag = ""
        Me.Line253.Top = 1.364583!
        Me.Line253.Width = 3.041667!
        Me.Line253.X1 = 4.75!
        Me.Line253.X2 = 7.791667!
        Me.Line253.Y1 = 1.364583!
        Me.Line253.Y2 = 1.364583!
        '
        'Label254
        '
        Me.Label254.Height = 0.1666667!
        Me.Label254.HyperLink = Nothing
        Me.Label254.Left = 3.958333!
        Me.Label254.Name = "Label254"
        Me.Label254.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label254.Tag = ""
        Me.Label254.Text = "Agency:"
        Me.Label254.Top = 1.447917!
        Me.Label254.Width = 0.75!
        '
        'Line255
        '
        Me.Line255.Height = 0.0!
        Me.Line255.Left = 4.75!
        Me.Line255.LineWeight = 0.0!
        Me.Line255.Name = "Line255"
        Me.Line255.Tag = ""
        Me.Line255.Top = 1.572917!
        Me.Line255.Width = 3.041667!
        Me.Line255.X1 = 4.75!
        Me.Line255.X2 = 7.791667!
        Me.Line255.Y1 = 1.572917!
        Me.Line255.Y2 = 1.572917!
        '
        'Label256
        '
        Me.Label256.Height = 0.1666667!
        Me.Label256.HyperLink = Nothing
        Me.Label256.Left = 3.958333!
        Me.Label256.Name = "Label256"
        Me.Label256.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label256.Tag = ""
        Me.Label256.Text = "Telephone:"
        Me.Label256.Top = 1.65625!
        Me.Label256.Width = 0.75!
        '
        'Line257
        '
        Me.Line257.Height = 0.0!
        Me.Line257.Left = 4.75!
        Me.Line257.LineWeight = 0.0!
        Me.Line257.Name = "Line257"
        Me.Line257.Tag = ""
        Me.Line257.Top = 1.78125!
        Me.Line257.Width = 3.041667!
        Me.Line257.X1 = 4.75!
        Me.Line257.X2 = 7.791667!
        Me.Line257.Y1 = 1.78125!
        Me.Line257.Y2 = 1.78125!
        '
        'Label258
        '
        Me.Label258.Height = 0.1666667!
        Me.Label258.HyperLink = Nothing
        Me.Label258.Left = 3.9583!
        Me.Label258.Name = "Label258"
        Me.Label258.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label258.Tag = ""
        Me.Label258.Text = "Address:"
        Me.Label258.Top = 2.0833!
        Me.Label258.Width = 0.75!
        '
        'Line259
        '
        Me.Line259.Height = 0.0!
        Me.Line259.Left = 4.75!
        Me.Line259.LineWeight = 0.0!
        Me.Line259.Name = "Line259"
        Me.Line259.Tag = ""
        Me.Line259.Top = 2.2396!
        Me.Line259.Width = 3.041667!
        Me.Line259.X1 = 4.75!
        Me.Line259.X2 = 7.791667!
        Me.Line259.Y1 = 2.2396!
        Me.Line259.Y2 = 2.2396!
        '
        'Label261
        '
        Me.Label261.Height = 0.375!
        Me.Label261.HyperLink = Nothing
        Me.Label261.Left = 3.958333!
        Me.Label261.Name = "Label261"
        Me.Label261.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label261.Tag = ""
        Me.Label261.Text = "Questions?  Call staff at above agency.  You may also call if you think this notic" &
    "e is wrong."
        Me.Label261.Top = 2.541667!
        Me.Label261.Width = 3.833333!
        '
        'Label262
        '
        Me.Label262.Height = 0.375!
        Me.Label262.HyperLink = Nothing
        Me.Label262.Left = 3.958333!
        Me.Label262.Name = "Label262"
        Me.Label262.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label262.Tag = ""
        Me.Label262.Text = "State Hearing: If you think this action is wrong, you can ask for a hearing.   The" &
    " back of this page tells how."
        Me.Label262.Top = 2.958333!
        Me.Label262.Width = 3.833333!
        '
        'Label264
        '
        Me.Label264.Height = 0.1666667!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 0.0!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label264.Tag = ""
        Me.Label264.Text = "(ADDRESSEE)"
        Me.Label264.Top = 2.25!
        Me.Label264.Width = 1.083333!
        '
        'Line265
        '
        Me.Line265.Height = 0.208333!
        Me.Line265.Left = 0.04166668!
        Me.Line265.LineWeight = 0.0!
        Me.Line265.Name = "Line265"
        Me.Line265.Tag = ""
        Me.Line265.Top = 2.541667!
        Me.Line265.Width = 0.0!
        Me.Line265.X1 = 0.04166668!
        Me.Line265.X2 = 0.04166668!
        Me.Line265.Y1 = 2.541667!
        Me.Line265.Y2 = 2.75!
        '
        'Line266
        '
        Me.Line266.Height = 0.0!
        Me.Line266.Left = 0.04166668!
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
    
End Class

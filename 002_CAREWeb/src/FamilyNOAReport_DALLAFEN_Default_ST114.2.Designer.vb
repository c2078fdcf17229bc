Partial Public Class FamilyNOAReport_DALLAFEN_Default_ST114
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_Default_ST114))
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.lblBack_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblback_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfoPageCnt = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfoPageNum = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPageNum = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFront = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line38 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line39 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box11 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label304 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label287 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label288 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label289 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label290 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label291 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label292 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label312 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label313 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Page_3Header = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text0 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrimaryParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label315 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text236 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrimaryParentAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrimaryParentCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Line53 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label271 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label273 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label293 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label294 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label296 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label298 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox16 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox17 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Children = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Page_3Footer = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtRateUnits2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line55 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line56 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line57 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line58 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line59 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label342 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label343 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label344 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label345 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label346 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line72 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChildName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRate1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateUnits1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateTotal1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateType1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label353 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line354 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line355 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line356 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line357 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line358 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label360 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label361 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label363 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line367 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChildName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRate2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateTotal2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateType2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label396 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line397 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line398 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line399 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line400 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line401 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label402 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label403 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label404 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label405 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label406 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildName3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRate3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateUnits3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateTotal3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateType3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label432 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label434 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label436 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label438 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox33 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox34 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox35 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox36 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label286 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label369 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line37 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox29 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox30 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox31 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox32 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox25 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox26 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox27 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox28 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Header1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Footer1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox18 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox19 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox20 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox21 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox22 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox23 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label101 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label103 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.CheckBox24 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line107 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line111 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line113 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line114 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line135 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line133 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.lblBack_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblback_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfoPageCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfoPageNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPageNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFront, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label287, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label290, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label291, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label292, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label315, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryParentAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryParentCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label271, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label273, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label293, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label296, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label298, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateUnits2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label342, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateUnits1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateTotal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateType1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label361, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateTotal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateType2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label396, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label402, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label403, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label404, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label405, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRate3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateUnits3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateTotal3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateType3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label432, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label434, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label436, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label438, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label286, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label369, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.CheckBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0.0!
        Me.PageHeader1.Name = "PageHeader1"
        Me.PageHeader1.Visible = False
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Height = 0.0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblBack_2, Me.lblback_1, Me.ReportInfoPageCnt, Me.ReportInfoPageNum, Me.Label10, Me.lblPageNum, Me.lblFront, Me.ReportInfo2, Me.Line38, Me.Line39})
        Me.PageFooter1.Height = 0.4666669!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'lblBack_2
        '
        Me.lblBack_2.Height = 0.3400002!
        Me.lblBack_2.HyperLink = Nothing
        Me.lblBack_2.Left = 0.1249999!
        Me.lblBack_2.Name = "lblBack_2"
        Me.lblBack_2.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 1"
        Me.lblBack_2.Tag = ""
        Me.lblBack_2.Text = "                         (Replaces NA BACK 8 And EP 5) (Revised 2/19)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Required Form" &
    " - No Substitute Permitted"
        Me.lblBack_2.Top = 0.11!
        Me.lblBack_2.Visible = False
        Me.lblBack_2.Width = 4.113001!
        '
        'lblback_1
        '
        Me.lblback_1.Height = 0.1830006!
        Me.lblback_1.HyperLink = Nothing
        Me.lblback_1.Left = 0.1249999!
        Me.lblback_1.Name = "lblback_1"
        Me.lblback_1.Style = "color: Black; font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-se" &
    "t: 1"
        Me.lblback_1.Tag = ""
        Me.lblback_1.Text = "NA BACK 9"
        Me.lblback_1.Top = 0.11!
        Me.lblback_1.Visible = False
        Me.lblback_1.Width = 0.867!
        '
        'ReportInfoPageCnt
        '
        Me.ReportInfoPageCnt.FormatString = "{PageCount}"
        Me.ReportInfoPageCnt.Height = 0.2!
        Me.ReportInfoPageCnt.Left = 5.302!
        Me.ReportInfoPageCnt.Name = "ReportInfoPageCnt"
        Me.ReportInfoPageCnt.Style = ""
        Me.ReportInfoPageCnt.Top = 0.11!
        Me.ReportInfoPageCnt.Visible = False
        Me.ReportInfoPageCnt.Width = 1.489!
        '
        'ReportInfoPageNum
        '
        Me.ReportInfoPageNum.FormatString = "{PageNumber}"
        Me.ReportInfoPageNum.Height = 0.2!
        Me.ReportInfoPageNum.Left = 5.275!
        Me.ReportInfoPageNum.Name = "ReportInfoPageNum"
        Me.ReportInfoPageNum.Style = ""
        Me.ReportInfoPageNum.Top = 0.11!
        Me.ReportInfoPageNum.Visible = False
        Me.ReportInfoPageNum.Width = 1.489!
        '
        'Label10
        '
        Me.Label10.Height = 0.2!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 7.118!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; text-decora" &
    "tion: none"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Page"
        Me.Label10.Top = 0.11!
        Me.Label10.Visible = False
        Me.Label10.Width = 0.4170001!
        '
        'lblPageNum
        '
        Me.lblPageNum.Height = 0.1569998!
        Me.lblPageNum.HyperLink = Nothing
        Me.lblPageNum.Left = 7.535!
        Me.lblPageNum.Name = "lblPageNum"
        Me.lblPageNum.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; text-decora" &
    "tion: none"
        Me.lblPageNum.Tag = ""
        Me.lblPageNum.Text = ""
        Me.lblPageNum.Top = 0.11!
        Me.lblPageNum.Visible = False
        Me.lblPageNum.Width = 0.4170001!
        '
        'lblFront
        '
        Me.lblFront.Height = 0.1700013!
        Me.lblFront.Left = 0.115!
        Me.lblFront.Name = "lblFront"
        Me.lblFront.Style = "font-size: 9.75pt; text-decoration: none; ddo-char-set: 1"
        Me.lblFront.Text = "NA 833 (3/20) Required Form - Substitutes Permitted"
        Me.lblFront.Top = 0.11!
        Me.lblFront.Width = 5.958001!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.1666667!
        Me.ReportInfo2.Left = 6.999001!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 9.75pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0.11!
        Me.ReportInfo2.Width = 1.042!
        '
        'Line38
        '
        Me.Line38.Height = 0.0!
        Me.Line38.Left = 0.058!
        Me.Line38.LineWeight = 0.0!
        Me.Line38.Name = "Line38"
        Me.Line38.Tag = ""
        Me.Line38.Top = 0.0!
        Me.Line38.Width = 7.917!
        Me.Line38.X1 = 0.058!
        Me.Line38.X2 = 7.975!
        Me.Line38.Y1 = 0.0!
        Me.Line38.Y2 = 0.0!
        '
        'Line39
        '
        Me.Line39.Height = 0.0!
        Me.Line39.Left = 0.058!
        Me.Line39.LineWeight = 0.0!
        Me.Line39.Name = "Line39"
        Me.Line39.Tag = ""
        Me.Line39.Top = 0.03499985!
        Me.Line39.Width = 7.917!
        Me.Line39.X1 = 0.058!
        Me.Line39.X2 = 7.975!
        Me.Line39.Y1 = 0.03499985!
        Me.Line39.Y2 = 0.03499985!
        '
        'GroupReportHeader1
        '
        Me.GroupReportHeader1.Height = 0.0!
        Me.GroupReportHeader1.Name = "GroupReportHeader1"
        '
        'GroupReportFooter1
        '
        Me.GroupReportFooter1.CanGrow = False
        Me.GroupReportFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label45, Me.Box11, Me.Label55, Me.Label50, Me.Label48, Me.Label7, Me.Label304, Me.Label305, Me.Label306, Me.Label307, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label308, Me.Label309, Me.Label23, Me.Label310, Me.Label27, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label311, Me.Label287, Me.Label288, Me.Label289, Me.Label38, Me.Label290, Me.Label291, Me.Label41, Me.Label292, Me.Label312, Me.Label313, Me.Label49, Me.Label52, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.CheckBox1, Me.CheckBox9, Me.CheckBox10, Me.Label3})
        Me.GroupReportFooter1.Height = 9.982!
        Me.GroupReportFooter1.KeepTogether = True
        Me.GroupReportFooter1.Name = "GroupReportFooter1"
        '
        'Label45
        '
        Me.Label45.Height = 1.308333!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 4.331!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label45.Tag = ""
        Me.Label45.Text = resources.GetString("Label45.Text")
        Me.Label45.Top = 2.646667!
        Me.Label45.Width = 3.608!
        '
        'Box11
        '
        Me.Box11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Height = 1.584!
        Me.Box11.Left = 0.083!
        Me.Box11.Name = "Box11"
        Me.Box11.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box11.Tag = ""
        Me.Box11.Top = 0.0!
        Me.Box11.Width = 4.208001!
        '
        'Label55
        '
        Me.Label55.Height = 1.137667!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 4.348!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label55.Tag = ""
        Me.Label55.Text = resources.GetString("Label55.Text")
        Me.Label55.Top = 5.556666!
        Me.Label55.Width = 3.533!
        '
        'Label50
        '
        Me.Label50.Height = 0.524666!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 4.331!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label50.Tag = ""
        Me.Label50.Text = "                             Your welfare office will give you information when you" &
    " ask for it."
        Me.Label50.Top = 4.955667!
        Me.Label50.Width = 3.544!
        '
        'Label48
        '
        Me.Label48.Height = 1.392!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 4.317!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label48.Tag = ""
        Me.Label48.Text = resources.GetString("Label48.Text")
        Me.Label48.Top = 3.563667!
        Me.Label48.Width = 3.558!
        '
        'Label7
        '
        Me.Label7.Height = 1.224333!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.1246667!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.Top = 0.2916667!
        Me.Label7.Width = 4.125333!
        '
        'Label304
        '
        Me.Label304.Height = 0.25!
        Me.Label304.HyperLink = Nothing
        Me.Label304.Left = 0.1246667!
        Me.Label304.Name = "Label304"
        Me.Label304.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label304.Tag = ""
        Me.Label304.Text = "YOUR HEARING RIGHTS"
        Me.Label304.Top = 0.04166669!
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class

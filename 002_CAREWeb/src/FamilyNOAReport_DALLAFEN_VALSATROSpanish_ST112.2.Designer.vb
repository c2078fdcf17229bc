Partial Public Class FamilyNOAReport_DALLAFEN_VALSATROSpanish_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_VALSATROSpanish_ST112))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label335 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label345 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label334 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label330 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label317 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line53 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line265 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line266 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line267 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line268 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line269 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line270 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line271 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line272 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text281 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text282 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line44 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line45 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtNOAText2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNOAText3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label296 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTrustlineProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEndDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label297 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label298 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label318 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label319 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label320 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label263 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label300 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label301 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label302 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label303 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label309 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label295 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label323 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildCareHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRate1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRate2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRate3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line353 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line358 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line348 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line356 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.NOAHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.NOAFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label312 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label313 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label315 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label316 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.GroupIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label334, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label330, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label317, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOAText2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOAText3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label296, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrustlineProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEndDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label298, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label319, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label320, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label263, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildCareHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRate3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label315, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label316, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label335, Me.Label345, Me.Label57, Me.Label4, Me.Label54, Me.Label334, Me.Label330, Me.Label317, Me.Label34, Me.Label43, Me.Line53, Me.Label21, Me.Label22, Me.Line265, Me.Line266, Me.Line267, Me.Line268, Me.Line269, Me.Line270, Me.Line271, Me.Line272, Me.Text281, Me.Text282, Me.CityStateZip, Me.Label46, Me.Line44, Me.Line45, Me.txtNOAText2, Me.txtNOAText3, Me.Label25, Me.Label296, Me.txtTrustlineProvider, Me.txtStartDate, Me.txtEndDate, Me.Label297, Me.Label298, Me.Label318, Me.Label319, Me.Label320, Me.Label39, Me.Label40, Me.Label263, Me.Label300, Me.Label301, Me.Label302, Me.Label303, Me.Label309, Me.Label295, Me.Label323, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.Label11, Me.Line1, Me.Label13, Me.Line2, Me.Label15, Me.Line4, Me.Label23, Me.Line6, Me.Label24, Me.Line8, Me.Label26, Me.Line10, Me.Label28, Me.Line12, Me.Label44, Me.Line14, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.Line16, Me.Label47, Me.Label51, Me.TextBox9, Me.Label53, Me.txtChildName1, Me.txtProviderName1, Me.txtChildCareHours, Me.txtRate1, Me.txtRate2, Me.txtRate3, Me.Line353, Me.Line358, Me.TextBox13, Me.Line15, Me.Line3, Me.Label2, Me.Label6, Me.Label8, Me.Label10, Me.Label12, Me.Label14, Me.Label16, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.Line5, Me.Line7, Me.TextBox17, Me.Line18, Me.Line19, Me.Label58, Me.Label64, Me.Label65, Me.Label70, Me.Label71, Me.Label77, Me.Label80, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.Line20, Me.Line21, Me.TextBox24, Me.Line25, Me.Line26, Me.Line9, Me.Line348, Me.Line356})
        Me.Detail.Height = 10.2!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label335
        '
        Me.Label335.Height = 0.125!
        Me.Label335.HyperLink = Nothing
        Me.Label335.Left = 0.165!
        Me.Label335.Name = "Label335"
        Me.Label335.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label335.Tag = ""
        Me.Label335.Text = "Tarifa por hora:"
        Me.Label335.Top = 5.552!
        Me.Label335.Width = 0.88625!
        '
        'Label345
        '
        Me.Label345.Height = 0.125!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 0.187!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label345.Tag = ""
        Me.Label345.Text = "Horas de cuidado:"
        Me.Label345.Top = 5.427!
        Me.Label345.Width = 0.8430007!
        '
        'Label57
        '
        Me.Label57.Height = 0.125!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 2.052001!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label57.Tag = ""
        Me.Label57.Text = "Tarifa por mes:"
        Me.Label57.Top = 5.666999!
        Me.Label57.Width = 0.88625!
        '
        'Label4
        '
        Me.Label4.Height = 0.125!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.165!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Tarifa por semana:"
        Me.Label4.Top = 5.677!
        Me.Label4.Width = 0.88625!
        '
        'Label54
        '
        Me.Label54.Height = 0.125!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 2.041!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Tarifa por día:"
        Me.Label54.Top = 5.552!
        Me.Label54.Width = 0.88625!
        '
        'Label334
        '
        Me.Label334.Height = 0.125!
        Me.Label334.HyperLink = Nothing
        Me.Label334.Left = 1.635333!
        Me.Label334.Name = "Label334"
        Me.Label334.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label334.Tag = ""
        Me.Label334.Text = "Nombre del proveedor:"
        Me.Label334.Top = 5.187!
        Me.Label334.Width = 1.333333!
        '
        'Label330
        '
        Me.Label330.Height = 0.125!
        Me.Label330.HyperLink = Nothing
        Me.Label330.Left = 0.177!
        Me.Label330.Name = "Label330"
        Me.Label330.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label330.Tag = ""
        Me.Label330.Text = "Nombre del niño:"
        Me.Label330.Top = 5.187!
        Me.Label330.Width = 1.25!
        '
        'Label317
        '
        Me.Label317.Height = 0.2916667!
        Me.Label317.HyperLink = Nothing
        Me.Label317.Left = 0.156!
        Me.Label317.Name = "Label317"
        Me.Label317.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label317.Tag = ""
        Me.Label317.Text = "Cuando su proveedor exento de licencia ________________________ (nombre) se regist" &
    "re con Trustline."
        Me.Label317.Top = 7.438!
        Me.Label317.Width = 3.625!
        '
        'Label34
        '
        Me.Label34.Height = 0.4786671!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.1666667!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label34.Tag = ""
        Me.Label34.Text = resources.GetString("Label34.Text")
        Me.Label34.Top = 4.208333!
        Me.Label34.Width = 3.625!
        '
        'Label43
        '
        Me.Label43.Height = 0.5!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 4.041667!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = resources.GetString("Label43.Text")
        Me.Label43.Top = 8.041667!
        Me.Label43.Width = 3.937334!
        '
        'Line53
        '
        Me.Line53.Height = 5.84375!
        Me.Line53.Left = 3.875!
        Me.Line53.LineWeight = 5.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Tag = ""
        Me.Line53.Top = 4.0!
        Me.Line53.Width = 0!
        Me.Line53.X1 = 3.875!
        Me.Line53.X2 = 3.875!
        Me.Line53.Y1 = 4.0!
        Me.Line53.Y2 = 9.84375!
        '
        'Label21
        '
        Me.Label21.Height = 0.46875!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 4.041667!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "¿Preguntas? Llame al trabajador en la oficnia mencionada arriba. Usted también pue" &
    "de llamar si cree que esta notificación es incorrecta."
        Me.Label21.Top = 3.0!
        Me.Label21.Width = 3.958333!
        '
        'Label22
        '
        Me.Label22.Height = 0.3229167!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.041667!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Audencia Estatal: Si usted cree que esta acción es incorrecta, puede solicitar una" &
    " audencia. El reverso de esta página le dice cómo."
        Me.Label22.Top = 3.5!
        Me.Label22.Width = 3.937334!
        '
        'Line265
        '
        Me.Line265.Height = 0.208333!
        Me.Line265.Left = 0.04166668!
        Me.Line265.LineWeight = 0.0!
        Me.Line265.Name = "Line265"
        Me.Line265.Tag = ""
        Me.Line265.Top = 3.291667!
        Me.Line265.Width = 0!
        Me.Line265.X1 = 0.04166668!
        Me.Line265.X2 = 0.04166668!
        Me.Line265.Y1 = 3.291667!
        Me.Line265.Y2 = 3.5!
        '
        'Line266
        '
        Me.Line266.Height = 0.0!
        Me.Line266.Left = 0.04166668!
        Me.Line266.LineWeight = 0.0!
        Me.Line266.Name = "Line266"
        Me.Line266.Tag = ""
        Me.Line266.Top = 3.291667!
        Me.Line266.Width = 0.2916666!
        Me.Line266.X1 = 0.04166668!
        Me.Line266.X2 = 0.3333333!
        Me.Line266.Y1 = 3.291667!
        Me.Line266.Y2 = 3.291667!
        '
        'Line267
        '
        Me.Line267.Height = 0.208333!
        Me.Line267.Left = 0.04166668!
        Me.Line267.LineWeight = 0.0!
        Me.Line267.Name = "Line267"
        Me.Line267.Tag = ""
        Me.Line267.Top = 3.75!
        Me.Line267.Width = 0!
        Me.Line267.X1 = 0.04166668!
        Me.Line267.X2 = 0.04166668!
        Me.Line267.Y1 = 3.75!
        Me.Line267.Y2 = 3.958333!
        '
        'Line268
        '
        Me.Line268.Height = 0.0!
        Me.Line268.Left = 0.04166668!
        Me.Line268.LineWeight = 0.0!
        Me.Line268.Name = "Line268"
        Me.Line268.Tag = ""
        Me.Line268.Top = 3.958333!
        Me.Line268.Width = 0.2916666!
        Me.Line268.X1 = 0.04166668!
        Me.Line268.X2 = 0.3333333!
        Me.Line268.Y1 = 3.958333!
        Me.Line268.Y2 = 3.958333!
        '
        'Line269
        '
        Me.Line269.Height = 0.208333!
        Me.Line269.Left = 3.041667!
        Me.Line269.LineWeight = 0.0!
        Me.Line269.Name = "Line269"
        Me.Line269.Tag = ""
        Me.Line269.Top = 3.75!
        Me.Line269.Width = 0!
        Me.Line269.X1 = 3.041667!
        Me.Line269.X2 = 3.041667!
        Me.Line269.Y1 = 3.75!
        Me.Line269.Y2 = 3.958333!
        '
        'Line270
        '
        Me.Line270.Height = 0.0!
        Me.Line270.Left = 2.75!
        Me.Line270.LineWeight = 0.0!
        Me.Line270.Name = "Line270"
        Me.Line270.Tag = ""
        Me.Line270.Top = 3.958333!
        Me.Line270.Width = 0.291667!
        Me.Line270.X1 = 2.75!
        Me.Line270.X2 = 3.041667!
        Me.Line270.Y1 = 3.958333!
        Me.Line270.Y2 = 3.958333!
        '
        'Line271
        '
        Me.Line271.Height = 0.208333!
        Me.Line271.Left = 3.041667!
        Me.Line271.LineWeight = 0.0!
        Me.Line271.Name = "Line271"
        Me.Line271.Tag = ""
        Me.Line271.Top = 3.291667!
        Me.Line271.Width = 0!
        Me.Line271.X1 = 3.041667!
        Me.Line271.X2 = 3.041667!
        Me.Line271.Y1 = 3.291667!
        Me.Line271.Y2 = 3.5!
        '
        'Line272
        '
        Me.Line272.Height = 0.0!
        Me.Line272.Left = 2.75!
        Me.Line272.LineWeight = 0.0!
        Me.Line272.Name = "Line272"
        Me.Line272.Tag = ""
        Me.Line272.Top = 3.291667!
        Me.Line272.Width = 0.291667!
        Me.Line272.X1 = 2.75!
        Me.Line272.X2 = 3.041667!
        Me.Line272.Y1 = 3.291667!
        Me.Line272.Y2 = 3.291667!
        '
        'Text281
        '
        Me.Text281.CanGrow = False
        Me.Text281.DataField = "FamilyName"
        Me.Text281.Height = 0.1666667!
        Me.Text281.Left = 0.156!
        Me.Text281.Name = "Text281"
        Me.Text281.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text281.Tag = ""
        Me.Text281.Text = "FamilyName"
        Me.Text281.Top = 3.333!
        Me.Text281.Width = 2.833333!
        '
        'Text282
        '
        Me.Text282.CanGrow = False
        Me.Text282.DataField = "StreetAddress"
        Me.Text282.Height = 0.1666667!
        Me.Text282.Left = 0.1666667!
        Me.Text282.Name = "Text282"
        Me.Text282.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text282.Tag = ""
        Me.Text282.Text = "StreetAddress"
        Me.Text282.Top = 3.541667!
        Me.Text282.Width = 2.833333!
        '
        'CityStateZip
        '
        Me.CityStateZip.CanGrow = False
        Me.CityStateZip.DataField = "CityStateZipCode"
        Me.CityStateZip.Height = 0.1666667!
        Me.CityStateZip.Left = 0.1666667!
        Me.CityStateZip.Name = "CityStateZip"
        Me.CityStateZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.CityStateZip.Tag = ""
        Me.CityStateZip.Text = "=([CityState]) & "" "" & (FormatField([ZipCode],""ZipCode""))"
        Me.CityStateZip.Top = 3.75!
        Me.CityStateZip.Width = 2.833333!
        '
        'Label46
        '
        Me.Label46.Height = 0.125!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.04166668!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label46.Tag = ""
        Me.Label46.Text = "ST1-12 (Rev. 06/10) SPANISH"
        Me.Label46.Top = 9.895833!
        Me.Label46.Width = 1.625!
        '
        'Line44
        '
        Me.Line44.Height = 0.01033306!
        Me.Line44.Left = 0!
        Me.Line44.LineWeight = 0.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Tag = ""
        Me.Line44.Top = 9.823!
        Me.Line44.Width = 8.0!
        Me.Line44.X1 = 0!
        Me.Line44.X2 = 8.0!
        Me.Line44.Y1 = 9.833333!
        Me.Line44.Y2 = 9.823!
        '
        'Line45
        '
        Me.Line45.Height = 0.0!
        Me.Line45.Left = 0!
        Me.Line45.LineWeight = 0.0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 9.875!
        Me.Line45.Width = 8.0!
        Me.Line45.X1 = 0!
        Me.Line45.X2 = 8.0!
        Me.Line45.Y1 = 9.875!
        Me.Line45.Y2 = 9.875!
        '
        'txtNOAText2
        '
        Me.txtNOAText2.CanGrow = False
        Me.txtNOAText2.DataField = "NOAText2"
        Me.txtNOAText2.Height = 0.5416667!
        Me.txtNOAText2.Left = 4.041667!
        Me.txtNOAText2.Name = "txtNOAText2"
        Me.txtNOAText2.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtNOAText2.Tag = ""
        Me.txtNOAText2.Text = "=UCase([NOAText2])"
        Me.txtNOAText2.Top = 9.25!
        Me.txtNOAText2.Width = 3.937334!
        '
        'txtNOAText3
        '
        Me.txtNOAText3.CanGrow = False
        Me.txtNOAText3.DataField = "NOAText3"
        Me.txtNOAText3.Height = 0.289!
        Me.txtNOAText3.Left = 1.833!
        Me.txtNOAText3.Name = "txtNOAText3"
        Me.txtNOAText3.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtNOAText3.Tag = ""
        Me.txtNOAText3.Text = "=UCase([NOAText3])"
        Me.txtNOAText3.Top = 9.895!
        Me.txtNOAText3.Width = 6.125!
        '
        'Label25
        '
        Me.Label25.Height = 0.1666667!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "(ADDRESSEE)"
        Me.Label25.Top = 3.0!
        Me.Label25.Width = 1.166667!
        '
        'Label296
        '
        Me.Label296.Height = 0.1666667!
        Me.Label296.HyperLink = Nothing
        Me.Label296.Left = 0!
        Me.Label296.Name = "Label296"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()

    End Sub

End Class

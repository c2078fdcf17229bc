Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST114
    Inherits GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''InitializeComponent
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVAN_ST114))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box11 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line33 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox20 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox21 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line34 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Height = 0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Visible = False
        '
        'GroupFooter1
        '
        Me.GroupFooter1.CanGrow = False
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label109, Me.Label55, Me.Label50, Me.Label48, Me.Label7, Me.Label5, Me.Box11, Me.Label9, Me.Label11, Me.Label307, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label308, Me.Label309, Me.Label23, Me.Label310, Me.Label27, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label311, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label40, Me.Label41, Me.Label1, Me.Label312, Me.Label45, Me.Label313, Me.Label49, Me.Label52, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label72, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Label78, Me.Label79, Me.Label82, Me.Line83, Me.Label85, Me.Label87, Me.Label89, Me.Label91, Me.Line92, Me.Label93, Me.Line94, Me.Line95, Me.Line96, Me.Line97, Me.Line98, Me.Line99, Me.Label102, Me.Label104, Me.Label105, Me.Line106, Me.Line107, Me.Label110, Me.Line111, Me.Line112, Me.Line113, Me.Line114, Me.Line115, Me.Line116, Me.Line117, Me.Line118, Me.Line119, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.Label126, Me.Label127, Me.Label128, Me.Label131, Me.Label132, Me.Line133, Me.Line134, Me.Line135, Me.Line136, Me.Label137, Me.Label138, Me.Label139, Me.Label140, Me.Label141, Me.Line142, Me.txtHearingAddress1, Me.txtHearingAddress2, Me.txtHearingCityStateZipCode, Me.txtLocalLegalAidAddress1, Me.txtLocalLegalAidAddress, Me.txtLocalLegalAidCityStateZipCode, Me.Label314, Me.Label13, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox9})
        Me.GroupFooter1.Height = 10.16667!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'Label109
        '
        Me.Label109.Height = 0.125!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 4.291667!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label109.Tag = ""
        Me.Label109.Text = "NAME OF PERSON WHOSE BENEFITS WERE DENIED, CHANGED OR STOPPED"
        Me.Label109.Top = 6.875!
        Me.Label109.Width = 3.708333!
        '
        'Label55
        '
        Me.Label55.Height = 0.75!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label55.Tag = ""
        Me.Label55.Text = resources.GetString("Label55.Text")
        Me.Label55.Top = 9.041667!
        Me.Label55.Width = 4.125!
        '
        'Label50
        '
        Me.Label50.Height = 0.2916667!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label50.Tag = ""
        Me.Label50.Text = "                             Your welfare office will give you information when you ask fo" &
    "r it."
        Me.Label50.Top = 8.666667!
        Me.Label50.Width = 3.958333!
        '
        'Label48
        '
        Me.Label48.Height = 0.75!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label48.Tag = ""
        Me.Label48.Text = resources.GetString("Label48.Text")
        Me.Label48.Top = 7.833333!
        Me.Label48.Width = 3.958333!
        '
        'Label7
        '
        Me.Label7.Height = 0.6666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.04166667!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.Top = 0.2916667!
        Me.Label7.Width = 4.083333!
        '
        'Label5
        '
        Me.Label5.Height = 0.25!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.04166667!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "YOUR HEARING RIGHTS"
        Me.Label5.Top = 0.04166673!
        Me.Label5.Width = 2.458333!
        '
        'Box11
        '
        Me.Box11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Height = 1.0!
        Me.Box11.Left = 0.0!
        Me.Box11.Name = "Box11"
        Me.Box11.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box11.Tag = ""
        Me.Box11.Top = 0.0!
        Me.Box11.Width = 4.166667!
        '
        'Label9
        '
        Me.Label9.Height = 0.3333333!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "If you ask for a hearing before an action on Cash Aid," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Medi-Cal, Food Stamps, o" &
    "r Child Care takes place:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label9.Top = 1.083333!
        Me.Label9.Width = 4.166667!
        '
        'Label11
        '
        Me.Label11.Height = 0.3333333!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.1666667!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Your Cash Aid or Medi-Cal will stay the same while you wait for a hearing."
        Me.Label11.Top = 1.416667!
        Me.Label11.Width = 3.5!
        '
        'Label307
        '
        Me.Label307.Height = 0.3333333!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 0.1666667!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label307.Tag = ""
        Me.Label307.Text = "Your Child Care Services may stay the same while you wait for a hearing."
        Me.Label307.Top = 1.75!
        Me.Label307.Width = 3.5!
        '
        'Label17
        '
        Me.Label17.Height = 0.3333333!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.1666667!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Your Food Stamps will stay the same until the hearing or the end of your certifica" &
    "tion period, whichever is earlier." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label17.Top = 2.083333!
        Me.Label17.Width = 3.5!
        '
        'Label18
        '
        Me.Label18.Height = 0.3333333!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label18.Tag = ""
        Me.Label18.Text = "*"
        Me.Label18.Top = 1.416667!
        Me.Label18.Width = 0.1666667!
        '
        'Label19
        '
        Me.Label19.Height = 0.3333333!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label19.Tag = ""
        Me.Label19.Text = "*"
        Me.Label19.Top = 1.75!
        Me.Label19.Width = 0.1666667!
        '
        'Label20
        '
        Me.Label20.Height = 0.3333333!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label20.Tag = ""
        Me.Label20.Text = "*"
        Me.Label20.Top = 2.083333!
        Me.Label20.Width = 0.1666667!
        '
        'Label308
        '
        Me.Label308.Height = 0.3333333!
        Me.Label308.HyperLink = Nothing
        Me.Label308.Left = 0.0!
        Me.Label308.Name = "Label308"
        Me.Label308.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label308.Tag = ""
        Me.Label308.Text = "If the hearing decision says we are right, you will owe us for any" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "extra Cash Aid, F" &
    "ood Stamps or Child Care Services you got." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label308.Top = 2.541667!
        Me.Label308.Width = 3.875!
        '
        'Label309
        '
        Me.Label309.Height = 0.1666667!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 0!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label309.Tag = ""
        Me.Label309.Text = "To let us lower or stop your benefits before the hearing, check below:"
        Me.Label309.Top = 2.875!
        Me.Label309.Width = 4.166667!
        '
        'Label23
        '
        Me.Label23.Height = 0.1666667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.0!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Yes, lower or stop:"
        Me.Label23.Top = 3.041667!
        Me.Label23.Width = 1.125!
        '
        'Label310
        '
        Me.Label310.Height = 0.1666667!
        Me.Label310.HyperLink = Nothing
        Me.Label310.Left = 1.333333!
        Me.Label310.Name = "Label310"
        Me.Label310.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label310.Tag = ""
        Me.Label310.Text = "Cash Aid"
        Me.Label310.Top = 3.041667!
        Me.Label310.Width = 0.5833333!
        '
        'Label27
        '
        Me.Label27.Height = 0.1666667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 2.166667!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Food Stamps"
        Me.Label27.Top = 3.041667!
        Me.Label27.Width = 0.8333333!
        '
        'Label29
        '
        Me.Label29.Height = 0.1666667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 3.25!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Child Care"
        Me.Label29.Top = 3.041667!
        Me.Label29.Width = 0.6666667!
        '
        'Label30
        '
        Me.Label30.Height = 0.1666667!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label30.Tag = ""
        Me.Label30.Text = "While You Wait for a Hearing Decision for:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label30.Top = 3.333333!
        Me.Label30.Width = 4.166667!
        '
        'Label31
        '
        Me.Label31.Height = 0.1666667!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoratio" &
    "n: underline"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Welfare to Work:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label31.Top = 3.5!
        Me.Label31.Width = 4.166667!
        '
        'Label32
        '
        Me.Label32.Height = 0.1666667!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label32.Tag = ""
        Me.Label32.Text = "You do not have to take part in the activities."
        Me.Label32.Top = 3.75!
        Me.Label32.Width = 4.0!
        '
        'Label33
        '
        Me.Label33.Height = 0.3333333!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.1666667!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label33.Tag = ""
        Me.Label33.Text = "To get those supportive services, you must go to the activity the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "county told you to at" &
    "tend." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label33.Top = 5.166667!
        Me.Label33.Width = 3.791667!
        '
        'Label311
        '
        Me.Label311.Height = 0.5!
        Me.Label311.HyperLink = Nothing
        Me.Label311.Left = 0.1666667!
        Me.Label311.Name = "Label311"
        Me.Label311.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label311.Tag = ""
        Me.Label311.Text = "If the amount of supportive services the county pays while you wait for a hearing " &
    "decision is not enough to allow you to participate, you can stop going to the ac" &
    "tivity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label311.Top = 5.5!
        Me.Label311.Width = 3.791667!
        '
        'Label35
        '
        Me.Label35.Height = 0.3333333!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label35.Tag = ""
        Me.Label35.Text = "*"
        Me.Label35.Top = 5.166667!
        Me.Label35.Width = 0.1666667!
        '
        'Label36
        '
        Me.Label36.Height = 0.5!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label36.Tag = ""
        Me.Label36.Text = "*"
        Me.Label36.Top = 5.5!
        Me.Label36.Width = 0.1666667!
        '
        'Label37
        '
        Me.Label37.Height = 0.1666667!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoratio" &
    "n: underline"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Cal-Learn:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label37.Top = 6.083334!
        Me.Label37.Width = 4.166667!
        '
        'Label38
        '
        Me.Label38.Height = 0.3333333!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.1666667!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label38.Tag = ""
        Me.Label38.Text = "You cannot participate in the Cal-Learn Program if we told you we cannot serve you" &
    "."
        Me.Label38.Top = 6.25!
        Me.Label38.Width = 3.583333!
        '
        'Label39
        '
        Me.Label39.Height = 0.3333333!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.1666667!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label39.Tag = ""
        Me.Label39.Text = "We will only pay for Cal-Learn supportive services for an approved activity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label39.Top = 6.583334!
        Me.Label39.Width = 3.583333!
        '
        'Label40
        '
        Me.Label40.Height = 0.3333333!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label40.Tag = ""
        Me.Label40.Text = "*"
        Me.Label40.Top = 6.25!
        Me.Label40.Width = 0.1666667!
        '
        'Label41
        '
        Me.Label41.Height = 0.3333333!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label41.Tag = ""
        Me.Label41.Text = "*"
        Me.Label41.Top = 6.583334!
        Me.Label41.Width = 0.1666667!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "OTHER INFORMATION"
        Me.Label1.Top = 7.041667!
        Me.Label1.Width = 4.166667!
        '
        'Label312
        '
        Me.Label312.Height = 0.1666667!
        Me.Label312.HyperLink = Nothing
        Me.Label312.Left = 0!
        Me.Label312.Name = "Label312"
        Me.Label312.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label312.Tag = ""
        Me.Label312.Text = "Medi-Cal Managed Care Plan Members:"
        Me.Label312.Top = 7.291667!
        Me.Label312.Width = 2.208333!
        '
        'Label45
        '
        Me.Label45.Height = 0.4583333!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 0!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label45.Tag = ""
        Me.Label45.Text = resources.GetString("Label45.Text")
        Me.Label45.Top = 7.291667!
        Me.Label45.Width = 4.041667!
        '
        'Label313
        '
        Me.Label313.Height = 0.1666667!
        Me.Label313.HyperLink = Nothing
        Me.Label313.Left = 0!
        Me.Label313.Name = "Label313"
        Me.Label313.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label313.Tag = ""
        Me.Label313.Text = "Child and/or Medical Support:"
        Me.Label313.Top = 7.833333!
        Me.Label313.Width = 1.666667!
        '
        'Label49
        '
        Me.Label49.Height = 0.1666667!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label49.Tag = ""
        Me.Label49.Text = "Family Planning:"
        Me.Label49.Top = 8.666667!
        Me.Label49.Width = 0.9583333!
        '
        'Label52
        '
        Me.Label52.Height = 0.1666667!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 0!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label52.Tag = ""
        Me.Label52.Text = "Hearing File:"
        Me.Label52.Top = 9.041667!
        Me.Label52.Width = 0.7916667!
        '
        'Label58
        '
        Me.Label58.Height = 0.2916667!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 0!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label58.Tag = ""
        Me.Label58.Text = "                                                                                                   (W&I Code Sections 10850 and 10950.)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label58.Top = 9.546528!
        Me.Label58.Width = 4.125!
        '
        'Label59
        '
        Me.Label59.Height = 0.3333333!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label59.Tag = ""
        Me.Label59.Text = "You may receive child care payments for employment and for activities approved by " &
    "the county before this notice."
        Me.Label59.Top = 4.0!
        Me.Label59.Width = 4.0!
        '
        'Label60
        '
        Me.Label60.Height = 0.3333333!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label60.Tag = ""
        Me.Label60.Text = "If we told you your other supportive services payments will stop, you will not get " &
    "any more payments, even if you go to your activity."
        Me.Label60.Top = 4.416667!
        Me.Label60.Width = 4.0!
        '
        'Label61
        '
        Me.Label61.Height = 0.3333333!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label61.Tag = ""
        Me.Label61.Text = "If we told you we will pay your other supportive services, they will be paid in the" &
    " amount and in the way we told you in this notice."
        Me.Label61.Top = 4.833334!
        Me.Label61.Width = 4.0!
        '
        'Label62
        '
        Me.Label62.Height = 0.25!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 4.25!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label62.Tag = ""
        Me.Label62.Text = "TO ASK FOR A HEARING:"
        Me.Label62.Top = 0.04166673!
        Me.Label62.Width = 3.729001!
        '
        'Label63
        '
        Me.Label63.Height = 0.1666667!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 4.416667!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label63.Tag = ""
        Me.Label63.Text = "Fill out this page."
        Me.Label63.Top = 0.3333335!
        Me.Label63.Width = 3.562334!
        '
        'Label66
        '
        Me.Label66.Height = 0.3333333!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 4.416667!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label66.Tag = ""
        Me.Label66.Text = "Make a copy of the front and back of this page for your records.  If you ask, your" &
    " worker will get you a copy of this page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label66.Top = 0.5!
        Me.Label66.Width = 3.562334!
        '
        'Label67
        '
        Me.Label67.Height = 0.1666667!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 4.416667!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label67.Tag = ""
        Me.Label67.Text = "Send or take this page to:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label67.Top = 0.8333333!
        Me.Label67.Width = 3.562334!
        '
        'Label68
        '
        Me.Label68.Height = 0.5!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 4.416667!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label68.Tag = ""
        Me.Label68.Text = "OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Call toll free: 1-800-952-5253 or for hearing or speech impaired who u" &
    "se TDD, 1-800-952-8349."
        Me.Label68.Top = 1.583333!
        Me.Label68.Width = 3.562334!
        '
        'Label69
        '
        Me.Label69.Height = 0.625!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 4.25!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label69.Tag = ""
        Me.Label69.Text = resources.GetString("Label69.Text")
        Me.Label69.Top = 2.125!
        Me.Label69.Width = 3.729001!
        '
        'Label72
        '
        Me.Label72.Height = 0.3333333!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 4.25!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label72.Tag = ""
        Me.Label72.Text = "If you do not want to go to the hearing alone, you can bring a friend or someone w" &
    "ith you."
        Me.Label72.Top = 3.333333!
        Me.Label72.Width = 3.729001!
        '
        'Label73
        '
        Me.Label73.Height = 0.1666667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 4.25!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label73.Tag = ""
        Me.Label73.Text = "*"
        Me.Label73.Top = 0.3333335!
        Me.Label73.Width = 0.1666667!
        '
        'Label74
        '
        Me.Label74.Height = 0.3333333!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 4.25!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label74.Tag = ""
        Me.Label74.Text = "*"
        Me.Label74.Top = 0.5!
        Me.Label74.Width = 0.1666667!
        '
        'Label75
        '
        Me.Label75.Height = 0.1666667!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 4.25!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label75.Tag = ""
        Me.Label75.Text = "*"
        Me.Label75.Top = 0.8333333!
        Me.Label75.Width = 0.1666667!
        '
        'Label76
        '
        Me.Label76.Height = 0.3333333!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 4.25!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label76.Tag = ""
        Me.Label76.Text = "*"
        Me.Label76.Top = 1.75!
        Me.Label76.Width = 0.1666667!
        '
        'Label78
        '
        Me.Label78.Height = 0.1666667!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 4.25!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label78.Tag = ""
        Me.Label78.Text = "HEARING REQUEST"
        Me.Label78.Top = 3.708333!
        Me.Label78.Width = 3.729001!
        '
        'Label79
        '
        Me.Label79.Height = 0.1666667!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 4.25!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label79.Tag = ""
        Me.Label79.Text = "I want a hearing due to an action by the Welfare Department of"
        Me.Label79.Top = 3.916667!
        Me.Label79.Width = 3.761001!
        '
        'Label82
        '
        Me.Label82.Height = 0.1666667!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 6.928!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label82.Tag = ""
        Me.Label82.Text = "County about my:"
        Me.Label82.Top = 4.083!
        Me.Label82.Width = 1.083333!
        '
        'Line83
        '
        Me.Line83.Height = 0.0!
        Me.Line83.Left = 4.25!
        Me.Line83.LineWeight = 0.0!
        Me.Line83.Name = "Line83"
        Me.Line83.Tag = ""
        Me.Line83.Top = 4.25!
        Me.Line83.Width = 2.625!
        Me.Line83.X1 = 4.25!
        Me.Line83.X2 = 6.875!
        Me.Line83.Y1 = 4.25!
        Me.Line83.Y2 = 4.25!
        '
        'Label85
        '
        Me.Label85.Height = 0.1666667!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 4.416667!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label85.Tag = ""
        Me.Label85.Text = "Cash Aid"
        Me.Label85.Top = 4.291667!
        Me.Label85.Width = 0.5833333!
        '
        'Label87
        '
        Me.Label87.Height = 0.1666667!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 5.25!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label87.Tag = ""
        Me.Label87.Text = "Food Stamps"
        Me.Label87.Top = 4.291667!
        Me.Label87.Width = 0.8333333!
        '
        'Label89
        '
        Me.Label89.Height = 0.1666667!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 6.333334!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label89.Tag = ""
        Me.Label89.Text = "Medi-Cal"
        Me.Label89.Top = 4.291667!
        Me.Label89.Width = 0.6666667!
        '
        'Label91
        '
        Me.Label91.Height = 0.1666667!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 4.416667!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label91.Tag = ""
        Me.Label91.Text = "Other (list)"
        Me.Label91.Top = 4.5!
        Me.Label91.Width = 0.6666667!
        '
        'Line92
        '
        Me.Line92.Height = 0.0!
        Me.Line92.Left = 5.166667!
        Me.Line92.LineWeight = 0.0!
        Me.Line92.Name = "Line92"
        Me.Line92.Tag = ""
        Me.Line92.Top = 4.666667!
        Me.Line92.Width = 2.833333!
        Me.Line92.X1 = 5.166667!
        Me.Line92.X2 = 8.0!
        Me.Line92.Y1 = 4.666667!
        Me.Line92.Y2 = 4.666667!
        '
        'Label93
        '
        Me.Label93.Height = 0.1666667!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 4.25!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label93.Tag = ""
        Me.Label93.Text = "Here's Why:"
        Me.Label93.Top = 4.791667!
        Me.Label93.Width = 0.7916667!
        '
        'Line94
        '
        Me.Line94.Height = 0.0!
        Me.Line94.Left = 5.125!
        Me.Line94.LineWeight = 0.0!
        Me.Line94.Name = "Line94"
        Me.Line94.Tag = ""
        Me.Line94.Top = 4.958334!
        Me.Line94.Width = 2.875!
        Me.Line94.X1 = 5.125!
        Me.Line94.X2 = 8.0!
        Me.Line94.Y1 = 4.958334!
        Me.Line94.Y2 = 4.958334!
        '
        'Line95
        '
        Me.Line95.Height = 0.0!
        Me.Line95.Left = 4.25!
        Me.Line95.LineWeight = 0.0!
        Me.Line95.Name = "Line95"
        Me.Line95.Tag = ""
        Me.Line95.Top = 5.166667!
        Me.Line95.Width = 3.75!
        Me.Line95.X1 = 4.25!
        Me.Line95.X2 = 8.0!
        Me.Line95.Y1 = 5.166667!
        Me.Line95.Y2 = 5.166667!
        '
        'Line96
        '
        Me.Line96.Height = 0.0!
        Me.Line96.Left = 4.25!
        Me.Line96.LineWeight = 0.0!
        Me.Line96.Name = "Line96"
        Me.Line96.Tag = ""
        Me.Line96.Top = 5.375!
        Me.Line96.Width = 3.75!
        Me.Line96.X1 = 4.25!
        Me.Line96.X2 = 8.0!
        Me.Line96.Y1 = 5.375!
        Me.Line96.Y2 = 5.375!
        '
        'Line97
        '
        Me.Line97.Height = 0.0!
        Me.Line97.Left = 4.25!
        Me.Line97.LineWeight = 0.0!
        Me.Line97.Name = "Line97"
        Me.Line97.Tag = ""
        Me.Line97.Top = 5.583334!
        Me.Line97.Width = 3.75!
        Me.Line97.X1 = 4.25!
        Me.Line97.X2 = 8.0!
        Me.Line97.Y1 = 5.583334!
        Me.Line97.Y2 = 5.583334!
        '
        'Line98
        '
        Me.Line98.Height = 0.0!
        Me.Line98.Left = 4.25!
        Me.Line98.LineWeight = 0.0!
        Me.Line98.Name = "Line98"
        Me.Line98.Tag = ""
        Me.Line98.Top = 5.791667!
        Me.Line98.Width = 3.75!
        Me.Line98.X1 = 4.25!
        Me.Line98.X2 = 8.0!
        Me.Line98.Y1 = 5.791667!
        Me.Line98.Y2 = 5.791667!
        '
        'Line99
        '
        Me.Line99.Height = 0.0!
        Me.Line99.Left = 4.25!
        Me.Line99.LineWeight = 0.0!
        Me.Line99.Name = "Line99"
        Me.Line99.Tag = ""
        Me.Line99.Top = 6.0!
        Me.Line99.Width = 3.75!
        Me.Line99.X1 = 4.25!
        Me.Line99.X2 = 8.0!
        Me.Line99.Y1 = 6.0!
        Me.Line99.Y2 = 6.0!
        '
        'Label102
        '
        Me.Label102.Height = 0.1666667!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 4.416667!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label102.Tag = ""
        Me.Label102.Text = "If you need more space, check here and add a page."
        Me.Label102.Top = 6.041667!
        Me.Label102.Width = 3.583333!
        '
        'Label104
        '
        Me.Label104.Height = 0.3333333!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 4.416667!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label104.Tag = ""
        Me.Label104.Text = "I need the state to provide me with an interpreter at no cost to me.  (A relative " &
    "or friend cannot interpret for you at the hearing.)"
        Me.Label104.Top = 6.291667!
        Me.Label104.Width = 3.594334!
        '
        'Label105
        '
        Me.Label105.Height = 0.1666667!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 4.416667!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label105.Tag = ""
        Me.Label105.Text = "My language or dialect is:"
        Me.Label105.Top = 6.625!
        Me.Label105.Width = 1.5!
        '
        'Line106
        '
        Me.Line106.Height = 0.0!
        Me.Line106.Left = 5.958334!
        Me.Line106.LineWeight = 0.0!
        Me.Line106.Name = "Line106"
        Me.Line106.Tag = ""
        Me.Line106.Top = 6.791667!
        Me.Line106.Width = 2.041666!
        Me.Line106.X1 = 5.958334!
        Me.Line106.X2 = 8.0!
        Me.Line106.Y1 = 6.791667!
        Me.Line106.Y2 = 6.791667!
        '
        'Line107
        '
        Me.Line107.Height = 0.0!
        Me.Line107.Left = 4.25!
        Me.Line107.LineWeight = 0.0!
        Me.Line107.Name = "Line107"
        Me.Line107.Tag = ""
        Me.Line107.Top = 6.875!
        Me.Line107.Width = 3.75!
        Me.Line107.X1 = 4.25!
        Me.Line107.X2 = 8.0!
        Me.Line107.Y1 = 6.875!
        Me.Line107.Y2 = 6.875!
        '
        'Label110
        '
        Me.Label110.Height = 0.125!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 4.291667!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label110.Tag = ""
        Me.Label110.Text = "BIRTH DATE"
        Me.Label110.Top = 7.125!
        Me.Label110.Width = 1.0!
        '
        'Line111
        '
        Me.Line111.Height = 0.0!
        Me.Line111.Left = 4.25!
        Me.Line111.LineWeight = 0.0!
        Me.Line111.Name = "Line111"
        Me.Line111.Tag = ""
        Me.Line111.Top = 7.125!
        Me.Line111.Width = 3.75!
        Me.Line111.X1 = 4.25!
        Me.Line111.X2 = 8.0!
        Me.Line111.Y1 = 7.125!
        Me.Line111.Y2 = 7.125!
        '
        'Line112
        '
        Me.Line112.Height = 0.25!
        Me.Line112.Left = 6.75!
        Me.Line112.LineWeight = 0.0!
        Me.Line112.Name = "Line112"
        Me.Line112.Tag = ""
        Me.Line112.Top = 7.125!
        Me.Line112.Width = 0.0!
        Me.Line112.X1 = 6.75!
        Me.Line112.X2 = 6.75!
        Me.Line112.Y1 = 7.125!
        Me.Line112.Y2 = 7.375!
        '
        'Line113
        '
        Me.Line113.Height = 0.0!
        Me.Line113.Left = 4.25!
        Me.Line113.LineWeight = 0.0!
        Me.Line113.Name = "Line113"
        Me.Line113.Tag = ""
        Me.Line113.Top = 7.375!
        Me.Line113.Width = 3.75!
        Me.Line113.X1 = 4.25!
        Me.Line113.X2 = 8.0!
        Me.Line113.Y1 = 7.375!
        Me.Line113.Y2 = 7.375!
        '
        'Line114
        '
        Me.Line114.Height = 0.0!
        Me.Line114.Left = 4.25!
        Me.Line114.LineWeight = 0.0!
        Me.Line114.Name = "Line114"
        Me.Line114.Tag = ""
        Me.Line114.Top = 7.625!
        Me.Line114.Width = 3.75!
        Me.Line114.X1 = 4.25!
        Me.Line114.X2 = 8.0!
        Me.Line114.Y1 = 7.625!
        Me.Line114.Y2 = 7.625!
        '
        'Line115
        '
        Me.Line115.Height = 0.0!
        Me.Line115.Left = 4.25!
        Me.Line115.LineWeight = 0.0!
        Me.Line115.Name = "Line115"
        Me.Line115.Tag = ""
        Me.Line115.Top = 7.875!
        Me.Line115.Width = 3.75!
        Me.Line115.X1 = 4.25!
        Me.Line115.X2 = 8.0!
        Me.Line115.Y1 = 7.875!
        Me.Line115.Y2 = 7.875!
        '
        'Line116
        '
        Me.Line116.Height = 0.0!
        Me.Line116.Left = 4.25!
        Me.Line116.LineWeight = 0.0!
        Me.Line116.Name = "Line116"
        Me.Line116.Tag = ""
        Me.Line116.Top = 8.125!
        Me.Line116.Width = 3.75!
        Me.Line116.X1 = 4.25!
        Me.Line116.X2 = 8.0!
        Me.Line116.Y1 = 8.125!
        Me.Line116.Y2 = 8.125!
        '
        'Line117
        '
        Me.Line117.Height = 0.0!
        Me.Line117.Left = 4.25!
        Me.Line117.LineWeight = 0.0!
        Me.Line117.Name = "Line117"
        Me.Line117.Tag = ""
        Me.Line117.Top = 8.375!
        Me.Line117.Width = 3.75!
        Me.Line117.X1 = 4.25!
        Me.Line117.X2 = 8.0!
        Me.Line117.Y1 = 8.375!
        Me.Line117.Y2 = 8.375!
        '
        'Line118
        '
        Me.Line118.Height = 0.25!
        Me.Line118.Left = 6.75!
        Me.Line118.LineWeight = 0.0!
        Me.Line118.Name = "Line118"
        Me.Line118.Tag = ""
        Me.Line118.Top = 8.125!
        Me.Line118.Width = 0.0!
        Me.Line118.X1 = 6.75!
        Me.Line118.X2 = 6.75!
        Me.Line118.Y1 = 8.125!
        Me.Line118.Y2 = 8.375!
        '
        'Line119
        '
        Me.Line119.Height = 0.25!
        Me.Line119.Left = 6.75!
        Me.Line119.LineWeight = 0.0!
        Me.Line119.Name = "Line119"
        Me.Line119.Tag = ""
        Me.Line119.Top = 7.875!
        Me.Line119.Width = 0.0!
        Me.Line119.X1 = 6.75!
        Me.Line119.X2 = 6.75!
        Me.Line119.Y1 = 7.875!
        Me.Line119.Y2 = 8.125!
        '
        'Label120
        '
        Me.Label120.Height = 0.125!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 6.791667!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label120.Tag = ""
        Me.Label120.Text = "PHONE NUMBER"
        Me.Label120.Top = 7.125!
        Me.Label120.Width = 1.0!
        '
        'Label121
        '
        Me.Label121.Height = 0.125!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 4.291667!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label121.Tag = ""
        Me.Label121.Text = "STREET ADDRESS"
        Me.Label121.Top = 7.375!
        Me.Label121.Width = 1.0!
        '
        'Label122
        '
        Me.Label122.Height = 0.125!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 4.291667!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label122.Tag = ""
        Me.Label122.Text = "CITY"
        Me.Label122.Top = 7.625!
        Me.Label122.Width = 1.0!
        '
        'Label123
        '
        Me.Label123.Height = 0.125!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 6.791667!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label123.Tag = ""
        Me.Label123.Text = "STATE"
        Me.Label123.Top = 7.625!
        Me.Label123.Width = 0.3333333!
        '
        'Label124
        '
        Me.Label124.Height = 0.125!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 7.45!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label124.Tag = ""
        Me.Label124.Text = "ZIP CODE"
        Me.Label124.Top = 7.625!
        Me.Label124.Width = 0.5290001!
        '
        'Label125
        '
        Me.Label125.Height = 0.125!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 4.291667!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label125.Tag = ""
        Me.Label125.Text = "SIGNATURE"
        Me.Label125.Top = 7.875!
        Me.Label125.Width = 1.0!
        '
        'Label126
        '
        Me.Label126.Height = 0.125!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 4.291667!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label126.Tag = ""
        Me.Label126.Text = "NAME OF PERSON COMPLETING THIS FORM"
        Me.Label126.Top = 8.125!
        Me.Label126.Width = 2.375!
        '
        'Label127
        '
        Me.Label127.Height = 0.125!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 6.791667!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label127.Tag = ""
        Me.Label127.Text = "DATE"
        Me.Label127.Top = 7.875!
        Me.Label127.Width = 1.0!
        '
        'Label128
        '
        Me.Label128.Height = 0.125!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 6.791667!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label128.Tag = ""
        Me.Label128.Text = "PHONE NUMBER"
        Me.Label128.Top = 8.125!
        Me.Label128.Width = 1.0!
        '
        'Label131
        '
        Me.Label131.Height = 0.625!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 4.416667!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label131.Tag = ""
        Me.Label131.Text = resources.GetString("Label131.Text")
        Me.Label131.Top = 8.416667!
        Me.Label131.Width = 3.594334!
        '
        'Label132
        '
        Me.Label132.Height = 0.125!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 4.291667!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label132.Tag = ""
        Me.Label132.Text = "NAME"
        Me.Label132.Top = 9.083333!
        Me.Label132.Width = 1.0!
        '
        'Line133
        '
        Me.Line133.Height = 0.0!
        Me.Line133.Left = 4.25!
        Me.Line133.LineWeight = 0.0!
        Me.Line133.Name = "Line133"
        Me.Line133.Tag = ""
        Me.Line133.Top = 9.083333!
        Me.Line133.Width = 3.75!
        Me.Line133.X1 = 4.25!
        Me.Line133.X2 = 8.0!
        Me.Line133.Y1 = 9.083333!
        Me.Line133.Y2 = 9.083333!
        '
        'Line134
        '
        Me.Line134.Height = 0.25!
        Me.Line134.Left = 6.75!
        Me.Line134.LineWeight = 0.0!
        Me.Line134.Name = "Line134"
        Me.Line134.Tag = ""
        Me.Line134.Top = 9.083333!
        Me.Line134.Width = 0.0!
        Me.Line134.X1 = 6.75!
        Me.Line134.X2 = 6.75!
        Me.Line134.Y1 = 9.083333!
        Me.Line134.Y2 = 9.333333!
        '
        'Line135
        '
        Me.Line135.Height = 0.0003328323!
        Me.Line135.Left = 4.25!
        Me.Line135.LineWeight = 0.0!
        Me.Line135.Name = "Line135"
        Me.Line135.Tag = ""
        Me.Line135.Top = 9.333!
        Me.Line135.Width = 3.75!
        Me.Line135.X1 = 4.25!
        Me.Line135.X2 = 8.0!
        Me.Line135.Y1 = 9.333333!
        Me.Line135.Y2 = 9.333!
        '
        'Line136
        '
        Me.Line136.Height = 0.0!
        Me.Line136.Left = 4.25!
        Me.Line136.LineWeight = 0.0!
        Me.Line136.Name = "Line136"
        Me.Line136.Tag = ""
        Me.Line136.Top = 9.583333!
        Me.Line136.Width = 3.75!
        Me.Line136.X1 = 4.25!
        Me.Line136.X2 = 8.0!
        Me.Line136.Y1 = 9.583333!
        Me.Line136.Y2 = 9.583333!
        '
        'Label137
        '
        Me.Label137.Height = 0.125!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 6.791667!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label137.Tag = ""
        Me.Label137.Text = "PHONE NUMBER"
        Me.Label137.Top = 9.083333!
        Me.Label137.Width = 1.0!
        '
        'Label138
        '
        Me.Label138.Height = 0.125!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 4.291667!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label138.Tag = ""
        Me.Label138.Text = "STREET ADDRESS"
        Me.Label138.Top = 9.333333!
        Me.Label138.Width = 1.0!
        '
        'Label139
        '
        Me.Label139.Height = 0.125!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 4.291667!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label139.Tag = ""
        Me.Label139.Text = "CITY"
        Me.Label139.Top = 9.583333!
        Me.Label139.Width = 1.0!
        '
        'Label140
        '
        Me.Label140.Height = 0.125!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 6.791667!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label140.Tag = ""
        Me.Label140.Text = "STATE"
        Me.Label140.Top = 9.583333!
        Me.Label140.Width = 0.3333333!
        '
        'Label141
        '
        Me.Label141.Height = 0.125!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 7.47!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label141.Tag = ""
        Me.Label141.Text = "ZIP CODE"
        Me.Label141.Top = 9.583!
        Me.Label141.Width = 0.5090006!
        '
        'Line142
        '
        Me.Line142.Height = 0.0!
        Me.Line142.Left = 4.25!
        Me.Line142.LineWeight = 0.0!
        Me.Line142.Name = "Line142"
        Me.Line142.Tag = ""
        Me.Line142.Top = 9.833333!
        Me.Line142.Width = 3.75!
        Me.Line142.X1 = 4.25!
        Me.Line142.X2 = 8.0!
        Me.Line142.Y1 = 9.833333!
        Me.Line142.Y2 = 9.833333!
        '
        'txtHearingAddress1
        '
        Me.txtHearingAddress1.CanGrow = False
        Me.txtHearingAddress1.DataField = "HearingAddress1"
        Me.txtHearingAddress1.Height = 0.1666667!
        Me.txtHearingAddress1.Left = 4.5!
        Me.txtHearingAddress1.Name = "txtHearingAddress1"
        Me.txtHearingAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtHearingAddress1.Tag = ""
        Me.txtHearingAddress1.Text = "HearingAddress1"
        Me.txtHearingAddress1.Top = 1.041667!
        Me.txtHearingAddress1.Width = 3.479001!
        '
        'txtHearingAddress2
        '
        Me.txtHearingAddress2.CanGrow = False
        Me.txtHearingAddress2.DataField = "HearingAddress2"
        Me.txtHearingAddress2.Height = 0.1666667!
        Me.txtHearingAddress2.Left = 4.5!
        Me.txtHearingAddress2.Name = "txtHearingAddress2"
        Me.txtHearingAddress2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtHearingAddress2.Tag = ""
        Me.txtHearingAddress2.Text = "HearingAddress2"
        Me.txtHearingAddress2.Top = 1.208333!
        Me.txtHearingAddress2.Width = 3.479001!
        '
        'txtHearingCityStateZipCode
        '
        Me.txtHearingCityStateZipCode.CanGrow = False
        Me.txtHearingCityStateZipCode.DataField = "HearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Height = 0.1666667!
        Me.txtHearingCityStateZipCode.Left = 4.5!
        Me.txtHearingCityStateZipCode.Name = "txtHearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtHearingCityStateZipCode.Tag = ""
        Me.txtHearingCityStateZipCode.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
        Me.txtHearingCityStateZipCode.Top = 1.375!
        Me.txtHearingCityStateZipCode.Width = 3.479001!
        '
        'txtLocalLegalAidAddress1
        '
        Me.txtLocalLegalAidAddress1.CanGrow = False
        Me.txtLocalLegalAidAddress1.DataField = "LocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Height = 0.1666667!
        Me.txtLocalLegalAidAddress1.Left = 4.5!
        Me.txtLocalLegalAidAddress1.Name = "txtLocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtLocalLegalAidAddress1.Tag = ""
        Me.txtLocalLegalAidAddress1.Text = "LocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Top = 2.792!
        Me.txtLocalLegalAidAddress1.Width = 3.479001!
        '
        'txtLocalLegalAidAddress
        '
        Me.txtLocalLegalAidAddress.CanGrow = False
        Me.txtLocalLegalAidAddress.DataField = "LocalLegalAidAddress2"
        Me.txtLocalLegalAidAddress.Height = 0.1666667!
        Me.txtLocalLegalAidAddress.Left = 4.5!
        Me.txtLocalLegalAidAddress.Name = "txtLocalLegalAidAddress"
        Me.txtLocalLegalAidAddress.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtLocalLegalAidAddress.Tag = ""
        Me.txtLocalLegalAidAddress.Text = "LocalLegalAidAddress2"
        Me.txtLocalLegalAidAddress.Top = 2.958333!
        Me.txtLocalLegalAidAddress.Width = 3.479001!
        '
        'txtLocalLegalAidCityStateZipCode
        '
        Me.txtLocalLegalAidCityStateZipCode.CanGrow = False
        Me.txtLocalLegalAidCityStateZipCode.DataField = "LocalLegalAidCityStateZipCode"
        Me.txtLocalLegalAidCityStateZipCode.Height = 0.1666667!
        Me.txtLocalLegalAidCityStateZipCode.Left = 4.5!
        Me.txtLocalLegalAidCityStateZipCode.Name = "txtLocalLegalAidCityStateZipCode"
        Me.txtLocalLegalAidCityStateZipCode.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtLocalLegalAidCityStateZipCode.Tag = ""
        Me.txtLocalLegalAidCityStateZipCode.Text = "=FixCityStateZip([LocalLegalAidCity],[LocalLegalAidState],[LocalLegalAidZipCode])"
        Me.txtLocalLegalAidCityStateZipCode.Top = 3.125!
        Me.txtLocalLegalAidCityStateZipCode.Width = 3.479001!
        '
        'Label314
        '
        Me.Label314.Height = 0.125!
        Me.Label314.HyperLink = Nothing
        Me.Label314.Left = 0!
        Me.Label314.Name = "Label314"
        Me.Label314.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
        Me.Label314.Tag = ""
        Me.Label314.Text = "NA BACK 9"
        Me.Label314.Top = 10.04167!
        Me.Label314.Width = 0.5!
        '
        'Label13
        '
        Me.Label13.Height = 0.125!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.5000001!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "(REPLACES NA BACK 8 AND EP 5) REQUIRED FORM - NO SUBSTITUTE PERMITTED"
        Me.Label13.Top = 10.04167!
        Me.Label13.Width = 4.25!
        '
        'CheckBox1
        '
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 1.1667!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 3.05!
        Me.CheckBox1.Width = 0.1806!
        '
        'CheckBox2
        '
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 2.0!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 3.05!
        Me.CheckBox2.Width = 0.1806!
        '
        'CheckBox3
        '
        Me.CheckBox3.Height = 0.1667!
        Me.CheckBox3.Left = 3.083301!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 3.05!
        Me.CheckBox3.Width = 0.1806!
        '
        'CheckBox4
        '
        Me.CheckBox4.Height = 0.1667!
        Me.CheckBox4.Left = 4.25!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Top = 4.3125!
        Me.CheckBox4.Width = 0.1806!
        '
        'CheckBox5
        '
        Me.CheckBox5.Height = 0.1667!
        Me.CheckBox5.Left = 5.083302!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = ""
        Me.CheckBox5.Top = 4.3125!
        Me.CheckBox5.Width = 0.1806!
        '
        'CheckBox6
        '
        Me.CheckBox6.Height = 0.1667!
        Me.CheckBox6.Left = 6.1667!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = ""
        Me.CheckBox6.Top = 4.3125!
        Me.CheckBox6.Width = 0.1806!
        '
        'CheckBox7
        '
        Me.CheckBox7.Height = 0.1667!
        Me.CheckBox7.Left = 4.25!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = ""
        Me.CheckBox7.Top = 6.0625!
        Me.CheckBox7.Width = 0.1806!
        '
        'CheckBox8
        '
        Me.CheckBox8.Height = 0.1667!
        Me.CheckBox8.Left = 4.25!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = ""
        Me.CheckBox8.Top = 6.3125!
        Me.CheckBox8.Width = 0.1806!
        '
        'CheckBox9
        '
        Me.CheckBox9.Height = 0.1667!
        Me.CheckBox9.Left = 4.25!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = ""
        Me.CheckBox9.Top = 8.4375!
        Me.CheckBox9.Width = 0.1806!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.CanGrow = False
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3, Me.Label24})
        Me.GroupHeader2.Height = 0.3333!
        Me.GroupHeader2.KeepTogether = True
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'Label3
        '
        Me.Label3.Height = 0.3333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 20pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "NOTICE OF ACTION"
        Me.Label3.Top = 0!
        Me.Label3.Width = 2.8333!
        '
        'Label24
        '
        Me.Label24.Height = 0.2083!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 4.1667!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = "CALWORKS STAGE 1 CHILD CARE"
        Me.Label24.Top = 0.0833!
        Me.Label24.Width = 3.2083!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.CanGrow = False
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label15, Me.TextBox1, Me.Line1, Me.Line2})
        Me.GroupFooter2.Height = 0.2916!
        Me.GroupFooter2.KeepTogether = True
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Label15
        '
        Me.Label15.Height = 0.2083!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.2917!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label15.Tag = ""
        Me.Label15.Text = "ST1-14"
        Me.Label15.Top = 0.0833!
        Me.Label15.Width = 0.6667!
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.2083!
        Me.TextBox1.Left = 5.333001!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "0pt; font-weight: normal; text-align: right"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "1/14/1999"
        Me.TextBox1.Top = 0.0833!
        Me.TextBox1.Width = 2.125!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.015!
        Me.Line1.Width = 8.0!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 8.0!
        Me.Line1.Y1 = 0.015!
        Me.Line1.Y2 = 0.015!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.05670002!
        Me.Line2.Width = 8.0!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 8.0!
        Me.Line2.Y1 = 0.05670002!
        Me.Line2.Y2 = 0.05670002!
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label25, Me.Label26, Me.Label28, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.Label44, Me.Line4, Me.Label46, Me.Line6, Me.Label47, Me.Line8, Me.Label53, Me.Line10, Me.Label54, Me.Line12, Me.Label56, Me.Line14, Me.Label57, Me.Line16, Me.Label64, Me.Line18, Me.Label65, Me.Label70, Me.Label71, Me.Label77, Me.Label80, Me.Label81, Me.TextBox16, Me.Label83, Me.Label84, Me.Label86, Me.Label88, Me.Label90, Me.Line19, Me.Line20, Me.TextBox17, Me.Line21, Me.Line22, Me.Line23, Me.Line24, Me.Label92, Me.Line25, Me.Line26, Me.Line27, Me.Line28, Me.Line29, Me.Line30, Me.Line31, Me.Line32, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.Line33, Me.TextBox21, Me.CheckBox10, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.CheckBox20, Me.CheckBox21, Me.Line34})
        Me.GroupHeader3.Height = 9.514223!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'Label25
        '
        Me.Label25.Height = 0.4166667!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.4064169!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Your child care authorization dates have been extended or changed to "
        Me.Label25.Top = 4.96875!
        Me.Label25.Width = 3.625!
        '
        'Label26
        '
        Me.Label26.Height = 0.5416667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.3960002!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Your license-exempt child care provider " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "had his/her application for Trust" &
    "line denied, revoked or closed.  You must choose another child care provider."
        Me.Label26.Top = 6.427083!
        Me.Label26.Width = 3.625!
        '
        'Label28
        '
        Me.Label28.Height = 0.3541667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.3960002!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Your child(ren)                                                       no longer" &
    " qualifies for child care because:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label28.Top = 5.427083!
        Me.Label28.Width = 3.666667!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "ChildrenDisqualifiedName"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 1.396!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "ChildrenDisqualifiedName"
        Me.TextBox2.Top = 5.427083!
        Me.TextBox2.Width = 1.583333!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "ChildrenDisqualifiedNameDescription"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 2.229333!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "ChildrenDisqualifiedNameDescription"
        Me.TextBox3.Top = 5.59375!
        Me.TextBox3.Width = 1.708333!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "LicenseExemptProvider"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 2.687667!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "LicenseExemptProvider"
        Me.TextBox4.Top = 6.427083!
        Me.TextBox4.Width = 1.229167!
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.DataField = "OtherDescription"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 0.8022502!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "OtherDescription"
        Me.TextBox5.Top = 7.052083!
        Me.TextBox5.Width = 3.083333!
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.DataField = "ChildCareAuthorizationDescription"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 1.073084!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "ChildCareAuthorizationDescription"
        Me.TextBox6.Top = 5.177083!
        Me.TextBox6.Width = 2.875!
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = False
        Me.TextBox7.DataField = "AgencyCityStateZip"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 4.979334!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "AgencyCityStateZip"
        Me.TextBox7.Top = 1.927083!
        Me.TextBox7.Width = 2.583333!
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.DataField = "AgencyStreetAddress"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 4.979334!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "AgencyStreetAddress"
        Me.TextBox8.Top = 1.71875!
        Me.TextBox8.Width = 2.583333!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "AgencyExtension"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 4.979334!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "AgencyExtension"
        Me.TextBox9.Top = 1.510417!
        Me.TextBox9.Width = 0.625!
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.DataField = "AgencyPhone"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 4.979334!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.TextBox10.Top = 1.25!
        Me.TextBox10.Width = 2.583333!
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = False
        Me.TextBox11.DataField = "AgencyName"
        Me.TextBox11.Height = 0.1666667!
        Me.TextBox11.Left = 4.979334!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "AgencyName"
        Me.TextBox11.Top = 1.041667!
        Me.TextBox11.Width = 2.583333!
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = False
        Me.TextBox12.DataField = "SpecialistName"
        Me.TextBox12.Height = 0.1666667!
        Me.TextBox12.Left = 4.979334!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "SpecialistName"
        Me.TextBox12.Top = 0.625!
        Me.TextBox12.Width = 2.583333!
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = False
        Me.TextBox13.DataField = "CaseNumber"
        Me.TextBox13.Height = 0.1666667!
        Me.TextBox13.Left = 4.979334!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "CaseNumber"
        Me.TextBox13.Top = 0.4166666!
        Me.TextBox13.Width = 2.583333!
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "FamilyName"
        Me.TextBox14.Height = 0.1666667!
        Me.TextBox14.Left = 4.979334!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "FamilyName"
        Me.TextBox14.Top = 0.2083333!
        Me.TextBox14.Width = 2.583333!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "NOADate"
        Me.TextBox15.Height = 0.1666667!
        Me.TextBox15.Left = 4.979334!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        Me.TextBox15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "NOADate"
        Me.TextBox15.Top = 0.0!
        Me.TextBox15.Width = 2.583333!
        '
        'Label44
        '
        Me.Label44.Height = 0.1666667!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 4.146!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label44.Tag = ""
        Me.Label44.Text = "Notice Date:"
        Me.Label44.Top = 0.05208331!
        Me.Label44.Width = 0.75!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 4.937667!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.1770833!
        Me.Line4.Width = 2.666667!
        Me.Line4.X1 = 4.937667!
        Me.Line4.X2 = 7.604334!
        Me.Line4.Y1 = 0.1770833!
        Me.Line4.Y2 = 0.1770833!
        '
        'Label46
        '
        Me.Label46.Height = 0.1666667!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 4.146!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label46.Tag = ""
        Me.Label46.Text = "Case Name:"
        Me.Label46.Top = 0.2604166!
        Me.Label46.Width = 0.75!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 4.937667!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.3854166!
        Me.Line6.Width = 2.666667!
        Me.Line6.X1 = 4.937667!
        Me.Line6.X2 = 7.604334!
        Me.Line6.Y1 = 0.3854166!
        Me.Line6.Y2 = 0.3854166!
        '
        'Label47
        '
        Me.Label47.Height = 0.1666667!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 4.146!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label47.Tag = ""
        Me.Label47.Text = "Number:"
        Me.Label47.Top = 0.46875!
        Me.Label47.Width = 0.75!
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 4.937667!
        Me.Line8.LineWeight = 0.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 0.59375!
        Me.Line8.Width = 2.666667!
        Me.Line8.X1 = 4.937667!
        Me.Line8.X2 = 7.604334!
        Me.Line8.Y1 = 0.59375!
        Me.Line8.Y2 = 0.59375!
        '
        'Label53
        '
        Me.Label53.Height = 0.1666667!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 4.146!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label53.Tag = ""
        Me.Label53.Text = "Staff Name:"
        Me.Label53.Top = 0.6770833!
        Me.Label53.Width = 0.75!
        '
        'Line10
        '
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 4.937667!
        Me.Line10.LineWeight = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 0.8020833!
        Me.Line10.Width = 2.666667!
        Me.Line10.X1 = 4.937667!
        Me.Line10.X2 = 7.604334!
        Me.Line10.Y1 = 0.8020833!
        Me.Line10.Y2 = 0.8020833!
        '
        'Label54
        '
        Me.Label54.Height = 0.1666667!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 4.146!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Staff signature:"
        Me.Label54.Top = 0.8854167!
        Me.Label54.Width = 0.75!
        '
        'Line12
        '
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 4.937667!
        Me.Line12.LineWeight = 0.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 1.010417!
        Me.Line12.Width = 2.666667!
        Me.Line12.X1 = 4.937667!
        Me.Line12.X2 = 7.604334!
        Me.Line12.Y1 = 1.010417!
        Me.Line12.Y2 = 1.010417!
        '
        'Label56
        '
        Me.Label56.Height = 0.1666667!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 4.146!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label56.Tag = ""
        Me.Label56.Text = "Agency:"
        Me.Label56.Top = 1.09375!
        Me.Label56.Width = 0.75!
        '
        'Line14
        '
        Me.Line14.Height = 0.0!
        Me.Line14.Left = 4.937667!
        Me.Line14.LineWeight = 0.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 1.21875!
        Me.Line14.Width = 2.666667!
        Me.Line14.X1 = 4.937667!
        Me.Line14.X2 = 7.604334!
        Me.Line14.Y1 = 1.21875!
        Me.Line14.Y2 = 1.21875!
        '
        'Label57
        '
        Me.Label57.Height = 0.1666667!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 4.146!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label57.Tag = ""
        Me.Label57.Text = "Telephone:"
        Me.Label57.Top = 1.302083!
        Me.Label57.Width = 0.75!
        '
        'Line16
        '
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 4.937667!
        Me.Line16.LineWeight = 0.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 1.427083!
        Me.Line16.Width = 2.666667!
        Me.Line16.X1 = 4.937667!
        Me.Line16.X2 = 7.604334!
        Me.Line16.Y1 = 1.427083!
        Me.Line16.Y2 = 1.427083!
        '
        'Label64
        '
        Me.Label64.Height = 0.1666667!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 4.146!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label64.Tag = ""
        Me.Label64.Text = "Address:"
        Me.Label64.Top = 1.71875!
        Me.Label64.Width = 0.75!
        '
        'Line18
        '
        Me.Line18.Height = 0.0!
        Me.Line18.Left = 4.937667!
        Me.Line18.LineWeight = 0.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 1.885417!
        Me.Line18.Width = 2.666667!
        Me.Line18.X1 = 4.937667!
        Me.Line18.X2 = 7.604334!
        Me.Line18.Y1 = 1.885417!
        Me.Line18.Y2 = 1.885417!
        '
        'Label65
        '
        Me.Label65.Height = 0.375!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 4.146!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label65.Tag = ""
        Me.Label65.Text = "Questions?  Call staff at above agency.  You may also call if you think this notic" &
    "e is wrong."
        Me.Label65.Top = 2.135417!
        Me.Label65.Width = 3.458333!
        '
        'Label70
        '
        Me.Label70.Height = 0.375!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 4.146!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label70.Tag = ""
        Me.Label70.Text = "State Hearing: If you think this action is wrong, you can ask for a hearing.  The " &
    "back of this page tells how. "
        Me.Label70.Top = 2.677083!
        Me.Label70.Width = 3.458333!
        '
        'Label71
        '
        Me.Label71.Height = 0.2083333!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 0.1876669!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label71.Tag = ""
        Me.Label71.Text = "As of ____________ :"
        Me.Label71.Top = 3.677083!
        Me.Label71.Width = 3.625!
        '
        'Label77
        '
        Me.Label77.Height = 0.1979167!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 0.4064169!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label77.Tag = ""
        Me.Label77.Text = "Your days and hours of child care have changed to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label77.Top = 4.385417!
        Me.Label77.Width = 3.125!
        '
        'Label80
        '
        Me.Label80.Height = 0.5416667!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 0.3960002!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label80.Tag = ""
        Me.Label80.Text = "Rules: These rules apply.  You may review them at your welfare office: Education Co" &
    "des: 8350-8353, 8357; Welfare and Institutions Code 11322.9, 11323.6, 11323.8 and" &
    " 11323.4"
        Me.Label80.Top = 7.302083!
        Me.Label80.Width = 3.625!
        '
        'Label81
        '
        Me.Label81.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Height = 0.2083333!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 0.192528!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-size: " &
    "12pt; font-weight: bold; text-align: center"
        Me.Label81.Tag = ""
        Me.Label81.Text = "CHANGE OF CHILD CARE SERVICES"
        Me.Label81.Top = 3.427083!
        Me.Label81.Width = 3.958333!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "EffectiveDateDisplay"
        Me.TextBox16.Height = 0.1458333!
        Me.TextBox16.Left = 0.5630002!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.OutputFormat = resources.GetString("TextBox16.OutputFormat")
        Me.TextBox16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "EffectiveDateDisplay"
        Me.TextBox16.Top = 3.65675!
        Me.TextBox16.Width = 0.8333333!
        '
        'Label83
        '
        Me.Label83.Height = 0.2083333!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 0.1876669!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label83.Tag = ""
        Me.Label83.Text = "The following change occurred that has affected your child care:"
        Me.Label83.Top = 3.885417!
        Me.Label83.Width = 3.625!
        '
        'Label84
        '
        Me.Label84.Height = 0.2083333!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 0.1876669!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label84.Tag = ""
        Me.Label84.Text = "WHY:"
        Me.Label84.Top = 4.135417!
        Me.Label84.Width = 3.625!
        '
        'Label86
        '
        Me.Label86.Height = 0.5416667!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 0.3960002!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label86.Tag = ""
        Me.Label86.Text = "Your child care provider is your child's parent, legal guardian, or a member of you" &
    "r CalWORKs assistance unit.  You must choose another child care provider."
        Me.Label86.Top = 5.84375!
        Me.Label86.Width = 3.625!
        '
        'Label88
        '
        Me.Label88.Height = 0.2604167!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 0.3960002!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " white-space: nowrap"
        Me.Label88.Tag = ""
        Me.Label88.Text = "Other "
        Me.Label88.Top = 7.010417!
        Me.Label88.Width = 3.625!
        '
        'Label90
        '
        Me.Label90.Height = 0.1666667!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 4.146!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label90.Tag = ""
        Me.Label90.Text = "Extension"
        Me.Label90.Top = 1.510417!
        Me.Label90.Width = 0.75!
        '
        'Line19
        '
        Me.Line19.Height = 0.0!
        Me.Line19.Left = 4.937667!
        Me.Line19.LineWeight = 0.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 1.677083!
        Me.Line19.Width = 2.666667!
        Me.Line19.X1 = 4.937667!
        Me.Line19.X2 = 7.604334!
        Me.Line19.Y1 = 1.677083!
        Me.Line19.Y2 = 1.677083!
        '
        'Line20
        '
        Me.Line20.Height = 0.0!
        Me.Line20.Left = 4.937667!
        Me.Line20.LineWeight = 0.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 2.09375!
        Me.Line20.Width = 2.666667!
        Me.Line20.X1 = 4.937667!
        Me.Line20.X2 = 7.604334!
        Me.Line20.Y1 = 2.09375!
        Me.Line20.Y2 = 2.09375!
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = False
        Me.TextBox17.DataField = "DaysHoursChangeDescription"
        Me.TextBox17.Height = 0.3333333!
        Me.TextBox17.Left = 0.4064169!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; text-decoration: underline; white-space: inherit; ddo-wrap-mode: in" &
    "herit"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "DaysHoursChangeDescription"
        Me.TextBox17.Top = 4.59375!
        Me.TextBox17.Width = 3.625!
        '
        'Line21
        '
        Me.Line21.Height = 0.0!
        Me.Line21.Left = 1.0835!
        Me.Line21.LineWeight = 0.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = ""
        Me.Line21.Top = 5.354167!
        Me.Line21.Width = 2.875!
        Me.Line21.X1 = 1.0835!
        Me.Line21.X2 = 3.9585!
        Me.Line21.Y1 = 5.354167!
        Me.Line21.Y2 = 5.354167!
        '
        'Line22
        '
        Me.Line22.Height = 0.0!
        Me.Line22.Left = 1.396!
        Me.Line22.LineWeight = 0.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Tag = ""
        Me.Line22.Top = 5.59375!
        Me.Line22.Width = 1.625!
        Me.Line22.X1 = 1.396!
        Me.Line22.X2 = 3.021!
        Me.Line22.Y1 = 5.59375!
        Me.Line22.Y2 = 5.59375!
        '
        'Line23
        '
        Me.Line23.Height = 0.0!
        Me.Line23.Left = 2.229333!
        Me.Line23.LineWeight = 0.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Tag = ""
        Me.Line23.Top = 5.760417!
        Me.Line23.Width = 1.708333!
        Me.Line23.X1 = 2.229333!
        Me.Line23.X2 = 3.937667!
        Me.Line23.Y1 = 5.760417!
        Me.Line23.Y2 = 5.760417!
        '
        'Line24
        '
        Me.Line24.Height = 0.0!
        Me.Line24.Left = 0.8022502!
        Me.Line24.LineWeight = 0.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Tag = ""
        Me.Line24.Top = 7.229167!
        Me.Line24.Width = 3.083333!
        Me.Line24.X1 = 0.8022502!
        Me.Line24.X2 = 3.885583!
        Me.Line24.Y1 = 7.229167!
        Me.Line24.Y2 = 7.229167!
        '
        'Label92
        '
        Me.Label92.Height = 0.2083333!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 0.1876669!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label92.Tag = ""
        Me.Label92.Text = "(ADDRESSEE)"
        Me.Label92.Top = 1.802083!
        Me.Label92.Width = 1.083333!
        '
        'Line25
        '
        Me.Line25.Height = 0.2083335!
        Me.Line25.Left = 0.2293335!
        Me.Line25.LineWeight = 0.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Tag = ""
        Me.Line25.Top = 2.177083!
        Me.Line25.Width = 0.0!
        Me.Line25.X1 = 0.2293335!
        Me.Line25.X2 = 0.2293335!
        Me.Line25.Y1 = 2.177083!
        Me.Line25.Y2 = 2.385417!
        '
        'Line26
        '
        Me.Line26.Height = 0.0!
        Me.Line26.Left = 0.2293335!
        Me.Line26.LineWeight = 0.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 2.177083!
        Me.Line26.Width = 0.2916667!
        Me.Line26.X1 = 0.2293335!
        Me.Line26.X2 = 0.5210002!
        Me.Line26.Y1 = 2.177083!
        Me.Line26.Y2 = 2.177083!
        '
        'Line27
        '
        Me.Line27.Height = 0.2083333!
        Me.Line27.Left = 0.2293335!
        Me.Line27.LineWeight = 0.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Tag = ""
        Me.Line27.Top = 2.635417!
        Me.Line27.Width = 0.0!
        Me.Line27.X1 = 0.2293335!
        Me.Line27.X2 = 0.2293335!
        Me.Line27.Y1 = 2.635417!
        Me.Line27.Y2 = 2.84375!
        '
        'Line28
        '
        Me.Line28.Height = 0.0!
        Me.Line28.Left = 0.2293335!
        Me.Line28.LineWeight = 0.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Tag = ""
        Me.Line28.Top = 2.84375!
        Me.Line28.Width = 0.2916667!
        Me.Line28.X1 = 0.2293335!
        Me.Line28.X2 = 0.5210002!
        Me.Line28.Y1 = 2.84375!
        Me.Line28.Y2 = 2.84375!
        '
        'Line29
        '
        Me.Line29.Height = 0.2083333!
        Me.Line29.Left = 3.229333!
        Me.Line29.LineWeight = 0.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Tag = ""
        Me.Line29.Top = 2.635417!
        Me.Line29.Width = 0.0!
        Me.Line29.X1 = 3.229333!
        Me.Line29.X2 = 3.229333!
        Me.Line29.Y1 = 2.635417!
        Me.Line29.Y2 = 2.84375!
        '
        'Line30
        '
        Me.Line30.Height = 0.0!
        Me.Line30.Left = 2.937667!
        Me.Line30.LineWeight = 0.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Tag = ""
        Me.Line30.Top = 2.84375!
        Me.Line30.Width = 0.2916665!
        Me.Line30.X1 = 2.937667!
        Me.Line30.X2 = 3.229333!
        Me.Line30.Y1 = 2.84375!
        Me.Line30.Y2 = 2.84375!
        '
        'Line31
        '
        Me.Line31.Height = 0.2083335!
        Me.Line31.Left = 3.229333!
        Me.Line31.LineWeight = 0.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Tag = ""
        Me.Line31.Top = 2.177083!
        Me.Line31.Width = 0.0!
        Me.Line31.X1 = 3.229333!
        Me.Line31.X2 = 3.229333!
        Me.Line31.Y1 = 2.177083!
        Me.Line31.Y2 = 2.385417!
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 2.937667!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 2.177083!
        Me.Line32.Width = 0.2916665!
        Me.Line32.X1 = 2.937667!
        Me.Line32.X2 = 3.229333!
        Me.Line32.Y1 = 2.177083!
        Me.Line32.Y2 = 2.177083!
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = False
        Me.TextBox18.DataField = "FamilyName"
        Me.TextBox18.Height = 0.1666667!
        Me.TextBox18.Left = 0.3543335!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "FamilyName"
        Me.TextBox18.Top = 2.21875!
        Me.TextBox18.Width = 2.833333!
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = False
        Me.TextBox19.DataField = "StreetAddress"
        Me.TextBox19.Height = 0.1666667!
        Me.TextBox19.Left = 0.3543335!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "StreetAddress"
        Me.TextBox19.Top = 2.427083!
        Me.TextBox19.Width = 2.833333!
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = False
        Me.TextBox20.DataField = "CityStateZipCode"
        Me.TextBox20.Height = 0.1666667!
        Me.TextBox20.Left = 0.3543335!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = "=([CityState]) & "" "" & (FormatField([ZipCode],""ZipCode""))"
        Me.TextBox20.Top = 2.635417!
        Me.TextBox20.Width = 2.833333!
        '
        'Line33
        '
        Me.Line33.Height = 0.0!
        Me.Line33.Left = 2.687667!
        Me.Line33.LineWeight = 0.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Tag = ""
        Me.Line33.Top = 6.59375!
        Me.Line33.Width = 1.208333!
        Me.Line33.X1 = 2.687667!
        Me.Line33.X2 = 3.896!
        Me.Line33.Y1 = 6.59375!
        Me.Line33.Y2 = 6.59375!
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = False
        Me.TextBox21.DataField = "NOAText"
        Me.TextBox21.Height = 4.375333!
        Me.TextBox21.Left = 4.396!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text-" &
    "align: left; white-space: inherit; ddo-wrap-mode: inherit"
        Me.TextBox21.Tag = ""
        Me.TextBox21.Text = "=UCase([NOAText])"
        Me.TextBox21.Top = 3.42675!
        Me.TextBox21.Width = 3.208333!
        '
        'CheckBox10
        '
        Me.CheckBox10.DataField = "Other"
        Me.CheckBox10.Height = 0.1667!
        Me.CheckBox10.Left = 0.2085002!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = ""
        Me.CheckBox10.Top = 7.03125!
        Me.CheckBox10.Width = 0.1806!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "LicenseExempt"
        Me.CheckBox11.Height = 0.1667!
        Me.CheckBox11.Left = 0.2085002!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = ""
        Me.CheckBox11.Top = 6.44795!
        Me.CheckBox11.Width = 0.1806!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "ChildCareProvider"
        Me.CheckBox12.Height = 0.1667!
        Me.CheckBox12.Left = 0.2290002!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = ""
        Me.CheckBox12.Top = 5.84375!
        Me.CheckBox12.Width = 0.1806!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "ChildrenDisqualified"
        Me.CheckBox13.Height = 0.1667!
        Me.CheckBox13.Left = 0.2085002!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = ""
        Me.CheckBox13.Top = 5.44795!
        Me.CheckBox13.Width = 0.1806!
        '
        'CheckBox20
        '
        Me.CheckBox20.DataField = "ChildCareAuthorization"
        Me.CheckBox20.Height = 0.1667!
        Me.CheckBox20.Left = 0.2085002!
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Style = ""
        Me.CheckBox20.Text = ""
        Me.CheckBox20.Top = 4.98955!
        Me.CheckBox20.Width = 0.1806!
        '
        'CheckBox21
        '
        Me.CheckBox21.DataField = "DaysHoursChange"
        Me.CheckBox21.Height = 0.1667!
        Me.CheckBox21.Left = 0.2085002!
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Style = ""
        Me.CheckBox21.Text = ""
        Me.CheckBox21.Top = 4.39585!
        Me.CheckBox21.Width = 0.1806!
        '
        'Line34
        '
        Me.Line34.Height = 6.094001!
        Me.Line34.Left = 4.167!
        Me.Line34.LineWeight = 5.0!
        Me.Line34.Name = "Line34"
        Me.Line34.Tag = ""
        Me.Line34.Top = 3.427!
        Me.Line34.Width = 0.0!
        Me.Line34.X1 = 4.167!
        Me.Line34.X2 = 4.167!
        Me.Line34.Y1 = 3.427!
        Me.Line34.Y2 = 9.521001!
        '
        'FamilyNOAReport_DALLAFEN_TALREVAN_ST114
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport2" &
    "000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_TALREVAN_ST114]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class

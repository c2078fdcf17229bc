Partial Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST111))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgency = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrimaryParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNOADate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line53 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAgencyCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox16 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox17 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox18 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox19 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox20 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.SubReport1 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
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
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.TextBox6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtAgencyAddress,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtAgencyPhone,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtAgency,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSpecialist,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFamilyID,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtPrimaryParentName,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtNOADate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label34,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label21,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label22,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label43,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label51,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtAgencyCityStateZip,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtEffectiveDate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label244,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label266,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label271,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label273,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label275,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label277,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label279,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label281,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label283,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label289,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label291,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label24,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label25,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label26,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label28,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label55,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label48,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label45,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label109,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label50,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label304,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label305,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label306,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label307,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label308,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label310,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label27,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label29,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label30,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label31,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label32,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label33,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label311,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label35,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label36,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label37,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label38,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label39,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label40,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label41,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label42,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label312,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label313,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label49,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label52,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label59,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label60,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label61,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label62,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label63,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label66,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label67,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label68,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label69,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label72,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label73,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label74,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label75,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label76,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label78,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label79,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label82,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label85,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label87,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label89,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label91,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label93,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label102,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label104,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label105,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label110,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label120,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label121,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label122,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label123,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label124,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label125,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label126,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label127,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label128,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label131,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label132,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label137,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label138,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label139,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label140,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label141,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHearingAddress1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHearingAddress2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHearingCityStateZipCode,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtLocalLegalAidAddress1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtLocalLegalAidAddress,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtLocalLegalAidCityStateZipCode,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label314,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label315,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label316,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label23,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
        '
        'PageHeader1
        '
        Me.PageHeader1.CanGrow = false
        Me.PageHeader1.Height = 0!
        Me.PageHeader1.Name = "PageHeader1"
        Me.PageHeader1.Visible = false
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox6, Me.txtAgencyAddress, Me.txtAgencyPhone, Me.txtAgency, Me.txtSpecialist, Me.txtFamilyID, Me.txtPrimaryParentName, Me.txtNOADate, Me.Label34, Me.Label2, Me.Line3, Me.Label4, Me.Line5, Me.Label6, Me.Line7, Me.Label8, Me.Line9, Me.Label10, Me.Line11, Me.Label12, Me.Line13, Me.Label14, Me.Line15, Me.Label16, Me.Line17, Me.Label21, Me.Label22, Me.Label43, Me.Label51, Me.Line53, Me.txtAgencyCityStateZip, Me.txtEffectiveDate, Me.Label244, Me.Label266, Me.Label271, Me.Label273, Me.Label275, Me.Label277, Me.Label279, Me.Label281, Me.Label283, Me.Label289, Me.Label291, Me.Line10, Me.Line4, Me.Line6, Me.Line8, Me.Line14, Me.Line2, Me.Line1, Me.Line12, Me.Label24, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.CheckBox16, Me.CheckBox17, Me.CheckBox18, Me.CheckBox19, Me.CheckBox20, Me.Label1, Me.Label3, Me.Label5, Me.TextBox7, Me.TextBox8, Me.Label11, Me.Label25, Me.Label26, Me.Label28, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.Line16, Me.Line20, Me.Line21, Me.Line18, Me.Line19, Me.Line22, Me.SubReport1})
        Me.Detail1.Height = 9.541667!
        Me.Detail1.KeepTogether = true
        Me.Detail1.Name = "Detail1"
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "OverAgeLimitChildName"
        Me.TextBox6.Height = 0.1667!
        Me.TextBox6.Left = 0.7951!
        Me.TextBox6.MultiLine = false
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _ 
            "pt; font-weight: normal; text-align: left"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "OverAgeLimitChildName"
        Me.TextBox6.Top = 5.6667!
        Me.TextBox6.Width = 1.4583!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.CanGrow = false
        Me.txtAgencyAddress.DataField = "AgencyStreetAddress"
        Me.txtAgencyAddress.Height = 0.1666667!
        Me.txtAgencyAddress.Left = 5.708333!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyStreetAddress"
        Me.txtAgencyAddress.Top = 1.5!
        Me.txtAgencyAddress.Width = 2.281667!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.CanGrow = false
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1666667!
        Me.txtAgencyPhone.Left = 5.708333!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.txtAgencyPhone.Top = 1.291667!
        Me.txtAgencyPhone.Width = 2.281667!
        '
        'txtAgency
        '
        Me.txtAgency.CanGrow = false
        Me.txtAgency.DataField = "AgencyName"
        Me.txtAgency.Height = 0.1666667!
        Me.txtAgency.Left = 5.708333!
        Me.txtAgency.Name = "txtAgency"
        Me.txtAgency.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAgency.Tag = ""
        Me.txtAgency.Text = "AgencyName"
        Me.txtAgency.Top = 1.083333!
        Me.txtAgency.Width = 2.281667!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.CanGrow = false
        Me.txtSpecialist.DataField = "SpecialistName"
        Me.txtSpecialist.Height = 0.1666667!
        Me.txtSpecialist.Left = 5.708333!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "SpecialistName"
        Me.txtSpecialist.Top = 0.6666667!
        Me.txtSpecialist.Width = 2.281667!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.CanGrow = false
        Me.txtFamilyID.DataField = "CaseNumber"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 5.708333!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "CaseNumber"
        Me.txtFamilyID.Top = 0.4583333!
        Me.txtFamilyID.Width = 2.281667!
        '
        'txtPrimaryParentName
        '
        Me.txtPrimaryParentName.CanGrow = false
        Me.txtPrimaryParentName.DataField = "FamilyName"
        Me.txtPrimaryParentName.Height = 0.1666667!
        Me.txtPrimaryParentName.Left = 5.708333!
        Me.txtPrimaryParentName.Name = "txtPrimaryParentName"
        Me.txtPrimaryParentName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtPrimaryParentName.Tag = ""
        Me.txtPrimaryParentName.Text = "FamilyName"
        Me.txtPrimaryParentName.Top = 0.25!
        Me.txtPrimaryParentName.Width = 2.281667!
        '
        'txtNOADate
        '
        Me.txtNOADate.DataField = "NOADate"
        Me.txtNOADate.Height = 0.1666667!
        Me.txtNOADate.Left = 5.708333!
        Me.txtNOADate.Name = "txtNOADate"
        Me.txtNOADate.OutputFormat = resources.GetString("txtNOADate.OutputFormat")
        Me.txtNOADate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtNOADate.Tag = ""
        Me.txtNOADate.Text = "NOADate"
        Me.txtNOADate.Top = 0.04166667!
        Me.txtNOADate.Width = 2.281667!
        '
        'Label34
        '
        Me.Label34.Height = 0.2916667!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.04166667!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label34.Tag = ""
        Me.Label34.Text = "Hoy  _______________ su elegibilidad  para Servicios de Cuidado Infantil ha sido " & _ 
            "negada para:"
        Me.Label34.Top = 3.375!
        Me.Label34.Width = 3.75!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.291667!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Fecha:"
        Me.Label2.Top = 0.04166667!
        Me.Label2.Width = 1.333333!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 5.666667!
        Me.Line3.LineWeight = 0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.2083333!
        Me.Line3.Width = 2.333333!
        Me.Line3.X1 = 5.666667!
        Me.Line3.X2 = 8!
        Me.Line3.Y1 = 0.2083333!
        Me.Line3.Y2 = 0.2083333!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.291667!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Nombre del Caso:"
        Me.Label4.Top = 0.25!
        Me.Label4.Width = 1.333333!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 5.666667!
        Me.Line5.LineWeight = 0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.4166667!
        Me.Line5.Width = 2.333333!
        Me.Line5.X1 = 5.666667!
        Me.Line5.X2 = 8!
        Me.Line5.Y1 = 0.4166667!
        Me.Line5.Y2 = 0.4166667!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.291667!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Número del Caso:"
        Me.Label6.Top = 0.4583333!
        Me.Label6.Width = 1.333333!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 5.666667!
        Me.Line7.LineWeight = 0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.625!
        Me.Line7.Width = 2.333333!
        Me.Line7.X1 = 5.666667!
        Me.Line7.X2 = 8!
        Me.Line7.Y1 = 0.625!
        Me.Line7.Y2 = 0.625!
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.291667!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Nombre del Representante:"
        Me.Label8.Top = 0.6666667!
        Me.Label8.Width = 1.333333!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 5.666667!
        Me.Line9.LineWeight = 0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 0.8333333!
        Me.Line9.Width = 2.333333!
        Me.Line9.X1 = 5.666667!
        Me.Line9.X2 = 8!
        Me.Line9.Y1 = 0.8333333!
        Me.Line9.Y2 = 0.8333333!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.291667!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Firma del Representante:"
        Me.Label10.Top = 0.875!
        Me.Label10.Width = 1.333333!
        '
        'Line11
        '
        Me.Line11.Height = 0!
        Me.Line11.Left = 5.666667!
        Me.Line11.LineWeight = 0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 1.041667!
        Me.Line11.Width = 2.333333!
        Me.Line11.X1 = 5.666667!
        Me.Line11.X2 = 8!
        Me.Line11.Y1 = 1.041667!
        Me.Line11.Y2 = 1.041667!
        '
        'Label12
        '
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.291667!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Agencia:"
        Me.Label12.Top = 1.083333!
        Me.Label12.Width = 1.333333!
        '
        'Line13
        '
        Me.Line13.Height = 0!
        Me.Line13.Left = 5.666667!
        Me.Line13.LineWeight = 0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 1.25!
        Me.Line13.Width = 2.333333!
        Me.Line13.X1 = 5.666667!
        Me.Line13.X2 = 8!
        Me.Line13.Y1 = 1.25!
        Me.Line13.Y2 = 1.25!
        '
        'Label14
        '
        Me.Label14.Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.291667!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Telefono:"
        Me.Label14.Top = 1.291667!
        Me.Label14.Width = 1.333333!
        '
        'Line15
        '
        Me.Line15.Height = 0!
        Me.Line15.Left = 5.666667!
        Me.Line15.LineWeight = 0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 1.458333!
        Me.Line15.Width = 2.333333!
        Me.Line15.X1 = 5.666667!
        Me.Line15.X2 = 8!
        Me.Line15.Y1 = 1.458333!
        Me.Line15.Y2 = 1.458333!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 4.291667!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Dirección:"
        Me.Label16.Top = 1.5!
        Me.Label16.Width = 1.333333!
        '
        'Line17
        '
        Me.Line17.Height = 0!
        Me.Line17.Left = 5.666667!
        Me.Line17.LineWeight = 0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 1.666667!
        Me.Line17.Width = 2.333333!
        Me.Line17.X1 = 5.666667!
        Me.Line17.X2 = 8!
        Me.Line17.Y1 = 1.666667!
        Me.Line17.Y2 = 1.666667!
        '
        'Label21
        '
        Me.Label21.Height = 0.6666667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 4.291667!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "¿Tiene Preguntas? Llame al representante de la Agencia que se mencion arriba. Ust" & _ 
            "ed también puede llamar si piensa que esta notificación está equivocada o contie" & _ 
            "ne algo equivocado."
        Me.Label21.Top = 2!
        Me.Label21.Width = 3.458333!
        '
        'Label22
        '
        Me.Label22.Height = 0.5!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.291667!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Audencia con el Estado: Si usted piensa que esta notificación está equivocada o no " & _ 
            "es justa, Usted puede pedir una audencia. El reverso de esta página le dirá cómo" & _ 
            "."
        Me.Label22.Top = 2.75!
        Me.Label22.Width = 3.458333!
        '
        'Label43
        '
        Me.Label43.Height = 0.625!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.04166667!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = resources.GetString("Label43.Text")
        Me.Label43.Top = 8.916667!
        Me.Label43.Width = 3.6875!
        '
        'Label51
        '
        Me.Label51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Height = 0.2083333!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0.04166667!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" & _ 
            " bold; text-align: center"
        Me.Label51.Tag = ""
        Me.Label51.Text = "NEGACIÓN DE SERVICIOS DE CUIDADO INFANTIL"
        Me.Label51.Top = 3.083333!
        Me.Label51.Width = 3.791667!
        '
        'Line53
        '
        Me.Line53.Height = 6.458334!
        Me.Line53.Left = 3.875!
        Me.Line53.LineWeight = 5!
        Me.Line53.Name = "Line53"
        Me.Line53.Tag = ""
        Me.Line53.Top = 3.083333!
        Me.Line53.Width = 0!
        Me.Line53.X1 = 3.875!
        Me.Line53.X2 = 3.875!
        Me.Line53.Y1 = 3.083333!
        Me.Line53.Y2 = 9.541667!
        '
        'txtAgencyCityStateZip
        '
        Me.txtAgencyCityStateZip.CanGrow = false
        Me.txtAgencyCityStateZip.DataField = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Height = 0.1666667!
        Me.txtAgencyCityStateZip.Left = 5.708333!
        Me.txtAgencyCityStateZip.Name = "txtAgencyCityStateZip"
        Me.txtAgencyCityStateZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAgencyCityStateZip.Tag = ""
        Me.txtAgencyCityStateZip.Text = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Top = 1.708333!
        Me.txtAgencyCityStateZip.Width = 2.281667!
        '
        'txtEffectiveDate
        '
        Me.txtEffectiveDate.DataField = "EffectiveDateDisplay"
        Me.txtEffectiveDate.Height = 0.1458333!
        Me.txtEffectiveDate.Left = 0.4166667!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.OutputFormat = resources.GetString("txtEffectiveDate.OutputFormat")
        Me.txtEffectiveDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _ 
            "-align: center"
        Me.txtEffectiveDate.Tag = ""
        Me.txtEffectiveDate.Text = "EffectiveDateDisplay"
        Me.txtEffectiveDate.Top = 3.333333!
        Me.txtEffectiveDate.Width = 0.7083333!
        '
        'Label244
        '
        Me.Label244.Height = 0.1666667!
        Me.Label244.HyperLink = Nothing
        Me.Label244.Left = 0.04166667!
        Me.Label244.Name = "Label244"
        Me.Label244.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label244.Tag = ""
        Me.Label244.Text = "HE AQUÍ LAS RAZONES"
        Me.Label244.Top = 4.916667!
        Me.Label244.Width = 3.75!
        '
        'Label266
        '
        Me.Label266.Height = 0.2083333!
        Me.Label266.HyperLink = Nothing
        Me.Label266.Left = 0.2083333!
        Me.Label266.Name = "Label266"
        Me.Label266.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label266.Tag = ""
        Me.Label266.Text = "Su(s) niño(s)"
        Me.Label266.Top = 3.708333!
        Me.Label266.Width = 0.9166667!
        '
        'Label271
        '
        Me.Label271.Height = 0.2916667!
        Me.Label271.HyperLink = Nothing
        Me.Label271.Left = 0.2083333!
        Me.Label271.Name = "Label271"
        Me.Label271.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label271.Tag = ""
        Me.Label271.Text = "Usted no está en la clase de trabajo o actividad aprovado(s) por el Departamento " & _ 
            "de Asistencia Social (Welfare)."
        Me.Label271.Top = 5.125!
        Me.Label271.Width = 3.541667!
        '
        'Label273
        '
        Me.Label273.Height = 0.1666667!
        Me.Label273.HyperLink = Nothing
        Me.Label273.Left = 0.2083333!
        Me.Label273.Name = "Label273"
        Me.Label273.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label273.Tag = ""
        Me.Label273.Text = "Usted no cooperó con el Programa de CalWORKs."
        Me.Label273.Top = 5.458333!
        Me.Label273.Width = 3.541667!
        '
        'Label275
        '
        Me.Label275.Height = 0.3333333!
        Me.Label275.HyperLink = Nothing
        Me.Label275.Left = 0.2083333!
        Me.Label275.Name = "Label275"
        Me.Label275.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label275.Tag = ""
        Me.Label275.Text = "lo cual se pasa de la edad para la cual estamos autorizados a pagar servicios. El " & _ 
            "niño no está desabilitado ni tampoco bajo la supervisión de la Corte."
        Me.Label275.Top = 5.833333!
        Me.Label275.Width = 3.541667!
        '
        'Label277
        '
        Me.Label277.Height = 0.1666667!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 0.2083333!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label277.Tag = ""
        Me.Label277.Text = "No nos ha presentadoprueba que demuestre que el niño"
        Me.Label277.Top = 6.208333!
        Me.Label277.Width = 3.541667!
        '
        'Label279
        '
        Me.Label279.Height = 0.2916667!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 0.2083333!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label279.Tag = ""
        Me.Label279.Text = "El Proveedor de Cuidado Infantil de su hijo es su padre/madre, el tutor legal o u" & _ 
            "n miembro de la Unidad de Ayuda de CalWORKs."
        Me.Label279.Top = 6.75!
        Me.Label279.Width = 3.541667!
        '
        'Label281
        '
        Me.Label281.Height = 0.2916667!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 0.2083333!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label281.Tag = ""
        Me.Label281.Text = "Exento de Licencia, se le ha negado, se le ha revocado o se le ha cerrado su caso" & _ 
            " de aplicación para Trustline."
        Me.Label281.Top = 7.25!
        Me.Label281.Width = 3.541667!
        '
        'Label283
        '
        Me.Label283.Height = 0.2916667!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 0.2083333!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label283.Tag = ""
        Me.Label283.Text = "Su Proveedor no completó/califico para la Certificación de Salud y Seguridad."
        Me.Label283.Top = 7.583333!
        Me.Label283.Width = 3.51!
        '
        'Label289
        '
        Me.Label289.Height = 0.1666667!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 0.2083333!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label289.Tag = ""
        Me.Label289.Text = "Usted no ha podido encontrar Servicios de Cuidado Infantil para su(s) niño(s):"
        Me.Label289.Top = 7.916667!
        Me.Label289.Width = 3.541667!
        '
        'Label291
        '
        Me.Label291.Height = 0.1666667!
        Me.Label291.HyperLink = Nothing
        Me.Label291.Left = 0.2083333!
        Me.Label291.Name = "Label291"
        Me.Label291.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label291.Tag = ""
        Me.Label291.Text = "Otro:"
        Me.Label291.Top = 8.291667!
        Me.Label291.Width = 0.3333333!
        '
        'Line10
        '
        Me.Line10.Height = 0!
        Me.Line10.Left = 2.7924!
        Me.Line10.LineWeight = 1!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 2.208!
        Me.Line10.Width = 0.2913001!
        Me.Line10.X1 = 3.0837!
        Me.Line10.X2 = 2.7924!
        Me.Line10.Y1 = 2.208!
        Me.Line10.Y2 = 2.208!
        '
        'Line4
        '
        Me.Line4.Height = 0.2333601!
        Me.Line4.Left = 3.084!
        Me.Line4.LineWeight = 1!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 2.208!
        Me.Line4.Width = 0!
        Me.Line4.X1 = 3.084!
        Me.Line4.X2 = 3.084!
        Me.Line4.Y1 = 2.208!
        Me.Line4.Y2 = 2.44136!
        '
        'Line6
        '
        Me.Line6.Height = 0.2082999!
        Me.Line6.Left = 3.0837!
        Me.Line6.LineWeight = 1!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 2.667!
        Me.Line6.Width = 0!
        Me.Line6.X1 = 3.0837!
        Me.Line6.X2 = 3.0837!
        Me.Line6.Y1 = 2.667!
        Me.Line6.Y2 = 2.8753!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 2.7924!
        Me.Line8.LineWeight = 1!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 2.875!
        Me.Line8.Width = 0.2913001!
        Me.Line8.X1 = 3.0837!
        Me.Line8.X2 = 2.7924!
        Me.Line8.Y1 = 2.875!
        Me.Line8.Y2 = 2.875!
        '
        'Line14
        '
        Me.Line14.Height = 0!
        Me.Line14.Left = 0.08339946!
        Me.Line14.LineWeight = 1!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 2.875!
        Me.Line14.Width = 0.2913005!
        Me.Line14.X1 = 0.3747!
        Me.Line14.X2 = 0.08339946!
        Me.Line14.Y1 = 2.875!
        Me.Line14.Y2 = 2.875!
        '
        'Line2
        '
        Me.Line2.Height = 0.2083001!
        Me.Line2.Left = 0.08370002!
        Me.Line2.LineWeight = 1!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 2.6667!
        Me.Line2.Width = 0!
        Me.Line2.X1 = 0.08370002!
        Me.Line2.X2 = 0.08370002!
        Me.Line2.Y1 = 2.6667!
        Me.Line2.Y2 = 2.875!
        '
        'Line1
        '
        Me.Line1.Height = 0.2333598!
        Me.Line1.Left = 0.08370002!
        Me.Line1.LineWeight = 1!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 2.2083!
        Me.Line1.Width = 0.0002999976!
        Me.Line1.X1 = 0.08400002!
        Me.Line1.X2 = 0.08370002!
        Me.Line1.Y1 = 2.2083!
        Me.Line1.Y2 = 2.44166!
        '
        'Line12
        '
        Me.Line12.Height = 0!
        Me.Line12.Left = 0.08439952!
        Me.Line12.LineWeight = 1!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 2.208!
        Me.Line12.Width = 0.2913005!
        Me.Line12.X1 = 0.3757!
        Me.Line12.X2 = 0.08439952!
        Me.Line12.Y1 = 2.208!
        Me.Line12.Y2 = 2.208!
        '
        'Label24
        '
        Me.Label24.Height = 0.2083!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.0417!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = "(DESTINARIO)"
        Me.Label24.Top = 1.8333!
        Me.Label24.Width = 1.1667!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = false
        Me.TextBox2.DataField = "FamilyName"
        Me.TextBox2.Height = 0.1667!
        Me.TextBox2.Left = 0.209!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _ 
            "align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "FamilyName"
        Me.TextBox2.Top = 2.25!
        Me.TextBox2.Width = 2.8333!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = false
        Me.TextBox3.DataField = "StreetAddress"
        Me.TextBox3.Height = 0.1667!
        Me.TextBox3.Left = 0.209!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _ 
            "align: left"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "StreetAddress"
        Me.TextBox3.Top = 2.4583!
        Me.TextBox3.Width = 2.8333!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = false
        Me.TextBox4.DataField = "CityStateZip"
        Me.TextBox4.Height = 0.1667!
        Me.TextBox4.Left = 0.209!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _ 
            "align: left"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "=([CityState]) & "" "" & (FormatField([ZipCode],""ZipCode""))"
        Me.TextBox4.Top = 2.6667!
        Me.TextBox4.Width = 2.8333!
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = false
        Me.TextBox5.DataField = "NOAText"
        Me.TextBox5.Height = 6.0625!
        Me.TextBox5.Left = 4.2083!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" & _ 
            " 1"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "=UCase([NOAText])"
        Me.TextBox5.Top = 3.3958!
        Me.TextBox5.Width = 3.5417!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "Children"
        Me.CheckBox11.Height = 0.1667!
        Me.CheckBox11.Left = 0.04!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = ""
        Me.CheckBox11.Top = 3.7292!
        Me.CheckBox11.Width = 0.1806!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "WelfareToWorkNotApproved"
        Me.CheckBox12.Height = 0.1667!
        Me.CheckBox12.Left = 0.0417!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = ""
        Me.CheckBox12.Top = 5.14!
        Me.CheckBox12.Width = 0.1806!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "NoCooperationCalWORKs"
        Me.CheckBox13.Height = 0.1667!
        Me.CheckBox13.Left = 0.0417!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = ""
        Me.CheckBox13.Top = 5.47!
        Me.CheckBox13.Width = 0.1806!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "OverAgeLimit"
        Me.CheckBox14.Height = 0.1667!
        Me.CheckBox14.Left = 0.0417!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = ""
        Me.CheckBox14.Top = 5.68!
        Me.CheckBox14.Width = 0.1806!
        '
        'CheckBox15
        '
        Me.CheckBox15.DataField = "NoSpecialNeeds"
        Me.CheckBox15.Height = 0.1667!
        Me.CheckBox15.Left = 0.0417!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = ""
        Me.CheckBox15.Top = 6.22!
        Me.CheckBox15.Width = 0.1806!
        '
        'CheckBox16
        '
        Me.CheckBox16.DataField = "ProviderIneligible"
        Me.CheckBox16.Height = 0.1667!
        Me.CheckBox16.Left = 0.0417!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = ""
        Me.CheckBox16.Top = 6.76!
        Me.CheckBox16.Width = 0.1806!
        '
        'CheckBox17
        '
        Me.CheckBox17.DataField = "TrustlineDenied"
        Me.CheckBox17.Height = 0.1667!
        Me.CheckBox17.Left = 0.042!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = ""
        Me.CheckBox17.Top = 7.083!
        Me.CheckBox17.Width = 0.1806!
        '
        'CheckBox18
        '
        Me.CheckBox18.DataField = "ProviderUncertified"
        Me.CheckBox18.Height = 0.1667!
        Me.CheckBox18.Left = 0.0417!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Style = ""
        Me.CheckBox18.Text = ""
        Me.CheckBox18.Top = 7.6!
        Me.CheckBox18.Width = 0.1806!
        '
        'CheckBox19
        '
        Me.CheckBox19.DataField = "UnableToLocateChildCare"
        Me.CheckBox19.Height = 0.1667!
        Me.CheckBox19.Left = 0.0417!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Style = ""
        Me.CheckBox19.Text = ""
        Me.CheckBox19.Top = 7.9375!
        Me.CheckBox19.Width = 0.1806!
        '
        'CheckBox20
        '
        Me.CheckBox20.DataField = "Other"
        Me.CheckBox20.Height = 0.1667!
        Me.CheckBox20.Left = 0.0417!
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Style = ""
        Me.CheckBox20.Text = ""
        Me.CheckBox20.Top = 8.3125!
        Me.CheckBox20.Width = 0.1806!
        '
        'Label1
        '
        Me.Label1.Height = 0.1667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.2083!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Su niño(a)"
        Me.Label1.Top = 5.6667!
        Me.Label1.Width = 0.5833!
        '
        'Label3
        '
        Me.Label3.Height = 0.1667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.25!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "tiene"
        Me.Label3.Top = 5.6667!
        Me.Label3.Width = 0.3333!
        '
        'Label5
        '
        Me.Label5.Height = 0.1667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.8333!
        Me.Label5.MultiLine = false
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "o más de edad,"
        Me.Label5.Top = 5.6667!
        Me.Label5.Width = 0.9167!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "OverAgeLimitChildAge"
        Me.TextBox7.Height = 0.1667!
        Me.TextBox7.Left = 2.5833!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _ 
            "pt; font-weight: normal; text-align: left"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "OverAgeLimitChildAge"
        Me.TextBox7.Top = 5.6667!
        Me.TextBox7.Width = 0.25!
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = false
        Me.TextBox8.DataField = "OverAgeLimitChildName"
        Me.TextBox8.Height = 0.1667!
        Me.TextBox8.Left = 0.2083!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _ 
            ".25pt; font-weight: normal; text-align: left"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "OverAgeLimitChildName"
        Me.TextBox8.Top = 6.375!
        Me.TextBox8.Width = 1.333!
        '
        'Label11
        '
        Me.Label11.Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 1.5417!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = ", ha quien se le presta ayuda, tiene"
        Me.Label11.Top = 6.375!
        Me.Label11.Width = 2.2083!
        '
        'Label25
        '
        Me.Label25.Height = 0.1666667!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.2083!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "una condición fisica o mental que requieran cuidado especial."
        Me.Label25.Top = 6.5417!
        Me.Label25.Width = 3.517!
        '
        'Label26
        '
        Me.Label26.Height = 0.1666667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.2118!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Al Sr./Sra."
        Me.Label26.Top = 7.0833!
        Me.Label26.Width = 0.5417!
        '
        'Label28
        '
        Me.Label28.Height = 0.1666667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 2.0833!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _ 
            "text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Proveedor de Cuidado Infantil"
        Me.Label28.Top = 7.0833!
        Me.Label28.Width = 1.6667!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "TrustlineDeniedProviderName"
        Me.TextBox9.Height = 0.1667!
        Me.TextBox9.Left = 0.75!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _ 
            ".25pt; font-weight: normal; text-align: left"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "TrustlineDeniedProviderName"
        Me.TextBox9.Top = 7.0833!
        Me.TextBox9.Width = 1.2917!
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = false
        Me.TextBox10.DataField = "UnableToLocateChildCareChildName"
        Me.TextBox10.Height = 0.1667!
        Me.TextBox10.Left = 0.2083!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _ 
            ".25pt; font-weight: normal; text-align: left"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "UnableToLocateChildCareChildName"
        Me.TextBox10.Top = 8.0833!
        Me.TextBox10.Width = 3.5417!
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = false
        Me.TextBox11.DataField = "OtherDescription"
        Me.TextBox11.Height = 0.5833!
        Me.TextBox11.Left = 0.5417!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _ 
            ".25pt; font-weight: normal; text-align: left; text-decoration: underline"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "OtherDescription"
        Me.TextBox11.Top = 8.2917!
        Me.TextBox11.Width = 3.2083!
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 5.667!
        Me.Line16.LineWeight = 0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 1.875!
        Me.Line16.Width = 2.333!
        Me.Line16.X1 = 5.667!
        Me.Line16.X2 = 8!
        Me.Line16.Y1 = 1.875!
        Me.Line16.Y2 = 1.875!
        '
        'Line20
        '
        Me.Line20.Height = 0!
        Me.Line20.Left = 0.7950001!
        Me.Line20.LineWeight = 1!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 5.847!
        Me.Line20.Width = 1.291!
        Me.Line20.X1 = 0.7950001!
        Me.Line20.X2 = 2.086!
        Me.Line20.Y1 = 5.847!
        Me.Line20.Y2 = 5.847!
        '
        'Line21
        '
        Me.Line21.Height = 0!
        Me.Line21.Left = 2.593!
        Me.Line21.LineWeight = 1!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 5.847!
        Me.Line21.Width = 0.25!
        Me.Line21.X1 = 2.593!
        Me.Line21.X2 = 2.843!
        Me.Line21.Y1 = 5.847!
        Me.Line21.Y2 = 5.847!
        '
        'Line18
        '
        Me.Line18.Height = 0!
        Me.Line18.Left = 0.223!
        Me.Line18.LineWeight = 1!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 6.542002!
        Me.Line18.Width = 1.321!
        Me.Line18.X1 = 0.223!
        Me.Line18.X2 = 1.544!
        Me.Line18.Y1 = 6.542002!
        Me.Line18.Y2 = 6.542002!
        '
        'Line19
        '
        Me.Line19.Height = 0!
        Me.Line19.Left = 0.728!
        Me.Line19.LineWeight = 1!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 7.251!
        Me.Line19.Width = 1.288!
        Me.Line19.X1 = 0.728!
        Me.Line19.X2 = 2.016!
        Me.Line19.Y1 = 7.251!
        Me.Line19.Y2 = 7.251!
        '
        'Line22
        '
        Me.Line22.Height = 0!
        Me.Line22.Left = 0.223!
        Me.Line22.LineWeight = 1!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 8.224!
        Me.Line22.Width = 3.528!
        Me.Line22.X1 = 0.223!
        Me.Line22.X2 = 3.751!
        Me.Line22.Y1 = 8.224!
        Me.Line22.Y2 = 8.224!
        '
        'SubReport1
        '
        Me.SubReport1.CloseBorder = false
        Me.SubReport1.Height = 1.104!
        Me.SubReport1.Left = 1!
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.Report = Nothing
        Me.SubReport1.ReportName = "SubReportChildren"
        Me.SubReport1.Top = 3.708!
        Me.SubReport1.Width = 2.802!
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0!
        Me.PageFooter1.Name = "PageFooter1"
        Me.PageFooter1.Visible = false
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Visible = false
        '
        'GroupFooter1
        '
        Me.GroupFooter1.CanGrow = false
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label55, Me.Label48, Me.Label45, Me.Label109, Me.Label50, Me.Label7, Me.Label304, Me.Box11, Me.Label305, Me.Label306, Me.Label307, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label308, Me.Label310, Me.Label27, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label311, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label40, Me.Label41, Me.Label42, Me.Label312, Me.Label313, Me.Label49, Me.Label52, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label72, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Label78, Me.Label79, Me.Label82, Me.Line83, Me.Label85, Me.Label87, Me.Label89, Me.Label91, Me.Line92, Me.Label93, Me.Line94, Me.Line95, Me.Line96, Me.Line97, Me.Line98, Me.Label102, Me.Label104, Me.Label105, Me.Line106, Me.Line107, Me.Label110, Me.Line111, Me.Line112, Me.Line113, Me.Line114, Me.Line115, Me.Line116, Me.Line117, Me.Line118, Me.Line119, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.Label126, Me.Label127, Me.Label128, Me.Label131, Me.Label132, Me.Line133, Me.Line134, Me.Line135, Me.Line136, Me.Label137, Me.Label138, Me.Label139, Me.Label140, Me.Label141, Me.Line142, Me.txtHearingAddress1, Me.txtHearingAddress2, Me.txtHearingCityStateZipCode, Me.txtLocalLegalAidAddress1, Me.txtLocalLegalAidAddress, Me.txtLocalLegalAidCityStateZipCode, Me.Label314, Me.Label9, Me.Label315, Me.Label316, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox9, Me.CheckBox10})
        Me.GroupFooter1.Height = 10.16667!
        Me.GroupFooter1.KeepTogether = true
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'Label55
        '
        Me.Label55.Height = 0.9166667!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label55.Tag = ""
        Me.Label55.Text = resources.GetString("Label55.Text")
        Me.Label55.Top = 9.083333!
        Me.Label55.Width = 4.125!
        '
        'Label48
        '
        Me.Label48.Height = 0.75!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label48.Tag = ""
        Me.Label48.Text = resources.GetString("Label48.Text")
        Me.Label48.Top = 8.083333!
        Me.Label48.Width = 3.916667!
        '
        'Label45
        '
        Me.Label45.Height = 0.5!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 0!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label45.Tag = ""
        Me.Label45.Text = resources.GetString("Label45.Text")
        Me.Label45.Top = 7.583333!
        Me.Label45.Width = 4.166667!
        '
        'Label109
        '
        Me.Label109.Height = 0.125!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 4.291667!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label109.Tag = ""
        Me.Label109.Text = "NOMBRE DE LA PERSONA A  A QUIEN LE NEGARON, CAMBIARON O PARRON LOS BENEFICIOS"
        Me.Label109.Top = 6.875!
        Me.Label109.Width = 3.698333!
        '
        'Label50
        '
        Me.Label50.Height = 0.25!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label50.Tag = ""
        Me.Label50.Text = "                                       La oficina de bienestar le dará información cu" & _ 
            "ando usted la pida."
        Me.Label50.Top = 8.833333!
        Me.Label50.Width = 3.916667!
        '
        'Label7
        '
        Me.Label7.Height = 0.75!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.04166668!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.Top = 0.2916667!
        Me.Label7.Width = 4.083333!
        '
        'Label304
        '
        Me.Label304.Height = 0.25!
        Me.Label304.HyperLink = Nothing
        Me.Label304.Left = 0.04166668!
        Me.Label304.Name = "Label304"
        Me.Label304.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label304.Tag = ""
        Me.Label304.Text = "SU DERECHO A UNA AUDIENCIA"
        Me.Label304.Top = 0.04166668!
        Me.Label304.Width = 4.083333!
        '
        'Box11
        '
        Me.Box11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Height = 1.083333!
        Me.Box11.Left = 0!
        Me.Box11.Name = "Box11"
        Me.Box11.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box11.Tag = ""
        Me.Box11.Top = 0!
        Me.Box11.Width = 4.166667!
        '
        'Label305
        '
        Me.Label305.Height = 0.4583333!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 0!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label305.Tag = ""
        Me.Label305.Text = resources.GetString("Label305.Text")
        Me.Label305.Top = 1.208333!
        Me.Label305.Width = 4.166667!
        '
        'Label306
        '
        Me.Label306.Height = 0.2916667!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 0.1666667!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label306.Tag = ""
        Me.Label306.Text = "Su asistencia monetaria/Medi-Cal no cambiará mientras espera a que se lleve a cab" & _ 
            "o la audiencia."
        Me.Label306.Top = 1.666667!
        Me.Label306.Width = 3.5!
        '
        'Label307
        '
        Me.Label307.Height = 0.2916667!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 0.1666667!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label307.Tag = ""
        Me.Label307.Text = "Es posible que sus servicios de cuidado de niños no cambien mientras espera a que " & _ 
            "se lleve a cabo la audiencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label307.Top = 1.958333!
        Me.Label307.Width = 3.5!
        '
        'Label17
        '
        Me.Label17.Height = 0.4583333!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.1666667!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Sus estampillas para comida no cambiarán mientras espera a que se lleve a cabo la " & _ 
            "audiencia o hasta el final de su período de certificación, lo que ocurra antes." & _ 
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label17.Top = 2.25!
        Me.Label17.Width = 3.5!
        '
        'Label18
        '
        Me.Label18.Height = 0.2916667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label18.Tag = ""
        Me.Label18.Text = "*"
        Me.Label18.Top = 1.666667!
        Me.Label18.Width = 0.1666667!
        '
        'Label19
        '
        Me.Label19.Height = 0.2916667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label19.Tag = ""
        Me.Label19.Text = "*"
        Me.Label19.Top = 1.958333!
        Me.Label19.Width = 0.1666667!
        '
        'Label20
        '
        Me.Label20.Height = 0.4583333!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label20.Tag = ""
        Me.Label20.Text = "*"
        Me.Label20.Top = 2.25!
        Me.Label20.Width = 0.1666667!
        '
        'Label308
        '
        Me.Label308.Height = 0.75!
        Me.Label308.HyperLink = Nothing
        Me.Label308.Left = 0!
        Me.Label308.Name = "Label308"
        Me.Label308.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label308.Tag = ""
        Me.Label308.Text = resources.GetString("Label308.Text")
        Me.Label308.Top = 2.833333!
        Me.Label308.Width = 4!
        '
        'Label310
        '
        Me.Label310.Height = 0.1666667!
        Me.Label310.HyperLink = Nothing
        Me.Label310.Left = 0.2083333!
        Me.Label310.Name = "Label310"
        Me.Label310.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label310.Tag = ""
        Me.Label310.Text = "Asist. monetaria"
        Me.Label310.Top = 3.625!
        Me.Label310.Width = 1!
        '
        'Label27
        '
        Me.Label27.Height = 0.1666667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 1.458333!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Estamp. para comida"
        Me.Label27.Top = 3.625!
        Me.Label27.Width = 1.291667!
        '
        'Label29
        '
        Me.Label29.Height = 0.1666667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 3.042!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Cuidado de niños"
        Me.Label29.Top = 3.63!
        Me.Label29.Width = 1.083333!
        '
        'Label30
        '
        Me.Label30.Height = 0.1666667!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Mientras que espera la decisión de una audiencia relacionada a:"
        Me.Label30.Top = 3.916667!
        Me.Label30.Width = 4.166667!
        '
        'Label31
        '
        Me.Label31.Height = 0.1666667!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoration" & _ 
            ": underline"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Programa para la Transición de la Asistencia Pública al Trabajo"
        Me.Label31.Top = 4.083333!
        Me.Label31.Width = 4.166667!
        '
        'Label32
        '
        Me.Label32.Height = 0.1666667!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label32.Tag = ""
        Me.Label32.Text = "No tiene que participar en las actividades."
        Me.Label32.Top = 4.458333!
        Me.Label32.Width = 4!
        '
        'Label33
        '
        Me.Label33.Height = 0.2916667!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.1666667!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Para recibir esos servicios de apoyo, tiene que participar en la actvidad en que e" & _ 
            "l condado le pidió que participara." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label33.Top = 5.5!
        Me.Label33.Width = 3.791667!
        '
        'Label311
        '
        Me.Label311.Height = 0.4583333!
        Me.Label311.HyperLink = Nothing
        Me.Label311.Left = 0.1666667!
        Me.Label311.Name = "Label311"
        Me.Label311.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label311.Tag = ""
        Me.Label311.Text = resources.GetString("Label311.Text")
        Me.Label311.Top = 5.791667!
        Me.Label311.Width = 3.791667!
        '
        'Label35
        '
        Me.Label35.Height = 0.2916667!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label35.Tag = ""
        Me.Label35.Text = "*"
        Me.Label35.Top = 5.5!
        Me.Label35.Width = 0.1666667!
        '
        'Label36
        '
        Me.Label36.Height = 0.4583333!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label36.Tag = ""
        Me.Label36.Text = "*"
        Me.Label36.Top = 5.791667!
        Me.Label36.Width = 0.1666667!
        '
        'Label37
        '
        Me.Label37.Height = 0.3333333!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoration" & _ 
            ": underline"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Cal-Learn (un programa de California para la educación de los" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "padres adolescentes que reciben asi" & _ 
            "stencia monetaria):"
        Me.Label37.Top = 6.333333!
        Me.Label37.Width = 4.166667!
        '
        'Label38
        '
        Me.Label38.Height = 0.2916667!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.1666667!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label38.Tag = ""
        Me.Label38.Text = "No puede participar en el Programa de Cal-Learn si le dijimos que no le podemos a" & _ 
            "sistir."
        Me.Label38.Top = 6.666667!
        Me.Label38.Width = 3.583333!
        '
        'Label39
        '
        Me.Label39.Height = 0.2916667!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.1666667!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Solamente pagaremos los servicios de apoyo de Cal-Learn si se trata de una activid" & _ 
            "ad aprobada."
        Me.Label39.Top = 6.958333!
        Me.Label39.Width = 3.583333!
        '
        'Label40
        '
        Me.Label40.Height = 0.2916667!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label40.Tag = ""
        Me.Label40.Text = "*"
        Me.Label40.Top = 6.666667!
        Me.Label40.Width = 0.1666667!
        '
        'Label41
        '
        Me.Label41.Height = 0.2916667!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label41.Tag = ""
        Me.Label41.Text = "*"
        Me.Label41.Top = 6.958333!
        Me.Label41.Width = 0.1666667!
        '
        'Label42
        '
        Me.Label42.Height = 0.1666667!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label42.Tag = ""
        Me.Label42.Text = "OTRA INFORMACION"
        Me.Label42.Top = 7.375!
        Me.Label42.Width = 4.166667!
        '
        'Label312
        '
        Me.Label312.Height = 0.1666667!
        Me.Label312.HyperLink = Nothing
        Me.Label312.Left = 0!
        Me.Label312.Name = "Label312"
        Me.Label312.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label312.Tag = ""
        Me.Label312.Text = "Miembros de planes de cuidado médico administrado de Medi-Cal:"
        Me.Label312.Top = 7.583333!
        Me.Label312.Width = 3.208333!
        '
        'Label313
        '
        Me.Label313.Height = 0.125!
        Me.Label313.HyperLink = Nothing
        Me.Label313.Left = 0!
        Me.Label313.Name = "Label313"
        Me.Label313.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label313.Tag = ""
        Me.Label313.Text = "Mantenimiento de niños y/o en relación al cuidado de la salud:"
        Me.Label313.Top = 8.083333!
        Me.Label313.Width = 3.041667!
        '
        'Label49
        '
        Me.Label49.Height = 0.125!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label49.Tag = ""
        Me.Label49.Text = "Planificación familiar:"
        Me.Label49.Top = 8.833333!
        Me.Label49.Width = 1.083333!
        '
        'Label52
        '
        Me.Label52.Height = 0.125!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 0!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label52.Tag = ""
        Me.Label52.Text = "Expediente de audiencia:"
        Me.Label52.Top = 9.083333!
        Me.Label52.Width = 1.25!
        '
        'Label59
        '
        Me.Label59.Height = 0.2916667!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label59.Tag = ""
        Me.Label59.Text = "Es posible que reciba pagos en relación al cuidado de niños para trabajar y parti" & _ 
            "cipar en actividades aprobadas por el condado antes de esta notificación."
        Me.Label59.Top = 4.625!
        Me.Label59.Width = 4!
        '
        'Label60
        '
        Me.Label60.Height = 0.2916667!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label60.Tag = ""
        Me.Label60.Text = "Si le dijimos que los pagos para sus otros servicios de apoyo pararían, no recibirá" & _ 
            " más pagos, aunque participe en la actividad."
        Me.Label60.Top = 4.916667!
        Me.Label60.Width = 4!
        '
        'Label61
        '
        Me.Label61.Height = 0.2916667!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label61.Tag = ""
        Me.Label61.Text = "Si le dijimos que pagaríamos sus otros servicios de apoyo, se le pagarán de acuerdo" & _ 
            " a la cantidad y de la manera que le indicamos en esta notificación."
        Me.Label61.Top = 5.208333!
        Me.Label61.Width = 4!
        '
        'Label62
        '
        Me.Label62.Height = 0.25!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 4.25!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label62.Tag = ""
        Me.Label62.Text = "PARA SOLICITAR UNA AUDIENCIA:"
        Me.Label62.Top = 0.04166668!
        Me.Label62.Width = 3.74!
        '
        'Label63
        '
        Me.Label63.Height = 0.1666667!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 4.416667!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label63.Tag = ""
        Me.Label63.Text = "Complete esta página."
        Me.Label63.Top = 0.3333333!
        Me.Label63.Width = 3.573333!
        '
        'Label66
        '
        Me.Label66.Height = 0.2916667!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 4.416667!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label66.Tag = ""
        Me.Label66.Text = "Haga una copia de ambos lados de esta hoja para sus expedientes.  Si la pide, su " & _ 
            "trabajador le dará una copia de esta hoja."
        Me.Label66.Top = 0.5!
        Me.Label66.Width = 3.583333!
        '
        'Label67
        '
        Me.Label67.Height = 0.1666667!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 4.416667!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label67.Tag = ""
        Me.Label67.Text = "Envíe o lleve esta hoja a:"
        Me.Label67.Top = 0.7916667!
        Me.Label67.Width = 3.583333!
        '
        'Label68
        '
        Me.Label68.Height = 0.5833333!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 4.416667!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label68.Tag = ""
        Me.Label68.Text = "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Llame gratuitamente al: 1-800-952-5253. Las personas sordas/con problemas del habla que" & _ 
            " usan TDD* pueden llamar al 1-800-952-8349."
        Me.Label68.Top = 1.541667!
        Me.Label68.Width = 3.583333!
        '
        'Label69
        '
        Me.Label69.Height = 0.8333333!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 4.25!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label69.Tag = ""
        Me.Label69.Text = resources.GetString("Label69.Text")
        Me.Label69.Top = 2.125!
        Me.Label69.Width = 3.75!
        '
        'Label72
        '
        Me.Label72.Height = 0.2916667!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 4.25!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label72.Tag = ""
        Me.Label72.Text = "Si no quiere ir a la audiencia solo, puede llevar a un amigo o a otra persona con" & _ 
            " usted."
        Me.Label72.Top = 3.541667!
        Me.Label72.Width = 3.75!
        '
        'Label73
        '
        Me.Label73.Height = 0.1666667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 4.25!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label73.Tag = ""
        Me.Label73.Text = "*"
        Me.Label73.Top = 0.3333333!
        Me.Label73.Width = 0.1666667!
        '
        'Label74
        '
        Me.Label74.Height = 0.2916667!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 4.25!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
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
        Me.Label75.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label75.Tag = ""
        Me.Label75.Text = "*"
        Me.Label75.Top = 0.7916667!
        Me.Label75.Width = 0.1666667!
        '
        'Label76
        '
        Me.Label76.Height = 0.4166667!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 4.25!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label76.Tag = ""
        Me.Label76.Text = "*"
        Me.Label76.Top = 1.708333!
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
        Me.Label78.Text = "PETICION PARA UNA AUDIENCIA"
        Me.Label78.Top = 3.875!
        Me.Label78.Width = 3.75!
        '
        'Label79
        '
        Me.Label79.Height = 0.2916667!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 4.25!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label79.Tag = ""
        Me.Label79.Text = "Deseo solicitar una audiencia a causa de una acción tomada por el Departamento de " & _ 
            "Bienestar Público del Condado de"
        Me.Label79.Top = 4.083333!
        Me.Label79.Width = 3.25!
        '
        'Label82
        '
        Me.Label82.Height = 0.1666667!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 6.958333!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label82.Tag = ""
        Me.Label82.Text = "acerca de mi(s):"
        Me.Label82.Top = 4.375!
        Me.Label82.Width = 1.041667!
        '
        'Line83
        '
        Me.Line83.Height = 0!
        Me.Line83.Left = 4.25!
        Me.Line83.LineWeight = 0!
        Me.Line83.Name = "Line83"
        Me.Line83.Tag = ""
        Me.Line83.Top = 4.541667!
        Me.Line83.Width = 2.625!
        Me.Line83.X1 = 4.25!
        Me.Line83.X2 = 6.875!
        Me.Line83.Y1 = 4.541667!
        Me.Line83.Y2 = 4.541667!
        '
        'Label85
        '
        Me.Label85.Height = 0.1666667!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 4.416667!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label85.Tag = ""
        Me.Label85.Text = "Asistencia monetaria"
        Me.Label85.Top = 4.583333!
        Me.Label85.Width = 1.25!
        '
        'Label87
        '
        Me.Label87.Height = 0.1666667!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 5.916667!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label87.Tag = ""
        Me.Label87.Text = "Estamp. para comida"
        Me.Label87.Top = 4.583333!
        Me.Label87.Width = 1.291667!
        '
        'Label89
        '
        Me.Label89.Height = 0.1666667!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 7.458333!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label89.Tag = ""
        Me.Label89.Text = "Medi-Cal"
        Me.Label89.Top = 4.583333!
        Me.Label89.Width = 0.541667!
        '
        'Label91
        '
        Me.Label91.Height = 0.1666667!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 4.416667!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label91.Tag = ""
        Me.Label91.Text = "Otro (anote)"
        Me.Label91.Top = 4.791667!
        Me.Label91.Width = 0.7083333!
        '
        'Line92
        '
        Me.Line92.Height = 0!
        Me.Line92.Left = 5.166667!
        Me.Line92.LineWeight = 0!
        Me.Line92.Name = "Line92"
        Me.Line92.Tag = ""
        Me.Line92.Top = 4.958333!
        Me.Line92.Width = 2.833333!
        Me.Line92.X1 = 5.166667!
        Me.Line92.X2 = 8!
        Me.Line92.Y1 = 4.958333!
        Me.Line92.Y2 = 4.958333!
        '
        'Label93
        '
        Me.Label93.Height = 0.1666667!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 4.25!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label93.Tag = ""
        Me.Label93.Text = "La rázon es la siguiente:"
        Me.Label93.Top = 5!
        Me.Label93.Width = 1.5!
        '
        'Line94
        '
        Me.Line94.Height = 0!
        Me.Line94.Left = 5.791667!
        Me.Line94.LineWeight = 0!
        Me.Line94.Name = "Line94"
        Me.Line94.Tag = ""
        Me.Line94.Top = 5.166667!
        Me.Line94.Width = 2.208333!
        Me.Line94.X1 = 5.791667!
        Me.Line94.X2 = 8!
        Me.Line94.Y1 = 5.166667!
        Me.Line94.Y2 = 5.166667!
        '
        'Line95
        '
        Me.Line95.Height = 0!
        Me.Line95.Left = 4.25!
        Me.Line95.LineWeight = 0!
        Me.Line95.Name = "Line95"
        Me.Line95.Tag = ""
        Me.Line95.Top = 5.375!
        Me.Line95.Width = 3.75!
        Me.Line95.X1 = 4.25!
        Me.Line95.X2 = 8!
        Me.Line95.Y1 = 5.375!
        Me.Line95.Y2 = 5.375!
        '
        'Line96
        '
        Me.Line96.Height = 0!
        Me.Line96.Left = 4.25!
        Me.Line96.LineWeight = 0!
        Me.Line96.Name = "Line96"
        Me.Line96.Tag = ""
        Me.Line96.Top = 5.583333!
        Me.Line96.Width = 3.75!
        Me.Line96.X1 = 4.25!
        Me.Line96.X2 = 8!
        Me.Line96.Y1 = 5.583333!
        Me.Line96.Y2 = 5.583333!
        '
        'Line97
        '
        Me.Line97.Height = 0!
        Me.Line97.Left = 4.25!
        Me.Line97.LineWeight = 0!
        Me.Line97.Name = "Line97"
        Me.Line97.Tag = ""
        Me.Line97.Top = 5.791667!
        Me.Line97.Width = 3.75!
        Me.Line97.X1 = 4.25!
        Me.Line97.X2 = 8!
        Me.Line97.Y1 = 5.791667!
        Me.Line97.Y2 = 5.791667!
        '
        'Line98
        '
        Me.Line98.Height = 0!
        Me.Line98.Left = 4.25!
        Me.Line98.LineWeight = 0!
        Me.Line98.Name = "Line98"
        Me.Line98.Tag = ""
        Me.Line98.Top = 6!
        Me.Line98.Width = 3.75!
        Me.Line98.X1 = 4.25!
        Me.Line98.X2 = 8!
        Me.Line98.Y1 = 6!
        Me.Line98.Y2 = 6!
        '
        'Label102
        '
        Me.Label102.Height = 0.1666667!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 4.416667!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label102.Tag = ""
        Me.Label102.Text = "Si necesita más espacio, marque aquí y adjunte otra hoja."
        Me.Label102.Top = 6.041667!
        Me.Label102.Width = 3.583333!
        '
        'Label104
        '
        Me.Label104.Height = 0.4583333!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 4.416667!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label104.Tag = ""
        Me.Label104.Text = "Necesito que el estado me proporcione un intérprete gratuitamente. (Un familiar o " & _ 
            "un amigo no puede actuar como intérprete de usted en la audiencia.)"
        Me.Label104.Top = 6.208333!
        Me.Label104.Width = 3.583333!
        '
        'Label105
        '
        Me.Label105.Height = 0.1666667!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 4.416667!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label105.Tag = ""
        Me.Label105.Text = "Mi idioma o dialecto es el:"
        Me.Label105.Top = 6.666667!
        Me.Label105.Width = 1.333333!
        '
        'Line106
        '
        Me.Line106.Height = 0!
        Me.Line106.Left = 5.791667!
        Me.Line106.LineWeight = 0!
        Me.Line106.Name = "Line106"
        Me.Line106.Tag = ""
        Me.Line106.Top = 6.833333!
        Me.Line106.Width = 2.208333!
        Me.Line106.X1 = 5.791667!
        Me.Line106.X2 = 8!
        Me.Line106.Y1 = 6.833333!
        Me.Line106.Y2 = 6.833333!
        '
        'Line107
        '
        Me.Line107.Height = 0!
        Me.Line107.Left = 4.25!
        Me.Line107.LineWeight = 0!
        Me.Line107.Name = "Line107"
        Me.Line107.Tag = ""
        Me.Line107.Top = 6.875!
        Me.Line107.Width = 3.75!
        Me.Line107.X1 = 4.25!
        Me.Line107.X2 = 8!
        Me.Line107.Y1 = 6.875!
        Me.Line107.Y2 = 6.875!
        '
        'Label110
        '
        Me.Label110.Height = 0.125!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 4.291667!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label110.Tag = ""
        Me.Label110.Text = "FECHA DE NACIMIENTO"
        Me.Label110.Top = 7.125!
        Me.Label110.Width = 2.416667!
        '
        'Line111
        '
        Me.Line111.Height = 0!
        Me.Line111.Left = 4.25!
        Me.Line111.LineWeight = 0!
        Me.Line111.Name = "Line111"
        Me.Line111.Tag = ""
        Me.Line111.Top = 7.125!
        Me.Line111.Width = 3.75!
        Me.Line111.X1 = 4.25!
        Me.Line111.X2 = 8!
        Me.Line111.Y1 = 7.125!
        Me.Line111.Y2 = 7.125!
        '
        'Line112
        '
        Me.Line112.Height = 0.25!
        Me.Line112.Left = 6.875!
        Me.Line112.LineWeight = 0!
        Me.Line112.Name = "Line112"
        Me.Line112.Tag = ""
        Me.Line112.Top = 7.125!
        Me.Line112.Width = 0!
        Me.Line112.X1 = 6.875!
        Me.Line112.X2 = 6.875!
        Me.Line112.Y1 = 7.125!
        Me.Line112.Y2 = 7.375!
        '
        'Line113
        '
        Me.Line113.Height = 0!
        Me.Line113.Left = 4.25!
        Me.Line113.LineWeight = 0!
        Me.Line113.Name = "Line113"
        Me.Line113.Tag = ""
        Me.Line113.Top = 7.375!
        Me.Line113.Width = 3.75!
        Me.Line113.X1 = 4.25!
        Me.Line113.X2 = 8!
        Me.Line113.Y1 = 7.375!
        Me.Line113.Y2 = 7.375!
        '
        'Line114
        '
        Me.Line114.Height = 0!
        Me.Line114.Left = 4.25!
        Me.Line114.LineWeight = 0!
        Me.Line114.Name = "Line114"
        Me.Line114.Tag = ""
        Me.Line114.Top = 7.625!
        Me.Line114.Width = 3.75!
        Me.Line114.X1 = 4.25!
        Me.Line114.X2 = 8!
        Me.Line114.Y1 = 7.625!
        Me.Line114.Y2 = 7.625!
        '
        'Line115
        '
        Me.Line115.Height = 0!
        Me.Line115.Left = 4.25!
        Me.Line115.LineWeight = 0!
        Me.Line115.Name = "Line115"
        Me.Line115.Tag = ""
        Me.Line115.Top = 7.875!
        Me.Line115.Width = 3.75!
        Me.Line115.X1 = 4.25!
        Me.Line115.X2 = 8!
        Me.Line115.Y1 = 7.875!
        Me.Line115.Y2 = 7.875!
        '
        'Line116
        '
        Me.Line116.Height = 0!
        Me.Line116.Left = 4.25!
        Me.Line116.LineWeight = 0!
        Me.Line116.Name = "Line116"
        Me.Line116.Tag = ""
        Me.Line116.Top = 8.125!
        Me.Line116.Width = 3.75!
        Me.Line116.X1 = 4.25!
        Me.Line116.X2 = 8!
        Me.Line116.Y1 = 8.125!
        Me.Line116.Y2 = 8.125!
        '
        'Line117
        '
        Me.Line117.Height = 0!
        Me.Line117.Left = 4.25!
        Me.Line117.LineWeight = 0!
        Me.Line117.Name = "Line117"
        Me.Line117.Tag = ""
        Me.Line117.Top = 8.375!
        Me.Line117.Width = 3.75!
        Me.Line117.X1 = 4.25!
        Me.Line117.X2 = 8!
        Me.Line117.Y1 = 8.375!
        Me.Line117.Y2 = 8.375!
        '
        'Line118
        '
        Me.Line118.Height = 0.25!
        Me.Line118.Left = 6.875!
        Me.Line118.LineWeight = 0!
        Me.Line118.Name = "Line118"
        Me.Line118.Tag = ""
        Me.Line118.Top = 8.125!
        Me.Line118.Width = 0!
        Me.Line118.X1 = 6.875!
        Me.Line118.X2 = 6.875!
        Me.Line118.Y1 = 8.125!
        Me.Line118.Y2 = 8.375!
        '
        'Line119
        '
        Me.Line119.Height = 0.25!
        Me.Line119.Left = 6.875!
        Me.Line119.LineWeight = 0!
        Me.Line119.Name = "Line119"
        Me.Line119.Tag = ""
        Me.Line119.Top = 7.875!
        Me.Line119.Width = 0!
        Me.Line119.X1 = 6.875!
        Me.Line119.X2 = 6.875!
        Me.Line119.Y1 = 7.875!
        Me.Line119.Y2 = 8.125!
        '
        'Label120
        '
        Me.Label120.Height = 0.125!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 6.916667!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label120.Tag = ""
        Me.Label120.Text = "NUMERO DE TELEFONO"
        Me.Label120.Top = 7.125!
        Me.Label120.Width = 1.083333!
        '
        'Label121
        '
        Me.Label121.Height = 0.125!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 4.291667!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label121.Tag = ""
        Me.Label121.Text = "DIRECCION: CALLE"
        Me.Label121.Top = 7.375!
        Me.Label121.Width = 1!
        '
        'Label122
        '
        Me.Label122.Height = 0.125!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 4.291667!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label122.Tag = ""
        Me.Label122.Text = "CIUDAD"
        Me.Label122.Top = 7.625!
        Me.Label122.Width = 1!
        '
        'Label123
        '
        Me.Label123.Height = 0.125!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 6.916667!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label123.Tag = ""
        Me.Label123.Text = "ESTADO"
        Me.Label123.Top = 7.625!
        Me.Label123.Width = 0.4166667!
        '
        'Label124
        '
        Me.Label124.Height = 0.125!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 7.335001!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label124.Tag = ""
        Me.Label124.Text = "CODIGO POSTAL"
        Me.Label124.Top = 7.625!
        Me.Label124.Width = 0.6549996!
        '
        'Label125
        '
        Me.Label125.Height = 0.125!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 4.291667!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label125.Tag = ""
        Me.Label125.Text = "FIRMA"
        Me.Label125.Top = 7.875!
        Me.Label125.Width = 1!
        '
        'Label126
        '
        Me.Label126.Height = 0.125!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 4.291667!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label126.Tag = ""
        Me.Label126.Text = "NOMBRE DE LA PERSONA QUE COMPLETA ESTE FORMULARIO"
        Me.Label126.Top = 8.125!
        Me.Label126.Width = 2.541667!
        '
        'Label127
        '
        Me.Label127.Height = 0.125!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 6.916667!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label127.Tag = ""
        Me.Label127.Text = "FECHA"
        Me.Label127.Top = 7.875!
        Me.Label127.Width = 1!
        '
        'Label128
        '
        Me.Label128.Height = 0.125!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 6.916667!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label128.Tag = ""
        Me.Label128.Text = "NUMERO DE TELEFONO"
        Me.Label128.Top = 8.125!
        Me.Label128.Width = 1.083333!
        '
        'Label131
        '
        Me.Label131.Height = 0.625!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 4.416667!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label131.Tag = ""
        Me.Label131.Text = resources.GetString("Label131.Text")
        Me.Label131.Top = 8.416667!
        Me.Label131.Width = 3.573333!
        '
        'Label132
        '
        Me.Label132.Height = 0.125!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 4.291667!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label132.Tag = ""
        Me.Label132.Text = "NOMBRE"
        Me.Label132.Top = 9.083333!
        Me.Label132.Width = 1!
        '
        'Line133
        '
        Me.Line133.Height = 0!
        Me.Line133.Left = 4.25!
        Me.Line133.LineWeight = 0!
        Me.Line133.Name = "Line133"
        Me.Line133.Tag = ""
        Me.Line133.Top = 9.083333!
        Me.Line133.Width = 3.75!
        Me.Line133.X1 = 4.25!
        Me.Line133.X2 = 8!
        Me.Line133.Y1 = 9.083333!
        Me.Line133.Y2 = 9.083333!
        '
        'Line134
        '
        Me.Line134.Height = 0.25!
        Me.Line134.Left = 6.875!
        Me.Line134.LineWeight = 0!
        Me.Line134.Name = "Line134"
        Me.Line134.Tag = ""
        Me.Line134.Top = 9.083333!
        Me.Line134.Width = 0!
        Me.Line134.X1 = 6.875!
        Me.Line134.X2 = 6.875!
        Me.Line134.Y1 = 9.083333!
        Me.Line134.Y2 = 9.333333!
        '
        'Line135
        '
        Me.Line135.Height = 0!
        Me.Line135.Left = 4.25!
        Me.Line135.LineWeight = 0!
        Me.Line135.Name = "Line135"
        Me.Line135.Tag = ""
        Me.Line135.Top = 9.333333!
        Me.Line135.Width = 3.75!
        Me.Line135.X1 = 4.25!
        Me.Line135.X2 = 8!
        Me.Line135.Y1 = 9.333333!
        Me.Line135.Y2 = 9.333333!
        '
        'Line136
        '
        Me.Line136.Height = 0!
        Me.Line136.Left = 4.25!
        Me.Line136.LineWeight = 0!
        Me.Line136.Name = "Line136"
        Me.Line136.Tag = ""
        Me.Line136.Top = 9.583333!
        Me.Line136.Width = 3.75!
        Me.Line136.X1 = 4.25!
        Me.Line136.X2 = 8!
        Me.Line136.Y1 = 9.583333!
        Me.Line136.Y2 = 9.583333!
        '
        'Label137
        '
        Me.Label137.Height = 0.125!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 6.916667!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label137.Tag = ""
        Me.Label137.Text = "NUMERO DE TELEFONO"
        Me.Label137.Top = 9.083333!
        Me.Label137.Width = 1.083333!
        '
        'Label138
        '
        Me.Label138.Height = 0.125!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 4.291667!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label138.Tag = ""
        Me.Label138.Text = "DIRECCION: CALLE"
        Me.Label138.Top = 9.333333!
        Me.Label138.Width = 1!
        '
        'Label139
        '
        Me.Label139.Height = 0.125!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 4.291667!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label139.Tag = ""
        Me.Label139.Text = "CIUDAD"
        Me.Label139.Top = 9.583333!
        Me.Label139.Width = 1!
        '
        'Label140
        '
        Me.Label140.Height = 0.125!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 6.916667!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label140.Tag = ""
        Me.Label140.Text = "ESTADO"
        Me.Label140.Top = 9.583333!
        Me.Label140.Width = 0.4166667!
        '
        'Label141
        '
        Me.Label141.Height = 0.125!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 7.345!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label141.Tag = ""
        Me.Label141.Text = "CODIGO POSTAL"
        Me.Label141.Top = 9.583!
        Me.Label141.Width = 0.6450003!
        '
        'Line142
        '
        Me.Line142.Height = 0!
        Me.Line142.Left = 4.25!
        Me.Line142.LineWeight = 0!
        Me.Line142.Name = "Line142"
        Me.Line142.Tag = ""
        Me.Line142.Top = 9.833333!
        Me.Line142.Width = 3.75!
        Me.Line142.X1 = 4.25!
        Me.Line142.X2 = 8!
        Me.Line142.Y1 = 9.833333!
        Me.Line142.Y2 = 9.833333!
        '
        'txtHearingAddress1
        '
        Me.txtHearingAddress1.CanGrow = false
        Me.txtHearingAddress1.DataField = "HearingAddress1"
        Me.txtHearingAddress1.Height = 0.1666667!
        Me.txtHearingAddress1.Left = 4.5!
        Me.txtHearingAddress1.Name = "txtHearingAddress1"
        Me.txtHearingAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" & _ 
            "-align: left"
        Me.txtHearingAddress1.Tag = ""
        Me.txtHearingAddress1.Text = "HearingAddress1"
        Me.txtHearingAddress1.Top = 1!
        Me.txtHearingAddress1.Width = 3.49!
        '
        'txtHearingAddress2
        '
        Me.txtHearingAddress2.CanGrow = false
        Me.txtHearingAddress2.DataField = "HearingAddress2"
        Me.txtHearingAddress2.Height = 0.1666667!
        Me.txtHearingAddress2.Left = 4.5!
        Me.txtHearingAddress2.Name = "txtHearingAddress2"
        Me.txtHearingAddress2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" & _ 
            "-align: left"
        Me.txtHearingAddress2.Tag = ""
        Me.txtHearingAddress2.Text = "HearingAddress2"
        Me.txtHearingAddress2.Top = 1.166667!
        Me.txtHearingAddress2.Width = 3.5!
        '
        'txtHearingCityStateZipCode
        '
        Me.txtHearingCityStateZipCode.CanGrow = false
        Me.txtHearingCityStateZipCode.DataField = "HearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Height = 0.1666667!
        Me.txtHearingCityStateZipCode.Left = 4.5!
        Me.txtHearingCityStateZipCode.Name = "txtHearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" & _ 
            "-align: left"
        Me.txtHearingCityStateZipCode.Tag = ""
        Me.txtHearingCityStateZipCode.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
        Me.txtHearingCityStateZipCode.Top = 1.333333!
        Me.txtHearingCityStateZipCode.Width = 3.49!
        '
        'txtLocalLegalAidAddress1
        '
        Me.txtLocalLegalAidAddress1.CanGrow = false
        Me.txtLocalLegalAidAddress1.DataField = "LocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Height = 0.1666667!
        Me.txtLocalLegalAidAddress1.Left = 4.5!
        Me.txtLocalLegalAidAddress1.Name = "txtLocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" & _ 
            "-align: left"
        Me.txtLocalLegalAidAddress1.Tag = ""
        Me.txtLocalLegalAidAddress1.Text = "LocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Top = 3!
        Me.txtLocalLegalAidAddress1.Width = 3.5!
        '
        'txtLocalLegalAidAddress
        '
        Me.txtLocalLegalAidAddress.CanGrow = false
        Me.txtLocalLegalAidAddress.DataField = "LocalLegalAidAddress2"
        Me.txtLocalLegalAidAddress.Height = 0.1666667!
        Me.txtLocalLegalAidAddress.Left = 4.5!
        Me.txtLocalLegalAidAddress.Name = "txtLocalLegalAidAddress"
        Me.txtLocalLegalAidAddress.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" & _ 
            "-align: left"
        Me.txtLocalLegalAidAddress.Tag = ""
        Me.txtLocalLegalAidAddress.Text = "LocalLegalAidAddress2"
        Me.txtLocalLegalAidAddress.Top = 3.166667!
        Me.txtLocalLegalAidAddress.Width = 3.5!
        '
        'txtLocalLegalAidCityStateZipCode
        '
        Me.txtLocalLegalAidCityStateZipCode.CanGrow = false
        Me.txtLocalLegalAidCityStateZipCode.DataField = "LocalLegalAidCityStateZipCode"
        Me.txtLocalLegalAidCityStateZipCode.Height = 0.1666667!
        Me.txtLocalLegalAidCityStateZipCode.Left = 4.5!
        Me.txtLocalLegalAidCityStateZipCode.Name = "txtLocalLegalAidCityStateZipCode"
        Me.txtLocalLegalAidCityStateZipCode.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" & _ 
            "-align: left"
        Me.txtLocalLegalAidCityStateZipCode.Tag = ""
        Me.txtLocalLegalAidCityStateZipCode.Text = "=FixCityStateZip([LocalLegalAidCity],[LocalLegalAidState],[LocalLegalAidZipCode])" & _ 
            ""
        Me.txtLocalLegalAidCityStateZipCode.Top = 3.333333!
        Me.txtLocalLegalAidCityStateZipCode.Width = 3.5!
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
        'Label9
        '
        Me.Label9.Height = 0.125!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.5!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "(REPLACES NA BACK 8 AND EP 5) REQUIRED FORM - NO SUBSTITUTE PERMITTED"
        Me.Label9.Top = 10.04167!
        Me.Label9.Width = 3.625!
        '
        'Label315
        '
        Me.Label315.Height = 0.1666667!
        Me.Label315.HyperLink = Nothing
        Me.Label315.Left = 0!
        Me.Label315.Name = "Label315"
        Me.Label315.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: l" & _ 
            "eft; text-decoration: underline"
        Me.Label315.Tag = ""
        Me.Label315.Text = "(Welfare to Work):"
        Me.Label315.Top = 4.25!
        Me.Label315.Width = 4.166667!
        '
        'Label316
        '
        Me.Label316.Height = 0.2083333!
        Me.Label316.HyperLink = Nothing
        Me.Label316.Left = 4.25!
        Me.Label316.Name = "Label316"
        Me.Label316.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label316.Tag = ""
        Me.Label316.Text = "*TDD: aparato de telecomunicaciones para las personas sordas"
        Me.Label316.Top = 9.958333!
        Me.Label316.Width = 3.74!
        '
        'CheckBox1
        '
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 0.0417!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Top = 3.63!
        Me.CheckBox1.Width = 0.1806!
        '
        'CheckBox2
        '
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 1.28!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox1"
        Me.CheckBox2.Top = 3.63!
        Me.CheckBox2.Width = 0.1806!
        '
        'CheckBox3
        '
        Me.CheckBox3.Height = 0.1667!
        Me.CheckBox3.Left = 2.862!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox1"
        Me.CheckBox3.Top = 3.625!
        Me.CheckBox3.Width = 0.1806!
        '
        'CheckBox4
        '
        Me.CheckBox4.Height = 0.1667!
        Me.CheckBox4.Left = 5.73!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = "CheckBox1"
        Me.CheckBox4.Top = 4.58!
        Me.CheckBox4.Width = 0.1806!
        '
        'CheckBox5
        '
        Me.CheckBox5.Height = 0.1667!
        Me.CheckBox5.Left = 4.23!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = "CheckBox1"
        Me.CheckBox5.Top = 4.583!
        Me.CheckBox5.Width = 0.1806!
        '
        'CheckBox6
        '
        Me.CheckBox6.Height = 0.1667!
        Me.CheckBox6.Left = 7.27!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = "CheckBox1"
        Me.CheckBox6.Top = 4.578!
        Me.CheckBox6.Width = 0.1806!
        '
        'CheckBox7
        '
        Me.CheckBox7.Height = 0.1667!
        Me.CheckBox7.Left = 4.23!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = "CheckBox1"
        Me.CheckBox7.Top = 4.79!
        Me.CheckBox7.Width = 0.1806!
        '
        'CheckBox8
        '
        Me.CheckBox8.Height = 0.1667!
        Me.CheckBox8.Left = 4.23!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = "CheckBox1"
        Me.CheckBox8.Top = 6.23!
        Me.CheckBox8.Width = 0.1806!
        '
        'CheckBox9
        '
        Me.CheckBox9.Height = 0.1667!
        Me.CheckBox9.Left = 4.23!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = "CheckBox1"
        Me.CheckBox9.Top = 6.043!
        Me.CheckBox9.Width = 0.1806!
        '
        'CheckBox10
        '
        Me.CheckBox10.Height = 0.1667!
        Me.CheckBox10.Left = 4.23!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = "CheckBox1"
        Me.CheckBox10.Top = 8.41!
        Me.CheckBox10.Width = 0.1806!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label13, Me.Label23})
        Me.GroupHeader2.Height = 0.3333!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'Label13
        '
        Me.Label13.Height = 0.3333!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.0833!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-size: 20pt; font-weight: bold; te" & _ 
            "xt-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "NOTIFICACIÓN DE ACCIÓN"
        Me.Label13.Top = 0!
        Me.Label13.Width = 4.0833!
        '
        'Label23
        '
        Me.Label23.Height = 0.2083!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 4.9167!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; te" & _ 
            "xt-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "CALWORKS Cuidado Infantil - STAGE 1"
        Me.Label23.Top = 0.0833!
        Me.Label23.Width = 3.0833!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.CanGrow = false
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label15, Me.TextBox1, Me.Line23, Me.Line24})
        Me.GroupFooter2.Height = 0.2916!
        Me.GroupFooter2.KeepTogether = true
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Label15
        '
        Me.Label15.Height = 0.2083!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.292!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _ 
            "ext-align: left"
        Me.Label15.Tag = ""
        Me.Label15.Text = "ST1-11"
        Me.Label15.Top = 0.053!
        Me.Label15.Width = 0.6667!
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.2083!
        Me.TextBox1.Left = 5.792!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _ 
            "pt; font-weight: normal; text-align: right"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "1/14/1999"
        Me.TextBox1.Top = 0.053!
        Me.TextBox1.Width = 2.125!
        '
        'Line23
        '
        Me.Line23.Height = 0!
        Me.Line23.Left = 0!
        Me.Line23.LineWeight = 1!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 0.04500001!
        Me.Line23.Width = 8!
        Me.Line23.X1 = 0!
        Me.Line23.X2 = 8!
        Me.Line23.Y1 = 0.04500001!
        Me.Line23.Y2 = 0.04500001!
        '
        'Line24
        '
        Me.Line24.Height = 0!
        Me.Line24.Left = 0!
        Me.Line24.LineWeight = 1!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 0.005000001!
        Me.Line24.Width = 8!
        Me.Line24.X1 = 0!
        Me.Line24.X2 = 8!
        Me.Line24.Y1 = 0.005000001!
        Me.Line24.Y2 = 0.005000001!
        '
        'FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST111
        '
        Me.MasterReport = false
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" & _ 
            "2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_TALREVAN_ST111]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s"& _ 
                    "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "He"& _ 
                    "ading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtAgencyAddress,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtAgencyPhone,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtAgency,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSpecialist,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFamilyID,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPrimaryParentName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNOADate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label34,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label22,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label43,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label51,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtAgencyCityStateZip,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtEffectiveDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label244,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label266,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label271,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label273,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label275,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label277,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label279,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label281,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label283,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label289,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label291,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label24,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label25,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label26,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label28,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label55,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label48,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label45,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label109,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label50,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label304,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label305,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label306,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label307,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label308,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label310,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label27,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label29,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label30,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label31,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label32,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label33,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label311,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label35,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label36,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label37,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label38,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label39,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label40,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label41,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label42,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label312,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label313,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label49,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label52,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label59,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label60,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label61,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label62,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label63,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label66,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label67,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label68,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label69,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label72,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label73,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label74,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label75,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label76,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label78,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label79,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label82,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label85,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label87,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label89,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label91,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label93,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label102,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label104,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label105,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label110,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label120,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label121,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label122,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label123,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label124,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label125,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label126,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label127,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label128,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label131,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label132,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label137,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label138,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label139,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label140,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label141,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtHearingAddress1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtHearingAddress2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtHearingCityStateZipCode,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtLocalLegalAidAddress1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtLocalLegalAidAddress,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtLocalLegalAidCityStateZipCode,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label314,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label315,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label316,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label23,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit

End Sub

End Class

Imports DDCssLib
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.ComponentModel
Imports System.Drawing


Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST114
    Inherits GrapeCity.ActiveReports.SectionReport

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIA_ST114))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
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
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line53 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtNOADate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrimaryParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgency = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label243 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label244 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label247 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label249 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label251 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label253 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label257 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyExtension = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label297 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line278 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line259 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text260 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text261 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text262 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text264 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text265 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text263 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line271 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line272 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line273 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line275 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label264 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line265 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line266 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line267 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line268 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line269 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line276 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line277 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line279 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text281 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text282 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text283 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line281 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Comments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label266 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text323 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text324 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text325 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text326 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text327 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text328 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text48 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line45 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label267 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label268 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line329 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line283 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line284 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line285 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line286 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line287 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox19 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox18 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox17 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox16 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box11 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label309 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label311 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOADate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label253, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text260, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text261, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text262, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text263, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text283, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text324, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text328, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label267, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label268, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Line3, Me.Label4, Me.Line5, Me.Label6, Me.Line7, Me.Label8, Me.Line9, Me.Label10, Me.Line11, Me.Label12, Me.Line13, Me.Label14, Me.Line15, Me.Label16, Me.Line17, Me.Label21, Me.Label22, Me.Label34, Me.Label42, Me.Label43, Me.Label51, Me.Line53, Me.txtNOADate, Me.txtPrimaryParentName, Me.txtFamilyID, Me.txtSpecialist, Me.txtAgency, Me.txtAgencyPhone, Me.txtAgencyAddress, Me.txtAgencyCityStateZip, Me.txtEffectiveDate, Me.Label243, Me.Label244, Me.Label247, Me.Label249, Me.Label251, Me.Label253, Me.Label257, Me.txtAgencyExtension, Me.Label297, Me.Line278, Me.Line259, Me.Text260, Me.Text261, Me.Text262, Me.Text264, Me.Text265, Me.Text263, Me.Line271, Me.Line272, Me.Line273, Me.Line275, Me.Label264, Me.Line265, Me.Line266, Me.Line267, Me.Line268, Me.Line269, Me.Line276, Me.Line277, Me.Line279, Me.Text281, Me.Text282, Me.Text283, Me.Line281, Me.Comments, Me.Label266, Me.Text323, Me.Text324, Me.Text325, Me.Text326, Me.Text327, Me.Text328, Me.Label46, Me.Text48, Me.Line45, Me.Label267, Me.Label268, Me.Line329, Me.Line283, Me.Line284, Me.Line285, Me.Line286, Me.Line287, Me.CheckBox19, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.CheckBox18, Me.CheckBox17, Me.CheckBox16})
        Me.Detail1.Height = 10.5!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.166667!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Notice Date:"
        Me.Label2.Top = 0.375!
        Me.Label2.Width = 0.75!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 4.958333!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.5!
        Me.Line3.Width = 2.666667!
        Me.Line3.X1 = 4.958333!
        Me.Line3.X2 = 7.625!
        Me.Line3.Y1 = 0.5!
        Me.Line3.Y2 = 0.5!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.166667!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Case Name:"
        Me.Label4.Top = 0.5833333!
        Me.Label4.Width = 0.75!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 4.958333!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.7083333!
        Me.Line5.Width = 2.666667!
        Me.Line5.X1 = 4.958333!
        Me.Line5.X2 = 7.625!
        Me.Line5.Y1 = 0.7083333!
        Me.Line5.Y2 = 0.7083333!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.166667!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Number:"
        Me.Label6.Top = 0.7916667!
        Me.Label6.Width = 0.75!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 4.958333!
        Me.Line7.LineWeight = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.9166667!
        Me.Line7.Width = 2.666667!
        Me.Line7.X1 = 4.958333!
        Me.Line7.X2 = 7.625!
        Me.Line7.Y1 = 0.9166667!
        Me.Line7.Y2 = 0.9166667!
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.166667!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Staff Name:"
        Me.Label8.Top = 1.0!
        Me.Label8.Width = 0.75!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 4.958333!
        Me.Line9.LineWeight = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 1.125!
        Me.Line9.Width = 2.666667!
        Me.Line9.X1 = 4.958333!
        Me.Line9.X2 = 7.625!
        Me.Line9.Y1 = 1.125!
        Me.Line9.Y2 = 1.125!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.166667!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Staff signature:"
        Me.Label10.Top = 1.208333!
        Me.Label10.Width = 0.75!
        '
        'Line11
        '
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 4.958333!
        Me.Line11.LineWeight = 0.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 1.333333!
        Me.Line11.Width = 2.666667!
        Me.Line11.X1 = 4.958333!
        Me.Line11.X2 = 7.625!
        Me.Line11.Y1 = 1.333333!
        Me.Line11.Y2 = 1.333333!
        '
        'Label12
        '
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.166667!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Agency:"
        Me.Label12.Top = 1.416667!
        Me.Label12.Width = 0.75!
        '
        'Line13
        '
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 4.958333!
        Me.Line13.LineWeight = 0.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 1.541667!
        Me.Line13.Width = 2.666667!
        Me.Line13.X1 = 4.958333!
        Me.Line13.X2 = 7.625!
        Me.Line13.Y1 = 1.541667!
        Me.Line13.Y2 = 1.541667!
        '
        'Label14
        '
        Me.Label14.Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.166667!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Telephone:"
        Me.Label14.Top = 1.625!
        Me.Label14.Width = 0.75!
        '
        'Line15
        '
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 4.958333!
        Me.Line15.LineWeight = 0.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 1.75!
        Me.Line15.Width = 2.666667!
        Me.Line15.X1 = 4.958333!
        Me.Line15.X2 = 7.625!
        Me.Line15.Y1 = 1.75!
        Me.Line15.Y2 = 1.75!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 4.166667!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Address:"
        Me.Label16.Top = 2.041667!
        Me.Label16.Width = 0.75!
        '
        'Line17
        '
        Me.Line17.Height = 0.0!
        Me.Line17.Left = 4.958333!
        Me.Line17.LineWeight = 0.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 2.208333!
        Me.Line17.Width = 2.666667!
        Me.Line17.X1 = 4.958333!
        Me.Line17.X2 = 7.625!
        Me.Line17.Y1 = 2.208333!
        Me.Line17.Y2 = 2.208333!
        '
        'Label21
        '
        Me.Label21.Height = 0.375!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 4.166667!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Questions?  Call staff at above agency.  You may also call if you think this notic" &
    "e is wrong."
        Me.Label21.Top = 2.458333!
        Me.Label21.Width = 3.458333!
        '
        'Label22
        '
        Me.Label22.Height = 0.375!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.166667!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "State Hearing: If you think this action is wrong, you can ask for a hearing. " & _
    " The back of this page tells how. "
        Me.Label22.Top = 3.0!
        Me.Label22.Width = 3.458333!
        '
        'Label34
        '
        Me.Label34.Height = 0.2083333!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.04166667!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label34.Tag = ""
        Me.Label34.Text = "As of ____________ :"
        Me.Label34.Top = 3.708333!
        Me.Label34.Width = 3.625!
        '
        'Label42
        '
        Me.Label42.Height = 0.1979167!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.2604167!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label42.Tag = ""
        Me.Label42.Text = "Your days and hours of child care have changed to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label42.Top = 5.770833!
        Me.Label42.Width = 3.125!
        '
        'Label43
        '
        Me.Label43.Height = 0.5416667!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.25!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = "Rules: These rules apply.  You may review them at your welfare office: Education C" &
    "odes: 8350-8353, 8357; Welfare and Institutions Code 11322.9, 11323.6, 11323.8 a" &
    "nd 11323.4"
        Me.Label43.Top = 9.614583!
        Me.Label43.Width = 3.625!
        '
        'Label51
        '
        Me.Label51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Height = 0.2083333!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0.04652778!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-size: " &
    "12pt; font-weight: bold; text-align: center"
        Me.Label51.Tag = ""
        Me.Label51.Text = "CHANGE OF CHILD CARE SERVICES"
        Me.Label51.Top = 3.458333!
        Me.Label51.Width = 3.958333!
        '
        'Line53
        '
        Me.Line53.Height = 6.750003!
        Me.Line53.Left = 4.083333!
        Me.Line53.LineWeight = 5.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Tag = ""
        Me.Line53.Top = 3.447917!
        Me.Line53.Width = 0.0!
        Me.Line53.X1 = 4.083333!
        Me.Line53.X2 = 4.083333!
        Me.Line53.Y1 = 3.447917!
        Me.Line53.Y2 = 10.19792!
        '
        'txtNOADate
        '
        Me.txtNOADate.DataField = "NOADate"
        Me.txtNOADate.Height = 0.1666667!
        Me.txtNOADate.Left = 5.0!
        Me.txtNOADate.Name = "txtNOADate"
        Me.txtNOADate.OutputFormat = resources.GetString("txtNOADate.OutputFormat")
        Me.txtNOADate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtNOADate.Tag = ""
        Me.txtNOADate.Text = "NOADate"
        Me.txtNOADate.Top = 0.3229167!
        Me.txtNOADate.Width = 2.583333!
        '
        'txtPrimaryParentName
        '
        Me.txtPrimaryParentName.DataField = "FamilyName"
        Me.txtPrimaryParentName.Height = 0.1666667!
        Me.txtPrimaryParentName.Left = 5.0!
        Me.txtPrimaryParentName.Name = "txtPrimaryParentName"
        Me.txtPrimaryParentName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtPrimaryParentName.Tag = ""
        Me.txtPrimaryParentName.Text = "FamilyName"
        Me.txtPrimaryParentName.Top = 0.53125!
        Me.txtPrimaryParentName.Width = 2.583333!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "CaseNumber"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 5.0!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "CaseNumber"
        Me.txtFamilyID.Top = 0.7395833!
        Me.txtFamilyID.Width = 2.583333!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.DataField = "SpecialistName"
        Me.txtSpecialist.Height = 0.1666667!
        Me.txtSpecialist.Left = 5.0!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "SpecialistName"
        Me.txtSpecialist.Top = 0.9479167!
        Me.txtSpecialist.Width = 2.583333!
        '
        'txtAgency
        '
        Me.txtAgency.DataField = "AgencyName"
        Me.txtAgency.Height = 0.1666667!
        Me.txtAgency.Left = 5.0!
        Me.txtAgency.Name = "txtAgency"
        Me.txtAgency.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgency.Tag = ""
        Me.txtAgency.Text = "AgencyName"
        Me.txtAgency.Top = 1.364583!
        Me.txtAgency.Width = 2.583333!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1666667!
        Me.txtAgencyPhone.Left = 5.0!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.txtAgencyPhone.Top = 1.572917!
        Me.txtAgencyPhone.Width = 2.583333!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyStreetAddress"
        Me.txtAgencyAddress.Height = 0.1666667!
        Me.txtAgencyAddress.Left = 5.0!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyStreetAddress"
        Me.txtAgencyAddress.Top = 2.041667!
        Me.txtAgencyAddress.Width = 2.583333!
        '
        'txtAgencyCityStateZip
        '
        Me.txtAgencyCityStateZip.DataField = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Height = 0.1666667!
        Me.txtAgencyCityStateZip.Left = 5.0!
        Me.txtAgencyCityStateZip.Name = "txtAgencyCityStateZip"
        Me.txtAgencyCityStateZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyCityStateZip.Tag = ""
        Me.txtAgencyCityStateZip.Text = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Top = 2.25!
        Me.txtAgencyCityStateZip.Width = 2.583333!
        '
        'txtEffectiveDate
        '
        Me.txtEffectiveDate.DataField = "EffectiveDateDisplay"
        Me.txtEffectiveDate.Height = 0.1458333!
        Me.txtEffectiveDate.Left = 0.4166667!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.OutputFormat = resources.GetString("txtEffectiveDate.OutputFormat")
        Me.txtEffectiveDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtEffectiveDate.Tag = ""
        Me.txtEffectiveDate.Text = "EffectiveDateDisplay"
        Me.txtEffectiveDate.Top = 3.71875!
        Me.txtEffectiveDate.Width = 0.8333333!
        '
        'Label243
        '
        Me.Label243.Height = 0.2083333!
        Me.Label243.HyperLink = Nothing
        Me.Label243.Left = 0.04166667!
        Me.Label243.Name = "Label243"
        Me.Label243.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label243.Tag = ""
        Me.Label243.Text = "The following change occurred that has affected your child care:"
        Me.Label243.Top = 3.916667!
        Me.Label243.Width = 3.625!
        '
        'Label244
        '
        Me.Label244.Height = 0.2083333!
        Me.Label244.HyperLink = Nothing
        Me.Label244.Left = 0.04166667!
        Me.Label244.Name = "Label244"
        Me.Label244.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label244.Tag = ""
        Me.Label244.Text = "WHY:"
        Me.Label244.Top = 5.520833!
        Me.Label244.Width = 3.625!
        '
        'Label247
        '
        Me.Label247.Height = 0.4166667!
        Me.Label247.HyperLink = Nothing
        Me.Label247.Left = 0.2604167!
        Me.Label247.Name = "Label247"
        Me.Label247.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label247.Tag = ""
        Me.Label247.Text = "Your child care authorization dates have been extended or changed to "
        Me.Label247.Top = 6.354167!
        Me.Label247.Width = 3.625!
        '
        'Label249
        '
        Me.Label249.Height = 0.3541667!
        Me.Label249.HyperLink = Nothing
        Me.Label249.Left = 0.25!
        Me.Label249.Name = "Label249"
        Me.Label249.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label249.Tag = ""
        Me.Label249.Text = "Your child(ren)                                                       no longer qualifies for child care because:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label249.Top = 6.8125!
        Me.Label249.Width = 3.666667!
        '
        'Label251
        '
        Me.Label251.Height = 0.5416667!
        Me.Label251.HyperLink = Nothing
        Me.Label251.Left = 0.25!
        Me.Label251.Name = "Label251"
        Me.Label251.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label251.Tag = ""
        Me.Label251.Text = "Your child care provider is your child's parent, legal guardian, or a member of yo" &
    "ur CalWORKs assistance unit.  You must choose another child care provider."
        Me.Label251.Top = 7.229167!
        Me.Label251.Width = 3.625!
        '
        'Label253
        '
        Me.Label253.Height = 0.5416667!
        Me.Label253.HyperLink = Nothing
        Me.Label253.Left = 0.25!
        Me.Label253.Name = "Label253"
        Me.Label253.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label253.Tag = ""
        Me.Label253.Text = "Your license-exempt child care provider " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "had his/her applicat" &
    "ion for Trustline denied, revoked or closed.  You must choose another child care" &
    " provider."
        Me.Label253.Top = 7.8125!
        Me.Label253.Width = 3.625!
        '
        'Label257
        '
        Me.Label257.Height = 0.2604167!
        Me.Label257.HyperLink = Nothing
        Me.Label257.Left = 0.25!
        Me.Label257.Name = "Label257"
        Me.Label257.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label257.Tag = ""
        Me.Label257.Text = "Other "
        Me.Label257.Top = 8.395833!
        Me.Label257.Width = 3.625!
        '
        'txtAgencyExtension
        '
        Me.txtAgencyExtension.DataField = "AgencyExtension"
        Me.txtAgencyExtension.Height = 0.1666667!
        Me.txtAgencyExtension.Left = 5.0!
        Me.txtAgencyExtension.Name = "txtAgencyExtension"
        Me.txtAgencyExtension.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyExtension.Tag = ""
        Me.txtAgencyExtension.Text = "AgencyExtension"
        Me.txtAgencyExtension.Top = 1.833333!
        Me.txtAgencyExtension.Width = 0.625!
        '
        'Label297
        '
        Me.Label297.Height = 0.1666667!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 4.166667!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label297.Tag = ""
        Me.Label297.Text = "Extension"
        Me.Label297.Top = 1.833333!
        Me.Label297.Width = 0.75!
        '
        'Line278
        '
        Me.Line278.Height = 0.0!
        Me.Line278.Left = 4.958333!
        Me.Line278.LineWeight = 0.0!
        Me.Line278.Name = "Line278"
        Me.Line278.Tag = ""
        Me.Line278.Top = 2.0!
        Me.Line278.Width = 2.666667!
        Me.Line278.X1 = 4.958333!
        Me.Line278.X2 = 7.625!
        Me.Line278.Y1 = 2.0!
        Me.Line278.Y2 = 2.0!
        '
        'Line259
        '
        Me.Line259.Height = 0.0!
        Me.Line259.Left = 4.958333!
        Me.Line259.LineWeight = 0.0!
        Me.Line259.Name = "Line259"
        Me.Line259.Tag = ""
        Me.Line259.Top = 2.416667!
        Me.Line259.Width = 2.666667!
        Me.Line259.X1 = 4.958333!
        Me.Line259.X2 = 7.625!
        Me.Line259.Y1 = 2.416667!
        Me.Line259.Y2 = 2.416667!
        '
        'Text260
        '
        Me.Text260.DataField = "DaysHoursChangeDescription"
        Me.Text260.Height = 0.3333333!
        Me.Text260.Left = 0.2604167!
        Me.Text260.Name = "Text260"
        Me.Text260.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; text-decoration: underline; white-space: nowrap; ddo-wrap-mode: nowr" &
    "ap"
        Me.Text260.Tag = ""
        Me.Text260.Text = "DaysHoursChangeDescription"
        Me.Text260.Top = 5.979167!
        Me.Text260.Width = 3.625!
        '
        'Text261
        '
        Me.Text261.DataField = "ChildCareAuthorizationDescription"
        Me.Text261.Height = 0.1666667!
        Me.Text261.Left = 0.9270833!
        Me.Text261.Name = "Text261"
        Me.Text261.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text261.Tag = ""
        Me.Text261.Text = "ChildCareAuthorizationDescription"
        Me.Text261.Top = 6.5625!
        Me.Text261.Width = 2.875!
        '
        'Text262
        '
        Me.Text262.DataField = "ChildrenDisqualifiedName"
        Me.Text262.Height = 0.1666667!
        Me.Text262.Left = 1.25!
        Me.Text262.Name = "Text262"
        Me.Text262.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text262.Tag = ""
        Me.Text262.Text = "ChildrenDisqualifiedName"
        Me.Text262.Top = 6.8125!
        Me.Text262.Width = 1.583333!
        '
        'Text264
        '
        Me.Text264.DataField = "LicenseExemptProvider"
        Me.Text264.Height = 0.1666667!
        Me.Text264.Left = 2.541667!
        Me.Text264.Name = "Text264"
        Me.Text264.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text264.Tag = ""
        Me.Text264.Text = "LicenseExemptProvider"
        Me.Text264.Top = 7.8125!
        Me.Text264.Width = 1.229167!
        '
        'Text265
        '
        Me.Text265.DataField = "OtherDescription"
        Me.Text265.Height = 0.1666667!
        Me.Text265.Left = 0.65625!
        Me.Text265.Name = "Text265"
        Me.Text265.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text265.Tag = ""
        Me.Text265.Text = "OtherDescription"
        Me.Text265.Top = 8.4375!
        Me.Text265.Width = 3.083333!
        '
        'Text263
        '
        Me.Text263.DataField = "ChildrenDisqualifiedNameDescription"
        Me.Text263.Height = 0.1666667!
        Me.Text263.Left = 2.083333!
        Me.Text263.Name = "Text263"
        Me.Text263.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text263.Tag = ""
        Me.Text263.Text = "ChildrenDisqualifiedNameDescription"
        Me.Text263.Top = 6.979167!
        Me.Text263.Width = 1.708333!
        '
        'Line271
        '
        Me.Line271.Height = 0.0!
        Me.Line271.Left = 0.9375!
        Me.Line271.LineWeight = 0.0!
        Me.Line271.Name = "Line271"
        Me.Line271.Tag = ""
        Me.Line271.Top = 6.739583!
        Me.Line271.Width = 2.875!
        Me.Line271.X1 = 0.9375!
        Me.Line271.X2 = 3.8125!
        Me.Line271.Y1 = 6.739583!
        Me.Line271.Y2 = 6.739583!
        '
        'Line272
        '
        Me.Line272.Height = 0.0!
        Me.Line272.Left = 1.25!
        Me.Line272.LineWeight = 0.0!
        Me.Line272.Name = "Line272"
        Me.Line272.Tag = ""
        Me.Line272.Top = 6.979167!
        Me.Line272.Width = 1.625!
        Me.Line272.X1 = 1.25!
        Me.Line272.X2 = 2.875!
        Me.Line272.Y1 = 6.979167!
        Me.Line272.Y2 = 6.979167!
        '
        'Line273
        '
        Me.Line273.Height = 0.0!
        Me.Line273.Left = 2.083333!
        Me.Line273.LineWeight = 0.0!
        Me.Line273.Name = "Line273"
        Me.Line273.Tag = ""
        Me.Line273.Top = 7.145833!
        Me.Line273.Width = 1.708334!
        Me.Line273.X1 = 2.083333!
        Me.Line273.X2 = 3.791667!
        Me.Line273.Y1 = 7.145833!
        Me.Line273.Y2 = 7.145833!
        '
        'Line275
        '
        Me.Line275.Height = 0.0!
        Me.Line275.Left = 0.65625!
        Me.Line275.LineWeight = 0.0!
        Me.Line275.Name = "Line275"
        Me.Line275.Tag = ""
        Me.Line275.Top = 8.614583!
        Me.Line275.Width = 3.083333!
        Me.Line275.X1 = 0.65625!
        Me.Line275.X2 = 3.739583!
        Me.Line275.Y1 = 8.614583!
        Me.Line275.Y2 = 8.614583!
        '
        'Label264
        '
        Me.Label264.Height = 0.2083333!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 0.04166667!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label264.Tag = ""
        Me.Label264.Text = "(ADDRESSEE)"
        Me.Label264.Top = 1.833333!
        Me.Label264.Width = 1.083333!
        '
        'Line265
        '
        Me.Line265.Height = 0.208334!
        Me.Line265.Left = 0.08333334!
        Me.Line265.LineWeight = 0.0!
        Me.Line265.Name = "Line265"
        Me.Line265.Tag = ""
        Me.Line265.Top = 2.208333!
        Me.Line265.Width = 0.0!
        Me.Line265.X1 = 0.08333334!
        Me.Line265.X2 = 0.08333334!
        Me.Line265.Y1 = 2.208333!
        Me.Line265.Y2 = 2.416667!
        '
        'Line266
        '
        Me.Line266.Height = 0.0!
        Me.Line266.Left = 0.08333334!
        Me.Line266.LineWeight = 0.0!
        Me.Line266.Name = "Line266"
        Me.Line266.Tag = ""
        Me.Line266.Top = 2.208333!
        Me.Line266.Width = 0.2916667!
        Me.Line266.X1 = 0.08333334!
        Me.Line266.X2 = 0.375!
        Me.Line266.Y1 = 2.208333!
        Me.Line266.Y2 = 2.208333!
        '
        'Line267
        '
        Me.Line267.Height = 0.208333!
        Me.Line267.Left = 0.08333334!
        Me.Line267.LineWeight = 0.0!
        Me.Line267.Name = "Line267"
        Me.Line267.Tag = ""
        Me.Line267.Top = 2.666667!
        Me.Line267.Width = 0.0!
        Me.Line267.X1 = 0.08333334!
        Me.Line267.X2 = 0.08333334!
        Me.Line267.Y1 = 2.666667!
        Me.Line267.Y2 = 2.875!
        '
        'Line268
        '
        Me.Line268.Height = 0.0!
        Me.Line268.Left = 0.08333334!
        Me.Line268.LineWeight = 0.0!
        Me.Line268.Name = "Line268"
        Me.Line268.Tag = ""
        Me.Line268.Top = 2.875!
        Me.Line268.Width = 0.2916667!
        Me.Line268.X1 = 0.08333334!
        Me.Line268.X2 = 0.375!
        Me.Line268.Y1 = 2.875!
        Me.Line268.Y2 = 2.875!
        '
        'Line269
        '
        Me.Line269.Height = 0.208333!
        Me.Line269.Left = 3.083333!
        Me.Line269.LineWeight = 0.0!
        Me.Line269.Name = "Line269"
        Me.Line269.Tag = ""
        Me.Line269.Top = 2.666667!
        Me.Line269.Width = 0.0!
        Me.Line269.X1 = 3.083333!
        Me.Line269.X2 = 3.083333!
        Me.Line269.Y1 = 2.666667!
        Me.Line269.Y2 = 2.875!
        '
        'Line276
        '
        Me.Line276.Height = 0.0!
        Me.Line276.Left = 2.791667!
        Me.Line276.LineWeight = 0.0!
        Me.Line276.Name = "Line276"
        Me.Line276.Tag = ""
        Me.Line276.Top = 2.875!
        Me.Line276.Width = 0.291666!
        Me.Line276.X1 = 2.791667!
        Me.Line276.X2 = 3.083333!
        Me.Line276.Y1 = 2.875!
        Me.Line276.Y2 = 2.875!
        '
        'Line277
        '
        Me.Line277.Height = 0.208334!
        Me.Line277.Left = 3.083333!
        Me.Line277.LineWeight = 0.0!
        Me.Line277.Name = "Line277"
        Me.Line277.Tag = ""
        Me.Line277.Top = 2.208333!
        Me.Line277.Width = 0.0!
        Me.Line277.X1 = 3.083333!
        Me.Line277.X2 = 3.083333!
        Me.Line277.Y1 = 2.208333!
        Me.Line277.Y2 = 2.416667!
        '
        'Line279
        '
        Me.Line279.Height = 0.0!
        Me.Line279.Left = 2.791667!
        Me.Line279.LineWeight = 0.0!
        Me.Line279.Name = "Line279"
        Me.Line279.Tag = ""
        Me.Line279.Top = 2.208333!
        Me.Line279.Width = 0.291666!
        Me.Line279.X1 = 2.791667!
        Me.Line279.X2 = 3.083333!
        Me.Line279.Y1 = 2.208333!
        Me.Line279.Y2 = 2.208333!
        '
        'Text281
        '
        Me.Text281.DataField = "FamilyName"
        Me.Text281.Height = 0.1666667!
        Me.Text281.Left = 0.2083333!
        Me.Text281.Name = "Text281"
        Me.Text281.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text281.Tag = ""
        Me.Text281.Text = "FamilyName"
        Me.Text281.Top = 2.25!
        Me.Text281.Width = 2.833333!
        '
        'Text282
        '
        Me.Text282.DataField = "StreetAddress"
        Me.Text282.Height = 0.1666667!
        Me.Text282.Left = 0.2083333!
        Me.Text282.Name = "Text282"
        Me.Text282.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text282.Tag = ""
        Me.Text282.Text = "StreetAddress"
        Me.Text282.Top = 2.458333!
        Me.Text282.Width = 2.833333!
        '
        'Text283
        '
        Me.Text283.DataField = "CityStateZipCode"
        Me.Text283.Height = 0.1666667!
        Me.Text283.Left = 0.2083333!
        Me.Text283.Name = "Text283"
        Me.Text283.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text283.Tag = ""
        Me.Text283.Text = "=([CityState]) & "" "" & (FormatField([ZipCode],""ZipCode""))"
        Me.Text283.Top = 2.666667!
        Me.Text283.Width = 2.833333!
        '
        'Line281
        '
        Me.Line281.Height = 0.0!
        Me.Line281.Left = 2.541667!
        Me.Line281.LineWeight = 0.0!
        Me.Line281.Name = "Line281"
        Me.Line281.Tag = ""
        Me.Line281.Top = 7.979167!
        Me.Line281.Width = 1.208333!
        Me.Line281.X1 = 2.541667!
        Me.Line281.X2 = 3.75!
        Me.Line281.Y1 = 7.979167!
        Me.Line281.Y2 = 7.979167!
        '
        'Comments
        '
        Me.Comments.DataField = "Comments"
        Me.Comments.Height = 6.666667!
        Me.Comments.Left = 4.177083!
        Me.Comments.Name = "Comments"
        Me.Comments.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.Comments.Tag = ""
        Me.Comments.Text = "Comments"
        Me.Comments.Top = 3.458333!
        Me.Comments.Width = 3.791917!
        '
        'Label266
        '
        Me.Label266.Height = 0.2083333!
        Me.Label266.HyperLink = Nothing
        Me.Label266.Left = 0.04166667!
        Me.Label266.Name = "Label266"
        Me.Label266.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label266.Tag = ""
        Me.Label266.Text = "     Your child(ren)"
        Me.Label266.Top = 4.166667!
        Me.Label266.Width = 1.104167!
        '
        'Text323
        '
        Me.Text323.DataField = "ChildName1"
        Me.Text323.Height = 0.1666667!
        Me.Text323.Left = 1.208333!
        Me.Text323.Name = "Text323"
        Me.Text323.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text323.Tag = ""
        Me.Text323.Text = "ChildName1"
        Me.Text323.Top = 4.166667!
        Me.Text323.Width = 2.583333!
        '
        'Text324
        '
        Me.Text324.DataField = "ChildName2"
        Me.Text324.Height = 0.1666667!
        Me.Text324.Left = 1.208333!
        Me.Text324.Name = "Text324"
        Me.Text324.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text324.Tag = ""
        Me.Text324.Text = "ChildName2"
        Me.Text324.Top = 4.375!
        Me.Text324.Width = 2.583333!
        '
        'Text325
        '
        Me.Text325.DataField = "ChildName3"
        Me.Text325.Height = 0.1666667!
        Me.Text325.Left = 1.208333!
        Me.Text325.Name = "Text325"
        Me.Text325.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text325.Tag = ""
        Me.Text325.Text = "ChildName3"
        Me.Text325.Top = 4.583333!
        Me.Text325.Width = 2.583333!
        '
        'Text326
        '
        Me.Text326.DataField = "ChildName4"
        Me.Text326.Height = 0.1666667!
        Me.Text326.Left = 1.208333!
        Me.Text326.Name = "Text326"
        Me.Text326.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text326.Tag = ""
        Me.Text326.Text = "ChildName4"
        Me.Text326.Top = 4.791667!
        Me.Text326.Width = 2.583333!
        '
        'Text327
        '
        Me.Text327.DataField = "ChildName5"
        Me.Text327.Height = 0.1666667!
        Me.Text327.Left = 1.208333!
        Me.Text327.Name = "Text327"
        Me.Text327.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text327.Tag = ""
        Me.Text327.Text = "ChildName5"
        Me.Text327.Top = 5.0!
        Me.Text327.Width = 2.583333!
        '
        'Text328
        '
        Me.Text328.DataField = "ChildName6"
        Me.Text328.Height = 0.1666667!
        Me.Text328.Left = 1.208333!
        Me.Text328.Name = "Text328"
        Me.Text328.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text328.Tag = ""
        Me.Text328.Text = "ChildName6"
        Me.Text328.Top = 5.208333!
        Me.Text328.Width = 2.583333!
        '
        'Label46
        '
        Me.Label46.Height = 0.2083333!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.2916667!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label46.Tag = ""
        Me.Label46.Text = "ST1-14"
        Me.Label46.Top = 10.25!
        Me.Label46.Width = 0.6666667!
        '
        'Text48
        '
        Me.Text48.Height = 0.2083333!
        Me.Text48.Left = 5.333333!
        Me.Text48.Name = "Text48"
        Me.Text48.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" &
    "t"
        Me.Text48.Tag = ""
        Me.Text48.Text = "1/14/1999"
        Me.Text48.Top = 10.25!
        Me.Text48.Width = 2.635667!
        '
        'Line45
        '
        Me.Line45.Height = 0.0!
        Me.Line45.Left = 0.0!
        Me.Line45.LineWeight = 0.0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 10.20833!
        Me.Line45.Width = 8.0!
        Me.Line45.X1 = 0.0!
        Me.Line45.X2 = 8.0!
        Me.Line45.Y1 = 10.20833!
        Me.Line45.Y2 = 10.20833!
        '
        'Label267
        '
        Me.Label267.Height = 0.3333333!
        Me.Label267.HyperLink = Nothing
        Me.Label267.Left = 0.1666667!
        Me.Label267.Name = "Label267"
        Me.Label267.Style = "color: Black; font-size: 20pt; font-weight: bold; text-align: left"
        Me.Label267.Tag = ""
        Me.Label267.Text = "NOTICE OF ACTION"
        Me.Label267.Top = 0.04166667!
        Me.Label267.Width = 2.833333!
        '
        'Label268
        '
        Me.Label268.Height = 0.2083333!
        Me.Label268.HyperLink = Nothing
        Me.Label268.Left = 4.5!
        Me.Label268.Name = "Label268"
        Me.Label268.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label268.Tag = ""
        Me.Label268.Text = "CALWORKS STAGE 1 CHILD CARE"
        Me.Label268.Top = 0.08333334!
        Me.Label268.Width = 3.208333!
        '
        'Line329
        '
        Me.Line329.Height = 0.0!
        Me.Line329.Left = 1.208333!
        Me.Line329.LineWeight = 0.0!
        Me.Line329.Name = "Line329"
        Me.Line329.Tag = ""
        Me.Line329.Top = 4.333333!
        Me.Line329.Width = 2.583334!
        Me.Line329.X1 = 1.208333!
        Me.Line329.X2 = 3.791667!
        Me.Line329.Y1 = 4.333333!
        Me.Line329.Y2 = 4.333333!
        '
        'Line283
        '
        Me.Line283.Height = 0.0!
        Me.Line283.Left = 1.208333!
        Me.Line283.LineWeight = 0.0!
        Me.Line283.Name = "Line283"
        Me.Line283.Tag = ""
        Me.Line283.Top = 4.541667!
        Me.Line283.Width = 2.583334!
        Me.Line283.X1 = 1.208333!
        Me.Line283.X2 = 3.791667!
        Me.Line283.Y1 = 4.541667!
        Me.Line283.Y2 = 4.541667!
        '
        'Line284
        '
        Me.Line284.Height = 0.0!
        Me.Line284.Left = 1.208333!
        Me.Line284.LineWeight = 0.0!
        Me.Line284.Name = "Line284"
        Me.Line284.Tag = ""
        Me.Line284.Top = 4.75!
        Me.Line284.Width = 2.583334!
        Me.Line284.X1 = 1.208333!
        Me.Line284.X2 = 3.791667!
        Me.Line284.Y1 = 4.75!
        Me.Line284.Y2 = 4.75!
        '
        'Line285
        '
        Me.Line285.Height = 0.0!
        Me.Line285.Left = 1.208333!
        Me.Line285.LineWeight = 0.0!
        Me.Line285.Name = "Line285"
        Me.Line285.Tag = ""
        Me.Line285.Top = 4.958333!
        Me.Line285.Width = 2.583334!
        Me.Line285.X1 = 1.208333!
        Me.Line285.X2 = 3.791667!
        Me.Line285.Y1 = 4.958333!
        Me.Line285.Y2 = 4.958333!
        '
        'Line286
        '
        Me.Line286.Height = 0.0!
        Me.Line286.Left = 1.208333!
        Me.Line286.LineWeight = 0.0!
        Me.Line286.Name = "Line286"
        Me.Line286.Tag = ""
        Me.Line286.Top = 5.166667!
        Me.Line286.Width = 2.583334!
        Me.Line286.X1 = 1.208333!
        Me.Line286.X2 = 3.791667!
        Me.Line286.Y1 = 5.166667!
        Me.Line286.Y2 = 5.166667!
        '
        'Line287
        '
        Me.Line287.Height = 0.0!
        Me.Line287.Left = 1.208333!
        Me.Line287.LineWeight = 0.0!
        Me.Line287.Name = "Line287"
        Me.Line287.Tag = ""
        Me.Line287.Top = 5.375!
        Me.Line287.Width = 2.583334!
        Me.Line287.X1 = 1.208333!
        Me.Line287.X2 = 3.791667!
        Me.Line287.Y1 = 5.375!
        Me.Line287.Y2 = 5.375!
        '
        'CheckBox19
        '
        Me.CheckBox19.DataField = "Other"
        Me.CheckBox19.Height = 0.1667!
        Me.CheckBox19.Left = 0.028!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Style = ""
        Me.CheckBox19.Text = ""
        Me.CheckBox19.Top = 8.41!
        Me.CheckBox19.Width = 0.1806!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "LicenseExemptProvider"
        Me.CheckBox13.Height = 0.1667!
        Me.CheckBox13.Left = 0.028!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = ""
        Me.CheckBox13.Top = 7.8333!
        Me.CheckBox13.Width = 0.1806!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "ChildCareProvider"
        Me.CheckBox14.Height = 0.1667!
        Me.CheckBox14.Left = 0.028!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = ""
        Me.CheckBox14.Top = 7.23!
        Me.CheckBox14.Width = 0.1806!
        '
        'CheckBox15
        '
        Me.CheckBox15.DataField = "ChildrenDisqualified"
        Me.CheckBox15.Height = 0.1667!
        Me.CheckBox15.Left = 0.028!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = ""
        Me.CheckBox15.Top = 6.81!
        Me.CheckBox15.Width = 0.1806!
        '
        'CheckBox18
        '
        Me.CheckBox18.DataField = "ChildCareAuthorization"
        Me.CheckBox18.Height = 0.1667!
        Me.CheckBox18.Left = 0.028!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Style = ""
        Me.CheckBox18.Text = ""
        Me.CheckBox18.Top = 6.35!
        Me.CheckBox18.Width = 0.1806!
        '
        'CheckBox17
        '
        Me.CheckBox17.DataField = "DaysHoursChange"
        Me.CheckBox17.Height = 0.1667!
        Me.CheckBox17.Left = 0.028!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = ""
        Me.CheckBox17.Top = 5.76!
        Me.CheckBox17.Width = 0.1806!
        '
        'CheckBox16
        '
        Me.CheckBox16.DataField = "Children"
        Me.CheckBox16.Height = 0.1667!
        Me.CheckBox16.Left = 0.028!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = ""
        Me.CheckBox16.Top = 4.17!
        Me.CheckBox16.Width = 0.1806!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Visible = False
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label109, Me.Label55, Me.Label50, Me.Label48, Me.Label7, Me.Label1, Me.Box11, Me.Label3, Me.Label5, Me.Label9, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label11, Me.Label309, Me.Label23, Me.Label13, Me.Label27, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label311, Me.Label15, Me.Label24, Me.Label25, Me.Label38, Me.Label26, Me.Label28, Me.Label41, Me.Label35, Me.Label312, Me.Label45, Me.Label313, Me.Label49, Me.Label52, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label72, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Label78, Me.Label79, Me.Label82, Me.Line83, Me.Label85, Me.Label87, Me.Label89, Me.Label91, Me.Line92, Me.Label93, Me.Line94, Me.Line95, Me.Line96, Me.Line97, Me.Line98, Me.Line99, Me.Label102, Me.Label104, Me.Label105, Me.Line106, Me.Line107, Me.Label110, Me.Line111, Me.Line112, Me.Line113, Me.Line114, Me.Line115, Me.Line116, Me.Line117, Me.Line118, Me.Line119, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.Label126, Me.Label127, Me.Label128, Me.Label131, Me.Label132, Me.Line133, Me.Line134, Me.Line135, Me.Line136, Me.Label137, Me.Label138, Me.Label139, Me.Label140, Me.Label141, Me.Line142, Me.txtHearingAddress1, Me.txtHearingAddress2, Me.txtHearingCityStateZipCode, Me.txtLocalLegalAidAddress1, Me.txtLocalLegalAidAddress, Me.txtLocalLegalAidCityStateZipCode, Me.Label314, Me.Label36, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox9})
        Me.GroupFooter1.Height = 10.16667!
        Me.GroupFooter1.Name = "GroupFooter1"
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
        Me.Label109.Width = 3.677333!
        '
        'Label55
        '
        Me.Label55.Height = 0.75!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.0!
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
        Me.Label50.Left = 0.0!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label50.Tag = ""
        Me.Label50.Text = "                             Your welfare office will give you information when you ask for it."
        Me.Label50.Top = 8.666667!
        Me.Label50.Width = 3.958333!
        '
        'Label48
        '
        Me.Label48.Height = 0.75!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.0!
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
        Me.Label7.Left = 0.04166668!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.Top = 0.2916667!
        Me.Label7.Width = 4.083333!
        '
        'Label1
        '
        Me.Label1.Height = 0.25!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.04166668!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "YOUR HEARING RIGHTS"
        Me.Label1.Top = 0.04166668!
        Me.Label1.Width = 2.458333!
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
        Me.Box11.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, System.Nullable(Of Single)), Nothing, Nothing, Nothing, Nothing)
        Me.Box11.Tag = ""
        Me.Box11.Top = 0.0!
        Me.Box11.Width = 4.166667!
        '
        'Label3
        '
        Me.Label3.Height = 0.3333333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "If you ask for a hearing before an action on Cash Aid," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Medi-Cal, Food Stamps, or Chil" &
    "d Care takes place:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label3.Top = 1.083333!
        Me.Label3.Width = 4.166667!
        '
        'Label5
        '
        Me.Label5.Height = 0.3333333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.1666667!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Your Cash Aid or Medi-Cal will stay the same while you wait for a hearing."
        Me.Label5.Top = 1.416667!
        Me.Label5.Width = 3.5!
        '
        'Label9
        '
        Me.Label9.Height = 0.3333333!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.1666667!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Your Child Care Services may stay the same while you wait for a hearing."
        Me.Label9.Top = 1.75!
        Me.Label9.Width = 3.5!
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
        Me.Label18.Left = 0.0!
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
        Me.Label19.Left = 0.0!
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
        Me.Label20.Left = 0.0!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label20.Tag = ""
        Me.Label20.Text = "*"
        Me.Label20.Top = 2.083333!
        Me.Label20.Width = 0.1666667!
        '
        'Label11
        '
        Me.Label11.Height = 0.3333333!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.0!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "If the hearing decision says we are right, you will owe us for any" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "extra C" &
    "ash Aid, Food Stamps or Child Care Services you got." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label11.Top = 2.541667!
        Me.Label11.Width = 3.875!
        '
        'Label309
        '
        Me.Label309.Height = 0.1666667!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 0.0!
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
        'Label13
        '
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 1.333333!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Cash Aid"
        Me.Label13.Top = 3.041667!
        Me.Label13.Width = 0.5833333!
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
        Me.Label30.Left = 0.0!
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
        Me.Label31.Left = 0.0!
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
        Me.Label32.Left = 0.0!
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
        Me.Label33.Text = "To get those supportive services, you must go to the activity the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "county told you to attend." &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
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
        'Label15
        '
        Me.Label15.Height = 0.3333333!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.0!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label15.Tag = ""
        Me.Label15.Text = "*"
        Me.Label15.Top = 5.166667!
        Me.Label15.Width = 0.1666667!
        '
        'Label24
        '
        Me.Label24.Height = 0.5!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.0!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label24.Tag = ""
        Me.Label24.Text = "*"
        Me.Label24.Top = 5.5!
        Me.Label24.Width = 0.1666667!
        '
        'Label25
        '
        Me.Label25.Height = 0.1666667!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.0!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoration" &
    ": underline"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Cal-Learn:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label25.Top = 6.083333!
        Me.Label25.Width = 4.166667!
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
        'Label26
        '
        Me.Label26.Height = 0.3333333!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.1666667!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label26.Tag = ""
        Me.Label26.Text = "We will only pay for Cal-Learn supportive services for an approved activity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label26.Top = 6.583333!
        Me.Label26.Width = 3.583333!
        '
        'Label28
        '
        Me.Label28.Height = 0.3333333!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.0!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label28.Tag = ""
        Me.Label28.Text = "*"
        Me.Label28.Top = 6.25!
        Me.Label28.Width = 0.1666667!
        '
        'Label41
        '
        Me.Label41.Height = 0.3333333!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.0!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label41.Tag = ""
        Me.Label41.Text = "*"
        Me.Label41.Top = 6.583333!
        Me.Label41.Width = 0.1666667!
        '
        'Label35
        '
        Me.Label35.Height = 0.1666667!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.0!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label35.Tag = ""
        Me.Label35.Text = "OTHER INFORMATION"
        Me.Label35.Top = 7.041667!
        Me.Label35.Width = 4.166667!
        '
        'Label312
        '
        Me.Label312.Height = 0.1666667!
        Me.Label312.HyperLink = Nothing
        Me.Label312.Left = 0.0!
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
        Me.Label45.Left = 0.0!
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
        Me.Label313.Left = 0.0!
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
        Me.Label49.Left = 0.0!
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
        Me.Label52.Left = 0.0!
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
        Me.Label58.Left = 0.0!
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
        Me.Label59.Left = 0.0!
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
        Me.Label60.Left = 0.0!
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
        Me.Label61.Left = 0.0!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label61.Tag = ""
        Me.Label61.Text = "If we told you we will pay your other supportive services, they will be paid in th" &
    "e amount and in the way we told you in this notice."
        Me.Label61.Top = 4.833333!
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
        Me.Label62.Top = 0.04166668!
        Me.Label62.Width = 3.719!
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
        Me.Label63.Top = 0.3333333!
        Me.Label63.Width = 3.552333!
        '
        'Label66
        '
        Me.Label66.Height = 0.3333333!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 4.416667!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label66.Tag = ""
        Me.Label66.Text = "Make a copy of the front and back of this page for your records.  If you ask, you" &
    "r worker will get you a copy of this page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label66.Top = 0.5!
        Me.Label66.Width = 3.552333!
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
        Me.Label67.Width = 3.552333!
        '
        'Label68
        '
        Me.Label68.Height = 0.5!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 4.416667!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label68.Tag = ""
        Me.Label68.Text = "OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Call toll free: 1-800-952-5253 or for hearing or speech impaired who " &
    "use TDD, 1-800-952-8349."
        Me.Label68.Top = 1.583333!
        Me.Label68.Width = 3.552333!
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
        Me.Label69.Width = 3.719!
        '
        'Label72
        '
        Me.Label72.Height = 0.3333333!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 4.25!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label72.Tag = ""
        Me.Label72.Text = "If you do not want to go to the hearing alone, you can bring a friend or someone " &
    "with you."
        Me.Label72.Top = 3.333333!
        Me.Label72.Width = 3.719!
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
        Me.Label73.Top = 0.3333333!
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
        Me.Label78.Width = 3.719!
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
        Me.Label89.Left = 6.333333!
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
        Me.Line94.Top = 4.958333!
        Me.Line94.Width = 2.875!
        Me.Line94.X1 = 5.125!
        Me.Line94.X2 = 8.0!
        Me.Line94.Y1 = 4.958333!
        Me.Line94.Y2 = 4.958333!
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
        Me.Line97.Top = 5.583333!
        Me.Line97.Width = 3.75!
        Me.Line97.X1 = 4.25!
        Me.Line97.X2 = 8.0!
        Me.Line97.Y1 = 5.583333!
        Me.Line97.Y2 = 5.583333!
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
        Me.Line99.Width = 3.875!
        Me.Line99.X1 = 4.25!
        Me.Line99.X2 = 8.125!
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
        Me.Label102.Width = 3.594334!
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
        Me.Line106.Left = 5.958333!
        Me.Line106.LineWeight = 0.0!
        Me.Line106.Name = "Line106"
        Me.Line106.Tag = ""
        Me.Line106.Top = 6.791667!
        Me.Line106.Width = 2.041667!
        Me.Line106.X1 = 5.958333!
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
        Me.Label124.Width = 0.5189999!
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
        Me.Line135.Height = 0.0!
        Me.Line135.Left = 4.25!
        Me.Line135.LineWeight = 0.0!
        Me.Line135.Name = "Line135"
        Me.Line135.Tag = ""
        Me.Line135.Top = 9.333333!
        Me.Line135.Width = 3.75!
        Me.Line135.X1 = 4.25!
        Me.Line135.X2 = 8.0!
        Me.Line135.Y1 = 9.333333!
        Me.Line135.Y2 = 9.333333!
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
        Me.Label141.Left = 7.440001!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label141.Tag = ""
        Me.Label141.Text = "ZIP CODE"
        Me.Label141.Top = 9.583!
        Me.Label141.Width = 0.5599998!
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
        Me.txtHearingAddress1.DataField = "HearingAddress1"
        Me.txtHearingAddress1.Height = 0.1666667!
        Me.txtHearingAddress1.Left = 4.5!
        Me.txtHearingAddress1.Name = "txtHearingAddress1"
        Me.txtHearingAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtHearingAddress1.Tag = ""
        Me.txtHearingAddress1.Text = "HearingAddress1"
        Me.txtHearingAddress1.Top = 1.041667!
        Me.txtHearingAddress1.Width = 3.469!
        '
        'txtHearingAddress2
        '
        Me.txtHearingAddress2.DataField = "HearingAddress2"
        Me.txtHearingAddress2.Height = 0.1666667!
        Me.txtHearingAddress2.Left = 4.5!
        Me.txtHearingAddress2.Name = "txtHearingAddress2"
        Me.txtHearingAddress2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtHearingAddress2.Tag = ""
        Me.txtHearingAddress2.Text = "HearingAddress2"
        Me.txtHearingAddress2.Top = 1.208333!
        Me.txtHearingAddress2.Width = 3.469!
        '
        'txtHearingCityStateZipCode
        '
        Me.txtHearingCityStateZipCode.DataField = "HearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Height = 0.1666667!
        Me.txtHearingCityStateZipCode.Left = 4.5!
        Me.txtHearingCityStateZipCode.Name = "txtHearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtHearingCityStateZipCode.Tag = ""
        Me.txtHearingCityStateZipCode.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
        Me.txtHearingCityStateZipCode.Top = 1.375!
        Me.txtHearingCityStateZipCode.Width = 3.469!
        '
        'txtLocalLegalAidAddress1
        '
        Me.txtLocalLegalAidAddress1.DataField = "LocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Height = 0.1666667!
        Me.txtLocalLegalAidAddress1.Left = 4.5!
        Me.txtLocalLegalAidAddress1.Name = "txtLocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtLocalLegalAidAddress1.Tag = ""
        Me.txtLocalLegalAidAddress1.Text = "LocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Top = 2.792!
        Me.txtLocalLegalAidAddress1.Width = 3.469!
        '
        'txtLocalLegalAidAddress
        '
        Me.txtLocalLegalAidAddress.DataField = "LocalLegalAidAddress2"
        Me.txtLocalLegalAidAddress.Height = 0.1666667!
        Me.txtLocalLegalAidAddress.Left = 4.5!
        Me.txtLocalLegalAidAddress.Name = "txtLocalLegalAidAddress"
        Me.txtLocalLegalAidAddress.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtLocalLegalAidAddress.Tag = ""
        Me.txtLocalLegalAidAddress.Text = "LocalLegalAidAddress2"
        Me.txtLocalLegalAidAddress.Top = 2.958333!
        Me.txtLocalLegalAidAddress.Width = 3.469!
        '
        'txtLocalLegalAidCityStateZipCode
        '
        Me.txtLocalLegalAidCityStateZipCode.DataField = "LocalLegalAidCityStateZipCode"
        Me.txtLocalLegalAidCityStateZipCode.Height = 0.1666667!
        Me.txtLocalLegalAidCityStateZipCode.Left = 4.5!
        Me.txtLocalLegalAidCityStateZipCode.Name = "txtLocalLegalAidCityStateZipCode"
        Me.txtLocalLegalAidCityStateZipCode.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtLocalLegalAidCityStateZipCode.Tag = ""
        Me.txtLocalLegalAidCityStateZipCode.Text = "=FixCityStateZip([LocalLegalAidCity],[LocalLegalAidState],[LocalLegalAidZipCode])"
        Me.txtLocalLegalAidCityStateZipCode.Top = 3.125!
        Me.txtLocalLegalAidCityStateZipCode.Width = 3.469!
        '
        'Label314
        '
        Me.Label314.Height = 0.125!
        Me.Label314.HyperLink = Nothing
        Me.Label314.Left = 0.0!
        Me.Label314.Name = "Label314"
        Me.Label314.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
        Me.Label314.Tag = ""
        Me.Label314.Text = "NA BACK 9"
        Me.Label314.Top = 10.04167!
        Me.Label314.Width = 0.5!
        '
        'Label36
        '
        Me.Label36.Height = 0.125!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.5!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label36.Tag = ""
        Me.Label36.Text = "(REPLACES NA BACK 8 AND EP 5) REQUIRED FORM - NO SUBSTITUTE PERMITTED"
        Me.Label36.Top = 10.04167!
        Me.Label36.Width = 4.25!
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
        Me.CheckBox3.Left = 3.0833!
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
        Me.CheckBox5.Left = 5.0833!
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
        'FamilyNOAReport_DALLAFEN_ELRATIA_ST114
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
    "rt2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_ELRATIA_ST114]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.179!
        Me.PageSettings.Margins.Right = 0.179!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
            "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOADate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label244, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label247, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label251, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label253, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label257, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text260, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text261, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text262, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text265, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text263, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text282, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text323, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text324, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text325, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text326, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text327, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text328, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label267, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label268, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub

End Class

Partial Public Class FamilyNOAReport_ZALDEMEX_Default
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZALDEMEX_Default))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox16 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox32 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox33 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox34 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox35 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox36 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox45 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.FamilyNOAID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.AppealDetailFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox20 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyPhoneExt = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label334 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.HearingAgencyStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAppealsContact = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Header4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SubReport1 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line43 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line44 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Footer = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPTFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFTFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFamilyFee = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPTFee = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFTFee = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtNOAText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SignImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox17 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox18 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox19 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line33 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line34 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line35 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line36 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line38 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line39 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line40 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line41 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line42 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox37 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox38 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox39 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox40 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox41 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox42 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox21 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox22 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.TextBox43 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox44 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader6 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter6 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox46 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyNOAID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhoneExt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label334, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HearingAgencyStreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAppealsContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHearingPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPTFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFTFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPTFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFTFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOAText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label70, Me.Label72})
        Me.PageHeader.Height = 0.2250333!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label70
        '
        Me.Label70.Height = 0.183!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 0.0!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-size: 11pt; font-weight: normal; vertical-align: middle; ddo-char-set: 1"
        Me.Label70.Text = "State of California  – Health and Human Services Agency"
        Me.Label70.Top = 0.0!
        Me.Label70.Width = 4.4!
        '
        'Label72
        '
        Me.Label72.Height = 0.183!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 4.949!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "font-size: 11pt; font-weight: normal; vertical-align: middle; ddo-char-set: 1"
        Me.Label72.Text = "California Department of Social Services"
        Me.Label72.Top = 0.0!
        Me.Label72.Width = 2.864!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line16, Me.Label30, Me.CheckBox9, Me.CheckBox10, Me.CheckBox14, Me.CheckBox15, Me.CheckBox16, Me.Line18, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.Line11})
        Me.Detail.Height = 1.744!
        Me.Detail.Name = "Detail"
        '
        'Line16
        '
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 0.0!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 5.065!
        Me.Line16.Width = 8.012001!
        Me.Line16.X1 = 0.0!
        Me.Line16.X2 = 8.012001!
        Me.Line16.Y1 = 5.065!
        Me.Line16.Y2 = 5.065!
        '
        'Label30
        '
        Me.Label30.Height = 0.219!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.002!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-size: 13pt; font-weight: bold; vertical-align: middle; ddo-char-set: 1"
        Me.Label30.Text = "5. BASIS FOR FAMILY ELIGIBILITY FOR SERVICES"
        Me.Label30.Top = 0.075!
        Me.Label30.Width = 6.107!
        '
        'CheckBox9
        '
        Me.CheckBox9.DataField = "EligibleCPS"
        Me.CheckBox9.Height = 0.2!
        Me.CheckBox9.Left = 0.286!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.CheckBox9.Text = ""
        Me.CheckBox9.Top = 0.382!
        Me.CheckBox9.Width = 0.1869998!
        '
        'CheckBox10
        '
        Me.CheckBox10.DataField = "EligibleCurrentAid"
        Me.CheckBox10.Height = 0.2!
        Me.CheckBox10.Left = 0.286!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.CheckBox10.Text = ""
        Me.CheckBox10.Top = 0.582!
        Me.CheckBox10.Width = 0.1870001!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "EligibleRisk"
        Me.CheckBox14.Height = 0.2419999!
        Me.CheckBox14.Left = 0.286!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.CheckBox14.Text = ""
        Me.CheckBox14.Top = 0.782!
        Me.CheckBox14.Width = 0.1869998!
        '
        'CheckBox15
        '
        Me.CheckBox15.DataField = "EligibleHomeless"
        Me.CheckBox15.Height = 0.2!
        Me.CheckBox15.Left = 0.286!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.CheckBox15.Text = ""
        Me.CheckBox15.Top = 1.424!
        Me.CheckBox15.Width = 0.1869998!
        '
        'CheckBox16
        '
        Me.CheckBox16.DataField = "EligibleIncome"
        Me.CheckBox16.Height = 0.2260001!
        Me.CheckBox16.Left = 0.286!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.CheckBox16.Text = ""
        Me.CheckBox16.Top = 1.024!
        Me.CheckBox16.Width = 0.1869998!
        '
        'Line18
        '
        Me.Line18.Height = 5.960464E-07!
        Me.Line18.Left = 0.0!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 0.2939993!
        Me.Line18.Width = 8.0!
        Me.Line18.X1 = 0.0!
        Me.Line18.X2 = 8.0!
        Me.Line18.Y1 = 0.2939999!
        Me.Line18.Y2 = 0.2939993!
        '
        'TextBox32
        '
        Me.TextBox32.Height = 0.2!
        Me.TextBox32.Left = 0.611!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox32.Text = "Recipient of Child Protective Services"
        Me.TextBox32.Top = 0.382!
        Me.TextBox32.Width = 6.05!
        '
        'TextBox33
        '
        Me.TextBox33.Height = 0.2!
        Me.TextBox33.Left = 0.611!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox33.Text = "Current Aid Recipient"
        Me.TextBox33.Top = 0.582!
        Me.TextBox33.Width = 4.475!
        '
        'TextBox34
        '
        Me.TextBox34.Height = 0.2420001!
        Me.TextBox34.Left = 0.611!
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox34.Text = "Child(ren) Identified as At Risk of Being Abused, Neglected, or Exploited"
        Me.TextBox34.Top = 0.782!
        Me.TextBox34.Width = 7.219!
        '
        'TextBox35
        '
        Me.TextBox35.Height = 0.3999999!
        Me.TextBox35.Left = 0.611!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox35.Text = "Income Eligible (Reference Family Fee Schedule or Income Ceiling for Admission to " &
    "State Preschool" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Programs.)"
        Me.TextBox35.Top = 1.024!
        Me.TextBox35.Width = 7.219!
        '
        'TextBox36
        '
        Me.TextBox36.Height = 0.2!
        Me.TextBox36.Left = 0.611!
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox36.Text = "Homeless"
        Me.TextBox36.Top = 1.424!
        Me.TextBox36.Width = 1.0!
        '
        'Line11
        '
        Me.Line11.Height = 1.423061E-06!
        Me.Line11.Left = 0.0!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.07499845!
        Me.Line11.Width = 7.993001!
        Me.Line11.X1 = 0.0!
        Me.Line11.X2 = 7.993001!
        Me.Line11.Y1 = 0.07499988!
        Me.Line11.Y2 = 0.07499845!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label39, Me.ReportInfo2, Me.TextBox18, Me.TextBox45})
        Me.PageFooter.Height = 0.375!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label39
        '
        Me.Label39.Height = 0.1999996!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.1030002!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-family: Arial; font-size: 11pt; font-style: normal; font-weight: normal; ddo-" &
    "char-set: 1"
        Me.Label39.Text = "CCD 7617 (8/21) Required Form - No Substitute Permitted"
        Me.Label39.Top = 0.0!
        Me.Label39.Width = 7.137!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.1667!
        Me.ReportInfo2.Left = 6.663!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-style: normal; " &
    "font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0.2!
        Me.ReportInfo2.Width = 1.3063!
        '
        'TextBox18
        '
        Me.TextBox18.DataField = "FamilyID"
        Me.TextBox18.Height = 0.2!
        Me.TextBox18.Left = 7.594!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = "0"
        Me.TextBox18.Style = "font-family: Arial; font-size: 8.25pt; font-weight: bold; text-align: right; ddo-" &
    "char-set: 0"
        Me.TextBox18.Text = "FamilyID"
        Me.TextBox18.Top = 0.0!
        Me.TextBox18.Width = 0.3990002!
        '
        'TextBox45
        '
        Me.TextBox45.Height = 0.2!
        Me.TextBox45.Left = 6.906!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.OutputFormat = "0"
        Me.TextBox45.Style = "font-family: Arial; font-size: 8.25pt; font-weight: bold; text-align: right; ddo-" &
    "char-set: 0"
        Me.TextBox45.Text = "Family ID:"
        Me.TextBox45.Top = 0.0!
        Me.TextBox45.Width = 0.6880002!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.FamilyNOAID})
        Me.ReportHeader.Height = 0.4!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.Visible = False
        '
        'FamilyNOAID
        '
        Me.FamilyNOAID.DataField = "FamilyNOAID"
        Me.FamilyNOAID.Height = 0.2!
        Me.FamilyNOAID.Left = 0.0!
        Me.FamilyNOAID.Name = "FamilyNOAID"
        Me.FamilyNOAID.Style = "font-family: Arial; font-size: 8.25pt; ddo-char-set: 0"
        Me.FamilyNOAID.Text = "FamilyNOAID"
        Me.FamilyNOAID.Top = 0.0003333241!
        Me.FamilyNOAID.Visible = False
        Me.FamilyNOAID.Width = 1.592!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label21, Me.TextBox30, Me.TextBox29, Me.CheckBox1, Me.TextBox8, Me.Label11, Me.Label23, Me.TextBox10, Me.Label18, Me.Label17, Me.TextBox7, Me.Label3, Me.CheckBox2, Me.TextBox1, Me.TextBox2, Me.Label7, Me.Label8, Me.Label9, Me.Line1, Me.Label5, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.Label6, Me.TextBox3, Me.Label10, Me.TextBox4, Me.Label13, Me.CheckBox6, Me.Line3, Me.Label12, Me.CheckBox7, Me.CheckBox8, Me.TextBox5, Me.Line4, Me.Line5, Me.Line6, Me.Label15, Me.TextBox9, Me.Label19, Me.Label20, Me.TextBox11, Me.TextBox12, Me.Label22, Me.TextBox13, Me.Label24, Me.Line9, Me.Line15, Me.Line23, Me.Line24, Me.Line25, Me.Label14, Me.Line7, Me.TextBox6, Me.Line26, Me.Line8, Me.Line29, Me.Label16, Me.Line30, Me.Label2, Me.Line21, Me.Line22, Me.TextBox31, Me.Line31})
        Me.GroupHeader1.Height = 4.607666!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label21
        '
        Me.Label21.Height = 0.2130003!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 5.687001!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: Arial; font-size: 10pt; font-style: normal; ddo-char-set: 1"
        Me.Label21.Text = "Zip"
        Me.Label21.Top = 3.716001!
        Me.Label21.Width = 1.059999!
        '
        'TextBox30
        '
        Me.TextBox30.Height = 0.6220001!
        Me.TextBox30.Left = 0.254!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox30.Text = "Services Denied" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If appealed, appeal is due by:"
        Me.TextBox30.Top = 0.8710001!
        Me.TextBox30.Width = 2.967!
        '
        'TextBox29
        '
        Me.TextBox29.Height = 0.6220001!
        Me.TextBox29.Left = 0.2479999!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox29.Text = "Services Approved to Begin :"
        Me.TextBox29.Top = 0.4490001!
        Me.TextBox29.Width = 2.626!
        '
        'CheckBox1
        '
        Me.CheckBox1.CheckAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox1.DataField = "InitialApproval"
        Me.CheckBox1.Height = 0.222!
        Me.CheckBox1.Left = 0.052!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = "font-size: 9pt; ddo-char-set: 1"
        Me.CheckBox1.Text = "                  "
        Me.CheckBox1.Top = 0.449!
        Me.CheckBox1.Width = 0.1870001!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "FamilyName"
        Me.TextBox8.Height = 0.2!
        Me.TextBox8.Left = 0.03900001!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "font-family: Arial; font-size: 11pt; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox8.Text = "FamilyName"
        Me.TextBox8.Top = 3.506001!
        Me.TextBox8.Width = 3.906!
        '
        'Label11
        '
        Me.Label11.Height = 0.2!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.065!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: Arial; font-size: 11pt; font-style: normal; ddo-char-set: 1"
        Me.Label11.Text = "Recipient’s Initials:"
        Me.Label11.Top = 2.76!
        Me.Label11.Width = 1.647!
        '
        'Label23
        '
        Me.Label23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Height = 0.2900006!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.014!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-size: 13pt; font-weight: bold; vertical-align: top; ddo-char-set: 1"
        Me.Label23.Text = "4. APPROVED CHILD CARE SERVICES"
        Me.Label23.Top = 4.309!
        Me.Label23.Width = 8.0!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "SecondaryName"
        Me.TextBox10.Height = 0.1849999!
        Me.TextBox10.Left = 4.07!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "font-family: Arial; font-size: 11pt; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox10.Text = "SecondaryName"
        Me.TextBox10.Top = 3.521001!
        Me.TextBox10.Width = 3.885!
        '
        'Label18
        '
        Me.Label18.Height = 0.2230001!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.1370005!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: Arial; font-size: 10pt; font-style: normal; ddo-char-set: 1"
        Me.Label18.Text = "Address"
        Me.Label18.Top = 3.716001!
        Me.Label18.Width = 0.784!
        '
        'Label17
        '
        Me.Label17.Height = 0.2!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.026!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: Arial; font-size: 10pt; font-style: normal; ddo-char-set: 1"
        Me.Label17.Text = "Parent/Caretaker A"
        Me.Label17.Top = 3.306001!
        Me.Label17.Width = 1.527!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "TrackingNumber"
        Me.TextBox7.Height = 0.2!
        Me.TextBox7.Left = 6.416!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "font-family: Arial; font-size: 11pt; ddo-char-set: 1"
        Me.TextBox7.Text = "TrackingNumber"
        Me.TextBox7.Top = 2.76!
        Me.TextBox7.Width = 1.527002!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.052!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 11pt; font-style: italic; font-weight: normal; ddo-char-set: 1"
        Me.Label3.Text = "1.A. Application for Services"
        Me.Label3.Top = 0.219!
        Me.Label3.Width = 2.114!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "Denied"
        Me.CheckBox2.Height = 0.2189998!
        Me.CheckBox2.Left = 0.02400003!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = "font-size: 9pt; ddo-char-set: 1"
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 0.8710001!
        Me.CheckBox2.Width = 0.2299998!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "CertStartDate"
        Me.TextBox1.Height = 0.2!
        Me.TextBox1.Left = 2.241!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = "MM/dd/yyyy"
        Me.TextBox1.Style = "font-size: 10pt; ddo-char-set: 1"
        Me.TextBox1.Text = "CertStartDate"
        Me.TextBox1.Top = 0.449!
        Me.TextBox1.Width = 1.342!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "AppealDate1"
        Me.TextBox2.Height = 0.2!
        Me.TextBox2.Left = 2.247!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = "MM/dd/yyyy"
        Me.TextBox2.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox2.Text = "AppealDate1"
        Me.TextBox2.Top = 1.108!
        Me.TextBox2.Width = 1.267!
        '
        'Label7
        '
        Me.Label7.Height = 0.371!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.057!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 11pt; font-style: italic; text-align: left; ddo-char-set: 1"
        Me.Label7.Text = "(Note: Appeal Instructions are on page 3.)"
        Me.Label7.Top = 1.55!
        Me.Label7.Width = 3.859!
        '
        'Label8
        '
        Me.Label8.Height = 0.2!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 2.409!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 10pt; ddo-char-set: 1"
        Me.Label8.Text = "Date"
        Me.Label8.Top = 1.275!
        Me.Label8.Width = 0.4580002!
        '
        'Label9
        '
        Me.Label9.Height = 0.2!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 2.482!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 10pt; ddo-char-set: 1"
        Me.Label9.Text = "Date"
        Me.Label9.Top = 0.649!
        Me.Label9.Width = 0.4580002!
        '
        'Line1
        '
        Me.Line1.Height = 1.785!
        Me.Line1.Left = 3.916!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.219!
        Me.Line1.Width = 0.0!
        Me.Line1.X1 = 3.916!
        Me.Line1.X2 = 3.916!
        Me.Line1.Y1 = 2.004!
        Me.Line1.Y2 = 0.219!
        '
        'Label5
        '
        Me.Label5.Height = 0.2!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.031!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 11pt; font-style: normal; font-weight: normal; ddo-char-set: 1"
        Me.Label5.Text = "1.B. Recipient of Services"
        Me.Label5.Top = 0.219!
        Me.Label5.Width = 2.323!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "Terminated"
        Me.CheckBox3.Height = 0.2!
        Me.CheckBox3.Left = 4.031!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.CheckBox3.Text = "Termination of Service"
        Me.CheckBox3.Top = 0.6190001!
        Me.CheckBox3.Width = 2.927!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "Change"
        Me.CheckBox4.Height = 0.2!
        Me.CheckBox4.Left = 4.031!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.CheckBox4.Text = "Change in Service"
        Me.CheckBox4.Top = 0.4190001!
        Me.CheckBox4.Width = 2.927!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "DelinquentFee"
        Me.CheckBox5.Height = 0.2520001!
        Me.CheckBox5.Left = 4.031!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.CheckBox5.Text = "Termination of Service for Delinquent Fees"
        Me.CheckBox5.Top = 0.819!
        Me.CheckBox5.Width = 3.563!
        '
        'Label6
        '
        Me.Label6.Height = 0.2!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.022001!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: Arial; font-size: 11pt; font-style: normal; ddo-char-set: 1"
        Me.Label6.Text = "Effective Date of Action:"
        Me.Label6.Top = 1.243!
        Me.Label6.Width = 2.424!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "EffectiveDate"
        Me.TextBox3.Height = 0.2189999!
        Me.TextBox3.Left = 5.713!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = "MM/dd/yyyy"
        Me.TextBox3.Style = "font-family: Arial; font-size: 11pt; ddo-char-set: 1"
        Me.TextBox3.Text = "EffectiveDate"
        Me.TextBox3.Top = 1.243!
        Me.TextBox3.Width = 1.342!
        '
        'Label10
        '
        Me.Label10.Height = 0.4589998!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.04!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: Arial; font-size: 11pt; font-style: normal; ddo-char-set: 1"
        Me.Label10.Text = "If appealed, date appeal is due by:"
        Me.Label10.Top = 1.462!
        Me.Label10.Width = 3.613001!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "AppealDate2"
        Me.TextBox4.Height = 0.2180001!
        Me.TextBox4.Left = 6.354!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = "MM/dd/yyyy"
        Me.TextBox4.Style = "font-family: Arial; font-size: 11pt; ddo-char-set: 1"
        Me.TextBox4.Text = "AppealDate2"
        Me.TextBox4.Top = 1.475!
        Me.TextBox4.Width = 1.342!
        '
        'Label13
        '
        Me.Label13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.3019999!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.0!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 13pt; font-weight: bold; vertical-align: middle; ddo-char-set: 1"
        Me.Label13.Text = "2. DISTRIBUTION OF NOTICE"
        Me.Label13.Top = 2.004!
        Me.Label13.Width = 8.0!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "Given"
        Me.CheckBox6.Height = 0.2!
        Me.CheckBox6.Left = 0.052!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = "font-size: 9pt; ddo-char-set: 1"
        Me.CheckBox6.Text = ""
        Me.CheckBox6.Top = 2.36!
        Me.CheckBox6.Width = 0.196!
        '
        'Line3
        '
        Me.Line3.Height = 0.7060001!
        Me.Line3.Left = 2.166!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 2.306!
        Me.Line3.Width = 0.0!
        Me.Line3.X1 = 2.166!
        Me.Line3.X2 = 2.166!
        Me.Line3.Y1 = 3.012!
        Me.Line3.Y2 = 2.306!
        '
        'Label12
        '
        Me.Label12.Height = 0.2!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 2.239!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: Arial; font-size: 11pt; font-style: normal; ddo-char-set: 1"
        Me.Label12.Text = "Notice Mailed:"
        Me.Label12.Top = 2.345!
        Me.Label12.Width = 1.594!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "Mailed"
        Me.CheckBox7.Height = 0.2!
        Me.CheckBox7.Left = 2.405!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.CheckBox7.Text = "First Class"
        Me.CheckBox7.Top = 2.56!
        Me.CheckBox7.Width = 2.156!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "OtherDistribution"
        Me.CheckBox8.Height = 0.2!
        Me.CheckBox8.Left = 2.395!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.CheckBox8.Text = "Other:"
        Me.CheckBox8.Top = 2.76!
        Me.CheckBox8.Width = 0.627!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "OtherDistributionDesc"
        Me.TextBox5.Height = 0.2!
        Me.TextBox5.Left = 3.022!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "font-family: Arial; font-size: 11pt; ddo-char-set: 1"
        Me.TextBox5.Text = "OtherDistributionDesc"
        Me.TextBox5.Top = 2.76!
        Me.TextBox5.Width = 1.445!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 1.281!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 3.012!
        Me.Line4.Width = 0.7729999!
        Me.Line4.X1 = 1.281!
        Me.Line4.X2 = 2.054!
        Me.Line4.Y1 = 3.012!
        Me.Line4.Y2 = 3.012!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.033!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 3.012!
        Me.Line5.Width = 7.943!
        Me.Line5.X1 = 0.033!
        Me.Line5.X2 = 7.976!
        Me.Line5.Y1 = 3.012!
        Me.Line5.Y2 = 3.012!
        '
        'Line6
        '
        Me.Line6.Height = 0.7060001!
        Me.Line6.Left = 4.632999!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 2.306!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 4.632999!
        Me.Line6.X2 = 4.632999!
        Me.Line6.Y1 = 3.012!
        Me.Line6.Y2 = 2.306!
        '
        'Label15
        '
        Me.Label15.Height = 0.2!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 6.416!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Arial; font-size: 11pt; font-style: normal; ddo-char-set: 1"
        Me.Label15.Text = "Tracking No."
        Me.Label15.Top = 2.345!
        Me.Label15.Width = 1.555!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "StreetAddress"
        Me.TextBox9.Height = 0.2399999!
        Me.TextBox9.Left = 0.1269999!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "font-family: Arial; font-size: 11pt; white-space: nowrap; ddo-char-set: 1; ddo-wr" &
    "ap-mode: nowrap"
        Me.TextBox9.Text = "StreetAddress"
        Me.TextBox9.Top = 3.994001!
        Me.TextBox9.Width = 3.607001!
        '
        'Label19
        '
        Me.Label19.Height = 0.2!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 4.064!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: Arial; font-size: 10pt; font-style: normal; ddo-char-set: 1"
        Me.Label19.Text = "Parent/Caretaker B"
        Me.Label19.Top = 3.306001!
        Me.Label19.Width = 1.812!
        '
        'Label20
        '
        Me.Label20.Height = 0.2230001!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.868001!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: Arial; font-size: 10pt; font-style: normal; ddo-char-set: 1"
        Me.Label20.Text = "City"
        Me.Label20.Top = 3.716001!
        Me.Label20.Width = 0.825!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "CityState"
        Me.TextBox11.Height = 0.2399999!
        Me.TextBox11.Left = 3.866!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "font-family: Arial; font-size: 11pt; white-space: nowrap; ddo-char-set: 1; ddo-wr" &
    "ap-mode: nowrap"
        Me.TextBox11.Text = "CityState"
        Me.TextBox11.Top = 3.994001!
        Me.TextBox11.Width = 1.770001!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "ZipCode"
        Me.TextBox12.Height = 0.2399999!
        Me.TextBox12.Left = 5.687!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "font-family: Arial; font-size: 11pt; white-space: nowrap; ddo-char-set: 1; ddo-wr" &
    "ap-mode: nowrap"
        Me.TextBox12.Text = "ZipCode"
        Me.TextBox12.Top = 3.989001!
        Me.TextBox12.Width = 1.008001!
        '
        'Label22
        '
        Me.Label22.Height = 0.2130001!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 6.802001!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: Arial; font-size: 10pt; font-style: normal; ddo-char-set: 1"
        Me.Label22.Text = "Telephone "
        Me.Label22.Top = 3.716001!
        Me.Label22.Width = 0.816!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "PrimaryHomePhone"
        Me.TextBox13.Height = 0.2399999!
        Me.TextBox13.Left = 6.792!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.OutputFormat = "###-###-####"
        Me.TextBox13.Style = "font-family: Arial; font-size: 11pt; white-space: nowrap; ddo-char-set: 1; ddo-wr" &
    "ap-mode: nowrap"
        Me.TextBox13.Text = "PrimaryHomePhone"
        Me.TextBox13.Top = 3.994001!
        Me.TextBox13.Width = 1.203!
        '
        'Label24
        '
        Me.Label24.Height = 0.1667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 3.428!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-size: 11pt; font-weight: normal; vertical-align: middle; ddo-char-set: 1"
        Me.Label24.Text = " (Complete all information for each child approved for services.)"
        Me.Label24.Top = 4.309!
        Me.Label24.Width = 4.517!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 0.014!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 4.234!
        Me.Line9.Width = 8.0!
        Me.Line9.X1 = 0.014!
        Me.Line9.X2 = 8.014!
        Me.Line9.Y1 = 4.234!
        Me.Line9.Y2 = 4.234!
        '
        'Line15
        '
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 2.241!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 0.649!
        Me.Line15.Width = 1.342!
        Me.Line15.X1 = 2.241!
        Me.Line15.X2 = 3.583!
        Me.Line15.Y1 = 0.649!
        Me.Line15.Y2 = 0.649!
        '
        'Line23
        '
        Me.Line23.Height = 0.0!
        Me.Line23.Left = 2.172!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 1.275!
        Me.Line23.Width = 1.342!
        Me.Line23.X1 = 2.172!
        Me.Line23.X2 = 3.514!
        Me.Line23.Y1 = 1.275!
        Me.Line23.Y2 = 1.275!
        '
        'Line24
        '
        Me.Line24.Height = 0.0!
        Me.Line24.Left = 6.354!
        Me.Line24.LineWeight = 1.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 1.642!
        Me.Line24.Width = 1.342!
        Me.Line24.X1 = 6.354!
        Me.Line24.X2 = 7.696!
        Me.Line24.Y1 = 1.642!
        Me.Line24.Y2 = 1.642!
        '
        'Line25
        '
        Me.Line25.Height = 0.0!
        Me.Line25.Left = 5.713!
        Me.Line25.LineWeight = 1.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 1.443!
        Me.Line25.Width = 1.342!
        Me.Line25.X1 = 5.713!
        Me.Line25.X2 = 7.055!
        Me.Line25.Y1 = 1.443!
        Me.Line25.Y2 = 1.443!
        '
        'Label14
        '
        Me.Label14.Height = 0.3319997!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.669!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: Arial; font-size: 11pt; font-style: normal; ddo-char-set: 1"
        Me.Label14.Text = "Date Notice Given or Mailed: "
        Me.Label14.Top = 2.345!
        Me.Label14.Width = 1.747!
        '
        'Line7
        '
        Me.Line7.Height = 0.7060001!
        Me.Line7.Left = 6.321!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 2.306!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 6.321!
        Me.Line7.X2 = 6.321!
        Me.Line7.Y1 = 3.012!
        Me.Line7.Y2 = 2.306!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "GiveDate"
        Me.TextBox6.Height = 0.2!
        Me.TextBox6.Left = 4.669!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = "MM/dd/yyyy"
        Me.TextBox6.Style = "font-family: Arial; font-size: 11pt; ddo-char-set: 1"
        Me.TextBox6.Text = "GiveDate"
        Me.TextBox6.Top = 2.76!
        Me.TextBox6.Width = 1.594!
        '
        'Line26
        '
        Me.Line26.Height = 0.4100001!
        Me.Line26.Left = 4.005!
        Me.Line26.LineWeight = 1.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 3.306001!
        Me.Line26.Width = 0.0!
        Me.Line26.X1 = 4.005!
        Me.Line26.X2 = 4.005!
        Me.Line26.Y1 = 3.716001!
        Me.Line26.Y2 = 3.306001!
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 0.024!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 3.716001!
        Me.Line8.Width = 8.0!
        Me.Line8.X1 = 0.024!
        Me.Line8.X2 = 8.024!
        Me.Line8.Y1 = 3.716001!
        Me.Line8.Y2 = 3.716001!
        '
        'Line29
        '
        Me.Line29.Height = 0.5180001!
        Me.Line29.Left = 3.797!
        Me.Line29.LineWeight = 1.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 3.716001!
        Me.Line29.Width = 0.0!
        Me.Line29.X1 = 3.797!
        Me.Line29.X2 = 3.797!
        Me.Line29.Y1 = 4.234001!
        Me.Line29.Y2 = 3.716001!
        '
        'Label16
        '
        Me.Label16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Height = 0.294!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.033!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 13pt; font-weight: bold; vertical-align: middle; ddo-char-set: 1"
        Me.Label16.Text = "3. PARENT/CARETAKER INFORMATION"
        Me.Label16.Top = 3.012!
        Me.Label16.Width = 8.0!
        '
        'Line30
        '
        Me.Line30.Height = 0.5280001!
        Me.Line30.Left = 5.636001!
        Me.Line30.LineWeight = 1.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Top = 3.706001!
        Me.Line30.Width = 0.0!
        Me.Line30.X1 = 5.636001!
        Me.Line30.X2 = 5.636001!
        Me.Line30.Y1 = 4.234001!
        Me.Line30.Y2 = 3.706001!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.219!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 13pt; font-weight: bold; vertical-align: middle; ddo-char-set: 1"
        Me.Label2.Text = "1. NOTICE OF ACTION (COMPLETE EITHER 1.A. OR 1.B.)"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 8.0!
        '
        'Line21
        '
        Me.Line21.Height = 0.0!
        Me.Line21.Left = 3.031!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 2.96!
        Me.Line21.Width = 1.539!
        Me.Line21.X1 = 3.031!
        Me.Line21.X2 = 4.57!
        Me.Line21.Y1 = 2.96!
        Me.Line21.Y2 = 2.96!
        '
        'Line22
        '
        Me.Line22.Height = 1.192093E-06!
        Me.Line22.Left = 1.359!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 2.916!
        Me.Line22.Width = 0.671!
        Me.Line22.X1 = 1.359!
        Me.Line22.X2 = 2.03!
        Me.Line22.Y1 = 2.916!
        Me.Line22.Y2 = 2.916001!
        '
        'TextBox31
        '
        Me.TextBox31.Height = 0.3999998!
        Me.TextBox31.Left = 0.2479999!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox31.Text = "Notice Given to Parent/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Caretaker"
        Me.TextBox31.Top = 2.36!
        Me.TextBox31.Width = 1.856!
        '
        'Line31
        '
        Me.Line31.Height = 0.5180001!
        Me.Line31.Left = 6.747001!
        Me.Line31.LineWeight = 1.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Top = 3.716001!
        Me.Line31.Width = 0.0!
        Me.Line31.X1 = 6.747001!
        Me.Line31.X2 = 6.747001!
        Me.Line31.Y1 = 4.234001!
        Me.Line31.Y2 = 3.716001!
        '
        'AppealDetailFooter
        '
        Me.AppealDetailFooter.CanGrow = False
        Me.AppealDetailFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label50, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label48, Me.Label49, Me.CheckBox20, Me.Label53, Me.Label54, Me.Label56, Me.Label57, Me.Label58, Me.Label59, Me.Label60, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.txtAgencyPhone, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.Label65, Me.Label66, Me.Label67, Me.Label68, Me.txtAgencyPhoneExt, Me.Label334, Me.Label52, Me.Label51, Me.HearingAgencyStreetAddress, Me.txtHearingCityStateZipCode, Me.txtAppealsContact, Me.txtHearingPhone, Me.TextBox14, Me.TextBox15, Me.TextBox26, Me.TextBox16, Me.Label28})
        Me.AppealDetailFooter.Height = 8.414333!
        Me.AppealDetailFooter.KeepTogether = True
        Me.AppealDetailFooter.Name = "AppealDetailFooter"
        '
        'Label50
        '
        Me.Label50.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Height = 0.6750001!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.5830001!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-family: Arial; font-size: 11pt; font-style: normal; ddo-char-set: 1"
        Me.Label50.Text = "Check Box If an Interpreter is" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Needed at the Local Hearing:"
        Me.Label50.Top = 1.705!
        Me.Label50.Width = 2.326!
        '
        'Label42
        '
        Me.Label42.Height = 0.219!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.6490001!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-size: 11pt; font-weight: normal; vertical-align: middle; ddo-char-set: 1"
        Me.Label42.Text = "Complete the following appeal information to request a local hearing:" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.Label42.Top = 0.0!
        Me.Label42.Width = 7.296!
        '
        'Label43
        '
        Me.Label43.Height = 0.219!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.0!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-family: Arial; font-size: 10.8pt; font-weight: bold; vertical-align: middle; " &
    "ddo-char-set: 0"
        Me.Label43.Text = "STEP 1:"
        Me.Label43.Top = 0.0!
        Me.Label43.Width = 0.6809999!
        '
        'Label44
        '
        Me.Label44.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Height = 0.44!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 0.588!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-family: Arial; font-size: 11pt; font-style: normal; ddo-char-set: 1"
        Me.Label44.Text = "Name of Parent/Caretaker"
        Me.Label44.Top = 0.219!
        Me.Label44.Width = 4.732001!
        '
        'Label45
        '
        Me.Label45.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Height = 0.44!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 5.319!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-family: Arial; font-size: 11pt; font-style: normal; ddo-char-set: 1"
        Me.Label45.Text = "Telephone No."
        Me.Label45.Top = 0.2190001!
        Me.Label45.Width = 2.615!
        '
        'Label46
        '
        Me.Label46.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Height = 0.423!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.588!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-family: Arial; font-size: 11pt; font-style: normal; ddo-char-set: 1"
        Me.Label46.Text = "Address"
        Me.Label46.Top = 0.659!
        Me.Label46.Width = 3.385!
        '
        'Label47
        '
        Me.Label47.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Height = 0.4230001!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 3.972001!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-family: Arial; font-size: 11pt; font-style: normal; ddo-char-set: 1"
        Me.Label47.Text = "City"
        Me.Label47.Top = 0.6590002!
        Me.Label47.Width = 2.474!
        '
        'Label48
        '
        Me.Label48.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Height = 0.4230001!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 6.446001!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-family: Arial; font-size: 11pt; font-style: normal; ddo-char-set: 1"
        Me.Label48.Text = "Zip"
        Me.Label48.Top = 0.6590002!
        Me.Label48.Width = 1.488!
        '
        'Label49
        '
        Me.Label49.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Height = 0.6229999!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0.588!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "font-family: Arial; font-size: 11pt; font-style: normal; ddo-char-set: 1"
        Me.Label49.Text = "In this section, please explain why you disagree with the agency’s action."
        Me.Label49.Top = 1.082!
        Me.Label49.Width = 7.35!
        '
        'CheckBox20
        '
        Me.CheckBox20.Height = 0.2!
        Me.CheckBox20.Left = 2.589!
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Style = ""
        Me.CheckBox20.Text = ""
        Me.CheckBox20.Top = 1.913!
        Me.CheckBox20.Width = 0.267!
        '
        'Label53
        '
        Me.Label53.Height = 0.4130002!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.6810001!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-size: 11pt; font-weight: normal; vertical-align: middle; ddo-char-set: 1"
        Me.Label53.Text = "Mail or deliver your local hearing request within 14 days of receipt of this noti" &
    "ce to:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This section must be completed by the agency b" &
    "efore the notice is served"
        Me.Label53.Top = 2.421!
        Me.Label53.Width = 7.205!
        '
        'Label54
        '
        Me.Label54.Height = 0.2690002!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0.0!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "font-family: Arial; font-size: 10.8pt; font-weight: bold; vertical-align: middle; " &
    "ddo-char-set: 0"
        Me.Label54.Text = "STEP 2:"
        Me.Label54.Top = 2.421!
        Me.Label54.Width = 0.693!
        '
        'Label56
        '
        Me.Label56.Height = 0.219!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 0.6810001!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "font-family: Arial; font-size: 11pt; font-style: normal; font-weight: normal; ver" &
    "tical-align: middle; ddo-char-set: 1"
        Me.Label56.Text = "A. Agency Name: "
        Me.Label56.Top = 2.834!
        Me.Label56.Width = 1.349!
        '
        'Label57
        '
        Me.Label57.Height = 0.219!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 0.6810001!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "font-family: Arial; font-size: 11pt; font-style: normal; font-weight: normal; ver" &
    "tical-align: middle; ddo-char-set: 1"
        Me.Label57.Text = "B. Agency Address: "
        Me.Label57.Top = 3.053!
        Me.Label57.Width = 2.473!
        '
        'Label58
        '
        Me.Label58.Height = 0.219!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 0.6810001!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "font-family: Arial; font-size: 11pt; font-style: normal; font-weight: normal; ver" &
    "tical-align: middle; ddo-char-set: 1"
        Me.Label58.Text = "C. City/State/Zip: "
        Me.Label58.Top = 3.272!
        Me.Label58.Width = 2.55!
        '
        'Label59
        '
        Me.Label59.Height = 0.219!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.6810001!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "font-family: Arial; font-size: 11pt; font-style: normal; font-weight: normal; ver" &
    "tical-align: middle; ddo-char-set: 1"
        Me.Label59.Text = "D. Name of Agency Contact:"
        Me.Label59.Top = 3.491!
        Me.Label59.Width = 3.235!
        '
        'Label60
        '
        Me.Label60.Height = 0.219!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.6810001!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-family: Arial; font-size: 11pt; font-style: normal; font-weight: normal; ver" &
    "tical-align: middle; ddo-char-set: 1"
        Me.Label60.Text = "E. Agency Telephone Number:"
        Me.Label60.Top = 3.71!
        Me.Label60.Width = 3.092!
        '
        'TextBox22
        '
        Me.TextBox22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.DataField = "HearingAgencyName"
        Me.TextBox22.Height = 0.2190001!
        Me.TextBox22.Left = 2.054!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "font-family: Arial; font-size: 11pt; white-space: nowrap; ddo-char-set: 1; ddo-wr" &
    "ap-mode: nowrap"
        Me.TextBox22.Text = "HearingAgencyName"
        Me.TextBox22.Top = 2.834!
        Me.TextBox22.Width = 5.522!
        '
        'TextBox23
        '
        Me.TextBox23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.DataField = "HearingAgencyStreetAddress"
        Me.TextBox23.Height = 0.1669996!
        Me.TextBox23.Left = 2.054!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "font-family: Arial; font-size: 11pt; white-space: nowrap; ddo-char-set: 1; ddo-wr" &
    "ap-mode: nowrap"
        Me.TextBox23.Text = "HearingAgencyStreetAddress"
        Me.TextBox23.Top = 3.105001!
        Me.TextBox23.Width = 5.522!
        '
        'TextBox24
        '
        Me.TextBox24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.DataField = "HearingAgencyCityStateZip"
        Me.TextBox24.Height = 0.1769998!
        Me.TextBox24.Left = 1.898!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "font-family: Arial; font-size: 11pt; white-space: nowrap; ddo-char-set: 1; ddo-wr" &
    "ap-mode: nowrap"
        Me.TextBox24.Text = "HearingAgencyCityStateZip"
        Me.TextBox24.Top = 3.314!
        Me.TextBox24.Width = 5.678!
        '
        'TextBox25
        '
        Me.TextBox25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.DataField = "AppealsContact"
        Me.TextBox25.Height = 0.167!
        Me.TextBox25.Left = 2.657!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Style = "font-family: Arial; font-size: 11pt; white-space: nowrap; ddo-char-set: 1; ddo-wr" &
    "ap-mode: nowrap"
        Me.TextBox25.Text = "AppealsContact"
        Me.TextBox25.Top = 3.521!
        Me.TextBox25.Width = 4.918999!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyPhone.DataField = "AppealsContactInfo"
        Me.txtAgencyPhone.DistinctField = ""
        Me.txtAgencyPhone.Height = 0.167!
        Me.txtAgencyPhone.Left = 2.856!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-family: Arial; font-size: 11pt; white-space: inherit; ddo-cha" &
    "r-set: 1; ddo-wrap-mode: inherit"
        Me.txtAgencyPhone.SummaryGroup = ""
        Me.txtAgencyPhone.Text = "AppealsContactPhone"
        Me.txtAgencyPhone.Top = 3.71!
        Me.txtAgencyPhone.Width = 3.703!
        '
        'Label61
        '
        Me.Label61.Height = 0.6880004!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.6490001!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-size: 11pt; font-weight: normal; vertical-align: middle; ddo-char-set: 1"
        Me.Label61.Text = resources.GetString("Label61.Text")
        Me.Label61.Top = 4.096!
        Me.Label61.Width = 7.237!
        '
        'Label62
        '
        Me.Label62.Height = 0.219!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 5.960464E-08!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "font-family: Arial; font-size: 10.8pt; font-weight: bold; vertical-align: middle; " &
    "ddo-char-set: 0"
        Me.Label62.Text = "STEP 3:"
        Me.Label62.Top = 4.096!
        Me.Label62.Width = 0.693!
        '
        'Label63
        '
        Me.Label63.Height = 0.4690005!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.6250001!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-size: 11pt; font-weight: normal; vertical-align: middle; ddo-char-set: 1"
        Me.Label63.Text = "Within ten (10) calendar days following the hearing, the agency shall mail or del" &
    "iver to you a written" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "decision."
        Me.Label63.Top = 4.784001!
        Me.Label63.Width = 7.289!
        '
        'Label64
        '
        Me.Label64.Height = 0.219!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 5.960464E-08!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-family: Arial; font-size: 10.8pt; font-weight: bold; vertical-align: middle; " &
    "ddo-char-set: 0"
        Me.Label64.Text = "STEP 4:"
        Me.Label64.Top = 4.784001!
        Me.Label64.Width = 0.809!
        '
        'Label65
        '
        Me.Label65.Height = 0.9610003!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0.644!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-size: 11pt; font-weight: normal; vertical-align: top; ddo-char-set: 1"
        Me.Label65.Text = resources.GetString("Label65.Text")
        Me.Label65.Top = 5.203!
        Me.Label65.Width = 7.282!
        '
        'Label66
        '
        Me.Label66.Height = 0.219!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.0!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "font-family: Arial; font-size: 10.8pt; font-weight: bold; vertical-align: middle; " &
    "ddo-char-set: 0"
        Me.Label66.Text = "STEP 5:"
        Me.Label66.Top = 5.203!
        Me.Label66.Width = 0.809!
        '
        'Label67
        '
        Me.Label67.Height = 0.3520003!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.7620001!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-size: 11pt; font-weight: normal; vertical-align: middle; ddo-char-set: 1"
        Me.Label67.Text = "Within 30 calendar days after the receipt of your appeal, the CCDD will issue a w" &
    "ritten decision to you" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and the agency."
        Me.Label67.Top = 7.626001!
        Me.Label67.Width = 7.194!
        '
        'Label68
        '
        Me.Label68.Height = 0.219!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 5.960464E-08!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-family: Arial; font-size: 10.8pt; font-weight: bold; vertical-align: middle; " &
    "ddo-char-set: 0"
        Me.Label68.Text = "STEP 6:"
        Me.Label68.Top = 7.626001!
        Me.Label68.Width = 0.809!
        '
        'txtAgencyPhoneExt
        '
        Me.txtAgencyPhoneExt.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyPhoneExt.DataField = "AppealsContactExtension"
        Me.txtAgencyPhoneExt.DistinctField = ""
        Me.txtAgencyPhoneExt.Height = 0.1666667!
        Me.txtAgencyPhoneExt.Left = 6.76!
        Me.txtAgencyPhoneExt.Name = "txtAgencyPhoneExt"
        Me.txtAgencyPhoneExt.Style = "background-color: White; color: Black; font-family: Arial; font-size: 11pt; font" &
    "-weight: normal; text-align: left; white-space: inherit; ddo-char-set: 1; ddo-w" &
    "rap-mode: inherit"
        Me.txtAgencyPhoneExt.SummaryGroup = ""
        Me.txtAgencyPhoneExt.Tag = ""
        Me.txtAgencyPhoneExt.Text = "AppealsContactExtension"
        Me.txtAgencyPhoneExt.Top = 3.71!
        Me.txtAgencyPhoneExt.Width = 0.875!
        '
        'Label334
        '
        Me.Label334.Height = 0.1666667!
        Me.Label334.HyperLink = Nothing
        Me.Label334.Left = 6.552001!
        Me.Label334.Name = "Label334"
        Me.Label334.Style = "color: Black; font-family: Arial; font-size: 11pt; font-weight: normal; text-alig" &
    "n: left; ddo-char-set: 1"
        Me.Label334.Tag = ""
        Me.Label334.Text = "ex."
        Me.Label334.Top = 3.71!
        Me.Label334.Width = 0.2083333!
        '
        'Label52
        '
        Me.Label52.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Height = 0.6750001!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 6.004!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-family: Arial; font-size: 11pt; font-style: normal; ddo-char-set: 1"
        Me.Label52.Text = "Date"
        Me.Label52.Top = 1.705!
        Me.Label52.Width = 1.941001!
        '
        'Label51
        '
        Me.Label51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Height = 0.6750001!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 2.909!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-family: Arial; font-size: 11pt; font-style: normal; ddo-char-set: 1"
        Me.Label51.Text = "Signature of Person Requesting a Local Hearing"
        Me.Label51.Top = 1.705!
        Me.Label51.Width = 3.095!
        '
        'HearingAgencyStreetAddress
        '
        Me.HearingAgencyStreetAddress.CanGrow = False
        Me.HearingAgencyStreetAddress.DataField = "HearingAgencyStreetAddress_ZALDEMEX"
        Me.HearingAgencyStreetAddress.Height = 0.1839992!
        Me.HearingAgencyStreetAddress.Left = 2.223!
        Me.HearingAgencyStreetAddress.Name = "HearingAgencyStreetAddress"
        Me.HearingAgencyStreetAddress.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 1"
        Me.HearingAgencyStreetAddress.Tag = ""
        Me.HearingAgencyStreetAddress.Text = "HearingAgencyStreetAddress"
        Me.HearingAgencyStreetAddress.Top = 6.698!
        Me.HearingAgencyStreetAddress.Width = 3.5!
        '
        'txtHearingCityStateZipCode
        '
        Me.txtHearingCityStateZipCode.CanGrow = False
        Me.txtHearingCityStateZipCode.DataField = "HearingAgencyCityStateZip_ZALDEMEX"
        Me.txtHearingCityStateZipCode.Height = 0.1669996!
        Me.txtHearingCityStateZipCode.Left = 2.223!
        Me.txtHearingCityStateZipCode.Name = "txtHearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 1"
        Me.txtHearingCityStateZipCode.Tag = ""
        Me.txtHearingCityStateZipCode.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
        Me.txtHearingCityStateZipCode.Top = 6.882!
        Me.txtHearingCityStateZipCode.Width = 3.5!
        '
        'txtAppealsContact
        '
        Me.txtAppealsContact.CanGrow = False
        Me.txtAppealsContact.DataField = "FormattedAppealsContact_ZALDEMEX"
        Me.txtAppealsContact.DistinctField = ""
        Me.txtAppealsContact.Height = 0.166!
        Me.txtAppealsContact.Left = 2.213!
        Me.txtAppealsContact.Name = "txtAppealsContact"
        Me.txtAppealsContact.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 1"
        Me.txtAppealsContact.SummaryGroup = ""
        Me.txtAppealsContact.Tag = ""
        Me.txtAppealsContact.Text = "Attn: Appeals Coordinator"
        Me.txtAppealsContact.Top = 6.532001!
        Me.txtAppealsContact.Width = 3.5!
        '
        'txtHearingPhone
        '
        Me.txtHearingPhone.CanGrow = False
        Me.txtHearingPhone.DataField = "AppealsContactPhone_ZALDEMEX"
        Me.txtHearingPhone.DistinctField = ""
        Me.txtHearingPhone.Height = 0.1809989!
        Me.txtHearingPhone.Left = 2.223!
        Me.txtHearingPhone.Name = "txtHearingPhone"
        Me.txtHearingPhone.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 1"
        Me.txtHearingPhone.SummaryGroup = ""
        Me.txtHearingPhone.Tag = ""
        Me.txtHearingPhone.Text = "AppealsContactPhone"
        Me.txtHearingPhone.Top = 7.049001!
        Me.txtHearingPhone.Width = 3.5!
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "StateDepartment_ZALDEMEX"
        Me.TextBox14.Height = 0.1839992!
        Me.TextBox14.Left = 2.213!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "StateDepartment"
        Me.TextBox14.Top = 6.164001!
        Me.TextBox14.Width = 3.5!
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = False
        Me.TextBox15.DataField = "StateDepartmentDivision_ZALDEMEX"
        Me.TextBox15.Height = 0.1839992!
        Me.TextBox15.Left = 2.213!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "StateDepartmentDivision"
        Me.TextBox15.Top = 6.348001!
        Me.TextBox15.Width = 3.5!
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = False
        Me.TextBox26.DataField = "AppealsFax_ZALDEMEX"
        Me.TextBox26.DistinctField = ""
        Me.TextBox26.Height = 0.1809989!
        Me.TextBox26.Left = 2.223!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox26.SummaryGroup = ""
        Me.TextBox26.Tag = ""
        Me.TextBox26.Text = "AppealsFax"
        Me.TextBox26.Top = 7.23!
        Me.TextBox26.Width = 3.5!
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.DataField = "AppealsEmail_ZALDEMEX"
        Me.TextBox16.DistinctField = ""
        Me.TextBox16.Height = 0.2479998!
        Me.TextBox16.Left = 2.223!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox16.SummaryGroup = ""
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "AppealsEmail"
        Me.TextBox16.Top = 7.378001!
        Me.TextBox16.Width = 3.5!
        '
        'Label28
        '
        Me.Label28.Height = 0.4200001!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.7830001!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-size: 11pt; font-style: italic; font-weight: normal; vertical-align: top; dd" &
    "o-char-set: 1"
        Me.Label28.Text = resources.GetString("Label28.Text")
        Me.Label28.Top = 7.795001!
        Me.Label28.Width = 7.173!
        '
        'Header4
        '
        Me.Header4.CanShrink = True
        Me.Header4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReport1})
        Me.Header4.Height = 0.2604167!
        Me.Header4.Name = "Header4"
        '
        'SubReport1
        '
        Me.SubReport1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubReport1.CloseBorder = False
        Me.SubReport1.Height = 0.25!
        Me.SubReport1.Left = 0.0!
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.Report = Nothing
        Me.SubReport1.ReportName = "FamilyNOAReport_ZALDEMEX_Default_ChildrenSchedule"
        Me.SubReport1.Top = 0.0!
        Me.SubReport1.Width = 8.0!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.CanGrow = False
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label41, Me.Line43, Me.Line44})
        Me.GroupFooter2.Height = 0.9136667!
        Me.GroupFooter2.KeepTogether = True
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'Label41
        '
        Me.Label41.Height = 0.767!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.0!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "font-size: 11pt; font-weight: normal; ddo-char-set: 1"
        Me.Label41.Text = resources.GetString("Label41.Text")
        Me.Label41.Top = 0.138!
        Me.Label41.Width = 7.945!
        '
        'Line43
        '
        Me.Line43.Height = 0.0!
        Me.Line43.Left = 0.0!
        Me.Line43.LineWeight = 1.0!
        Me.Line43.Name = "Line43"
        Me.Line43.Top = 0.0!
        Me.Line43.Width = 7.938!
        Me.Line43.X1 = 0.0!
        Me.Line43.X2 = 7.938!
        Me.Line43.Y1 = 0.0!
        Me.Line43.Y2 = 0.0!
        '
        'Line44
        '
        Me.Line44.Height = 0.0!
        Me.Line44.Left = 2.607703E-08!
        Me.Line44.LineWeight = 1.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Top = 0.05800014!
        Me.Line44.Width = 7.938!
        Me.Line44.X1 = 2.607703E-08!
        Me.Line44.X2 = 7.938!
        Me.Line44.Y1 = 0.05800014!
        Me.Line44.Y2 = 0.05800014!
        '
        'GroupHeader3
        '
        Me.GroupHeader3.CanGrow = False
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label69, Me.Line27, Me.Line28})
        Me.GroupHeader3.Height = 0.5769167!
        Me.GroupHeader3.KeepTogether = True
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'Label69
        '
        Me.Label69.Height = 0.25!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 0.0!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "font-size: 16pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label69.Text = "NOTICE OF ACTION"
        Me.Label69.Top = 0.108!
        Me.Label69.Width = 3.0313!
        '
        'Line27
        '
        Me.Line27.Height = 0.0!
        Me.Line27.Left = 0.0!
        Me.Line27.LineWeight = 1.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 0.408!
        Me.Line27.Width = 8.0!
        Me.Line27.X1 = 0.0!
        Me.Line27.X2 = 8.0!
        Me.Line27.Y1 = 0.408!
        Me.Line27.Y2 = 0.408!
        '
        'Line28
        '
        Me.Line28.Height = 0.0!
        Me.Line28.Left = 0.0!
        Me.Line28.LineWeight = 1.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 0.458!
        Me.Line28.Width = 8.0!
        Me.Line28.X1 = 0.0!
        Me.Line28.X2 = 8.0!
        Me.Line28.Y1 = 0.458!
        Me.Line28.Y2 = 0.458!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox21, Me.TextBox46})
        Me.GroupFooter1.Height = 0.2!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PrintAtBottom = True
        Me.GroupFooter1.Visible = False
        '
        'Header
        '
        Me.Header.Name = "Header"
        Me.Header.CanShrink = True
        Me.Header.Height = 0.0!
        Me.Header.Visible = False
        '
        'Footer
        '
        Me.Footer.Height = 0.0!
        Me.Footer.Name = "Footer"
        Me.Footer.Visible = False
        '
        'GroupHeader2
        '
        Me.GroupHeader2.CanGrow = False
        Me.GroupHeader2.CanShrink = True
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label73, Me.TextBox17, Me.TextBox27, Me.txtPTFee, Me.txtFTFee, Me.lblFamilyFee, Me.lblPTFee, Me.lblFTFee, Me.rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection})
        Me.GroupHeader2.Height = 0.7333333!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'Label73
        '
        Me.Label73.Height = 0.25!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.0165!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label73.Tag = ""
        Me.Label73.Text = "  "
        Me.Label73.Top = 0.000166744!
        Me.Label73.Width = 8.0!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "FamilyID"
        Me.TextBox17.Height = 0.1666667!
        Me.TextBox17.Left = 0.0165!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "FamilyID"
        Me.TextBox17.Top = 0.000166744!
        Me.TextBox17.Visible = False
        Me.TextBox17.Width = 0.375!
        '
        'TextBox27
        '
        Me.TextBox27.DataField = "EffectiveDate"
        Me.TextBox27.Height = 0.1666667!
        Me.TextBox27.Left = 0.4748334!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TextBox27.Tag = ""
        Me.TextBox27.Text = "EffectiveDate"
        Me.TextBox27.Top = 0.000166744!
        Me.TextBox27.Visible = False
        Me.TextBox27.Width = 0.375!
        '
        'txtPTFee
        '
        Me.txtPTFee.DataField = "PartTimeFee"
        Me.txtPTFee.DistinctField = ""
        Me.txtPTFee.Height = 0.198!
        Me.txtPTFee.Left = 3.679!
        Me.txtPTFee.Name = "txtPTFee"
        Me.txtPTFee.OutputFormat = "$#,##0.00"
        Me.txtPTFee.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" &
    "-align: left; text-decoration: underline; ddo-char-set: 1"
        Me.txtPTFee.SummaryGroup = ""
        Me.txtPTFee.Tag = ""
        Me.txtPTFee.Text = "PartTimeFee"
        Me.txtPTFee.Top = 0.052!
        Me.txtPTFee.Width = 0.9896666!
        '
        'txtFTFee
        '
        Me.txtFTFee.DataField = "FullTimeFee"
        Me.txtFTFee.DistinctField = ""
        Me.txtFTFee.Height = 0.208!
        Me.txtFTFee.Left = 5.404!
        Me.txtFTFee.Name = "txtFTFee"
        Me.txtFTFee.OutputFormat = "$#,##0.00"
        Me.txtFTFee.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" &
    "-align: left; text-decoration: underline; ddo-char-set: 1"
        Me.txtFTFee.SummaryGroup = ""
        Me.txtFTFee.Tag = ""
        Me.txtFTFee.Text = "FullTimeFee"
        Me.txtFTFee.Top = 0.052!
        Me.txtFTFee.Width = 1.226!
        '
        'lblFamilyFee
        '
        Me.lblFamilyFee.Height = 0.208!
        Me.lblFamilyFee.HyperLink = Nothing
        Me.lblFamilyFee.Left = 0.08149999!
        Me.lblFamilyFee.Name = "lblFamilyFee"
        Me.lblFamilyFee.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.lblFamilyFee.Tag = ""
        Me.lblFamilyFee.Text = "Monthly Family Fee____________"
        Me.lblFamilyFee.Top = 0.04216674!
        Me.lblFamilyFee.Width = 2.809!
        '
        'lblPTFee
        '
        Me.lblPTFee.Height = 0.198!
        Me.lblPTFee.HyperLink = Nothing
        Me.lblPTFee.Left = 2.9085!
        Me.lblPTFee.Name = "lblPTFee"
        Me.lblPTFee.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblPTFee.Tag = ""
        Me.lblPTFee.Text = "Part-time"
        Me.lblPTFee.Top = 0.052!
        Me.lblPTFee.Width = 0.7704999!
        '
        'lblFTFee
        '
        Me.lblFTFee.Height = 0.208!
        Me.lblFTFee.HyperLink = Nothing
        Me.lblFTFee.Left = 4.7535!
        Me.lblFTFee.Name = "lblFTFee"
        Me.lblFTFee.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblFTFee.Tag = ""
        Me.lblFTFee.Text = "Full-time"
        Me.lblFTFee.Top = 0.052!
        Me.lblFTFee.Width = 0.7884998!
        '
        'rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection
        '
        Me.rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection.CloseBorder = False
        Me.rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection.Height = 0.3419999!
        Me.rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection.Left = 0.0165!
        Me.rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection.Name = "rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection"
        Me.rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection.Report = Nothing
        Me.rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection.ReportName = "FamilyNOAReport_ZALDEMEX_FamilyFeeProjection"
        Me.rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection.Top = 0.3911667!
        Me.rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection.Width = 8.0!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0.0!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Height = 0.0!
        Me.GroupHeader5.Name = "GroupHeader5"
        Me.GroupHeader5.Visible = False
        '
        'GroupFooter5
        '
        Me.GroupFooter5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNOAText, Me.Label1, Me.TextBox28, Me.Label35, Me.TextBox19, Me.TextBox20, Me.Label38, Me.SignImage, Me.Label33, Me.Label34, Me.Line10, Me.Line14, Me.Line13, Me.Line32, Me.CheckBox12, Me.CheckBox11, Me.CheckBox13, Me.CheckBox17, Me.CheckBox18, Me.CheckBox19, Me.Line33, Me.Line34, Me.Line35, Me.Line36, Me.Line38, Me.Label26, Me.Line39, Me.Line40, Me.Label27, Me.Line41, Me.Line42, Me.Line17, Me.TextBox37, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.CheckBox21, Me.CheckBox22, Me.TextBox43, Me.TextBox44})
        Me.GroupFooter5.Height = 8.414333!
        Me.GroupFooter5.Name = "GroupFooter5"
        '
        'txtNOAText
        '
        Me.txtNOAText.DataField = "NOAText"
        Me.txtNOAText.Height = 1.765999!
        Me.txtNOAText.Left = -4.656613E-10!
        Me.txtNOAText.Name = "txtNOAText"
        Me.txtNOAText.Style = "font-family: Arial; font-size: 11pt; white-space: inherit; ddo-char-set: 1"
        Me.txtNOAText.Text = "NOAText"
        Me.txtNOAText.Top = 3.45!
        Me.txtNOAText.Width = 7.995!
        '
        'Label1
        '
        Me.Label1.Height = 0.28!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.01500008!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 13pt; font-weight: bold; vertical-align: middle; ddo-char-set: 1"
        Me.Label1.Text = "6. BASIS FOR FAMILY NEED FOR SERVICES"
        Me.Label1.Top = 0.1330001!
        Me.Label1.Width = 7.384!
        '
        'TextBox28
        '
        Me.TextBox28.Height = 0.2!
        Me.TextBox28.Left = 0.1880001!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Text = "x"
        Me.TextBox28.Top = 7.672!
        Me.TextBox28.Width = 0.3019999!
        '
        'Label35
        '
        Me.Label35.Height = 0.2439996!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.01200009!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "font-size: 13pt; font-weight: bold; vertical-align: middle; ddo-char-set: 1"
        Me.Label35.Text = "8. AGENCY NAME"
        Me.Label35.Top = 5.523999!
        Me.Label35.Width = 7.05!
        '
        'TextBox19
        '
        Me.TextBox19.DataField = "AgencyName"
        Me.TextBox19.Height = 0.2420001!
        Me.TextBox19.Left = 0.01200009!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "font-family: Arial; font-size: 11pt; ddo-char-set: 1"
        Me.TextBox19.Text = "AgencyName"
        Me.TextBox19.Top = 5.889999!
        Me.TextBox19.Width = 7.715!
        '
        'TextBox20
        '
        Me.TextBox20.DataField = "Specialist"
        Me.TextBox20.Height = 0.233!
        Me.TextBox20.Left = 0.01200009!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "font-family: Arial; font-size: 11pt; ddo-char-set: 0"
        Me.TextBox20.Text = "Specialist"
        Me.TextBox20.Top = 6.705999!
        Me.TextBox20.Width = 7.715!
        '
        'Label38
        '
        Me.Label38.Height = 0.3060014!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.0!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-size: 11pt; font-style: italic; text-align: center; ddo-char-set: 1"
        Me.Label38.Text = "The agency must complete the information on page 3 before the Notice of Action is" &
    " issued."
        Me.Label38.Top = 7.957!
        Me.Label38.Width = 7.715!
        '
        'SignImage
        '
        Me.SignImage.DataField = "Signature"
        Me.SignImage.Height = 0.3329997!
        Me.SignImage.HyperLink = Nothing
        Me.SignImage.ImageBytes = Nothing
        Me.SignImage.Left = 0.583!
        Me.SignImage.LineWeight = 4.0!
        Me.SignImage.Name = "SignImage"
        Me.SignImage.PictureAlignment = GrapeCity.ActiveReports.SectionReportModel.PictureAlignment.TopLeft
        Me.SignImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Stretch
        Me.SignImage.Top = 7.539001!
        Me.SignImage.Width = 2.439!
        '
        'Label33
        '
        Me.Label33.Height = 0.219!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.01200008!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-size: 13pt; font-weight: bold; vertical-align: middle; ddo-char-set: 1"
        Me.Label33.Text = "7. REASON FOR ACTION: "
        Me.Label33.Top = 3.006!
        Me.Label33.Width = 2.542!
        '
        'Label34
        '
        Me.Label34.Height = 0.3855022!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 2.554!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-size: 13pt; font-style: italic; font-weight: bold; vertical-align: middle; d" &
    "do-char-set: 1"
        Me.Label34.Text = "State the specific reason(s) services were denied, changed, or terminated."
        Me.Label34.Top = 3.006!
        Me.Label34.Width = 5.415!
        '
        'Line10
        '
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 0.01200008!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0.0!
        Me.Line10.Width = 7.938!
        Me.Line10.X1 = 0.01200008!
        Me.Line10.X2 = 7.95!
        Me.Line10.Y1 = 0.0!
        Me.Line10.Y2 = 0.0!
        '
        'Line14
        '
        Me.Line14.Height = 0.0!
        Me.Line14.Left = 0.01200011!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 0.038!
        Me.Line14.Width = 7.938!
        Me.Line14.X1 = 0.01200011!
        Me.Line14.X2 = 7.95!
        Me.Line14.Y1 = 0.038!
        Me.Line14.Y2 = 0.038!
        '
        'Line13
        '
        Me.Line13.Height = 1.400709E-06!
        Me.Line13.Left = 0.01200008!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 0.1329987!
        Me.Line13.Width = 7.993!
        Me.Line13.X1 = 0.01200008!
        Me.Line13.X2 = 8.005!
        Me.Line13.Y1 = 0.1330001!
        Me.Line13.Y2 = 0.1329987!
        '
        'Line32
        '
        Me.Line32.Height = 8.046627E-07!
        Me.Line32.Left = 0.01200008!
        Me.Line32.LineWeight = 1.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Top = 0.4129994!
        Me.Line32.Width = 8.0!
        Me.Line32.X1 = 0.01200008!
        Me.Line32.X2 = 8.012!
        Me.Line32.Y1 = 0.4130002!
        Me.Line32.Y2 = 0.4129994!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "NeedCPS"
        Me.CheckBox12.Height = 0.2!
        Me.CheckBox12.Left = 0.286!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = "font-size: 8.25pt"
        Me.CheckBox12.Text = ""
        Me.CheckBox12.Top = 0.4480008!
        Me.CheckBox12.Width = 0.2330001!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "NeedRisk"
        Me.CheckBox11.Height = 0.2!
        Me.CheckBox11.Left = 0.2860001!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = "font-size: 8.25pt"
        Me.CheckBox11.Text = ""
        Me.CheckBox11.Top = 0.7390001!
        Me.CheckBox11.Width = 0.2330001!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "NeedHousing"
        Me.CheckBox13.Height = 0.2!
        Me.CheckBox13.Left = 0.2860001!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = "font-size: 8.25pt"
        Me.CheckBox13.Text = ""
        Me.CheckBox13.Top = 1.033!
        Me.CheckBox13.Width = 0.2330001!
        '
        'CheckBox17
        '
        Me.CheckBox17.DataField = "NeedIncapacitated"
        Me.CheckBox17.Height = 0.2!
        Me.CheckBox17.Left = 0.2860001!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = "font-size: 8.25pt"
        Me.CheckBox17.Text = ""
        Me.CheckBox17.Top = 1.954!
        Me.CheckBox17.Width = 0.2330001!
        '
        'CheckBox18
        '
        Me.CheckBox18.DataField = "NeedTraining"
        Me.CheckBox18.Height = 0.2!
        Me.CheckBox18.Left = 0.2860001!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Style = "font-size: 8.25pt"
        Me.CheckBox18.Text = ""
        Me.CheckBox18.Top = 1.323!
        Me.CheckBox18.Width = 0.2330001!
        '
        'CheckBox19
        '
        Me.CheckBox19.DataField = "NeedEmployment"
        Me.CheckBox19.Height = 0.2!
        Me.CheckBox19.Left = 0.2860001!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Style = "font-size: 8.25pt"
        Me.CheckBox19.Text = ""
        Me.CheckBox19.Top = 1.631!
        Me.CheckBox19.Width = 0.2330001!
        '
        'Line33
        '
        Me.Line33.Height = 9.536743E-07!
        Me.Line33.Left = 0.01200008!
        Me.Line33.LineWeight = 1.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Top = 2.930999!
        Me.Line33.Width = 7.993!
        Me.Line33.X1 = 0.01200008!
        Me.Line33.X2 = 8.005!
        Me.Line33.Y1 = 2.931!
        Me.Line33.Y2 = 2.930999!
        '
        'Line34
        '
        Me.Line34.Height = 9.536743E-07!
        Me.Line34.Left = 0.02800009!
        Me.Line34.LineWeight = 1.0!
        Me.Line34.Name = "Line34"
        Me.Line34.Top = 3.449999!
        Me.Line34.Width = 7.993!
        Me.Line34.X1 = 0.02800009!
        Me.Line34.X2 = 8.021!
        Me.Line34.Y1 = 3.45!
        Me.Line34.Y2 = 3.449999!
        '
        'Line35
        '
        Me.Line35.Height = 9.536743E-07!
        Me.Line35.Left = 0.01200009!
        Me.Line35.LineWeight = 1.0!
        Me.Line35.Name = "Line35"
        Me.Line35.Top = 5.465999!
        Me.Line35.Width = 7.993!
        Me.Line35.X1 = 0.01200009!
        Me.Line35.X2 = 8.005!
        Me.Line35.Y1 = 5.466!
        Me.Line35.Y2 = 5.465999!
        '
        'Line36
        '
        Me.Line36.Height = 1.907349E-06!
        Me.Line36.Left = 0.01200009!
        Me.Line36.LineWeight = 1.0!
        Me.Line36.Name = "Line36"
        Me.Line36.Top = 5.767999!
        Me.Line36.Width = 7.993!
        Me.Line36.X1 = 0.01200009!
        Me.Line36.X2 = 8.005!
        Me.Line36.Y1 = 5.768001!
        Me.Line36.Y2 = 5.767999!
        '
        'Line38
        '
        Me.Line38.Height = 9.536743E-07!
        Me.Line38.Left = 0.01733352!
        Me.Line38.LineWeight = 1.0!
        Me.Line38.Name = "Line38"
        Me.Line38.Top = 6.573998!
        Me.Line38.Width = 7.993!
        Me.Line38.X1 = 0.01733352!
        Me.Line38.X2 = 8.010333!
        Me.Line38.Y1 = 6.573999!
        Me.Line38.Y2 = 6.573998!
        '
        'Label26
        '
        Me.Label26.Height = 0.3019996!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.03600009!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-size: 13pt; font-weight: bold; vertical-align: middle; ddo-char-set: 1"
        Me.Label26.Text = "9. NAME/TITLE OF AGENCY REPRESENTATIVE"
        Me.Label26.Top = 6.271999!
        Me.Label26.Width = 7.05!
        '
        'Line39
        '
        Me.Line39.Height = 9.536743E-07!
        Me.Line39.Left = 0.01700009!
        Me.Line39.LineWeight = 1.0!
        Me.Line39.Name = "Line39"
        Me.Line39.Top = 6.271998!
        Me.Line39.Width = 7.993!
        Me.Line39.X1 = 0.01700009!
        Me.Line39.X2 = 8.01!
        Me.Line39.Y1 = 6.271999!
        Me.Line39.Y2 = 6.271998!
        '
        'Line40
        '
        Me.Line40.Height = 0.0!
        Me.Line40.Left = 0.01733376!
        Me.Line40.LineWeight = 1.0!
        Me.Line40.Name = "Line40"
        Me.Line40.Top = 6.573999!
        Me.Line40.Width = 7.992999!
        Me.Line40.X1 = 0.01733376!
        Me.Line40.X2 = 8.010333!
        Me.Line40.Y1 = 6.573999!
        Me.Line40.Y2 = 6.573999!
        '
        'Label27
        '
        Me.Label27.Height = 0.3609997!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.01200009!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-size: 13pt; font-weight: bold; vertical-align: middle; ddo-char-set: 1"
        Me.Label27.Text = "10. SIGNATURE OF AGENCY REPRESENTATIVE"
        Me.Label27.Top = 7.092!
        Me.Label27.Width = 7.05!
        '
        'Line41
        '
        Me.Line41.Height = 0.0!
        Me.Line41.Left = 0.01200008!
        Me.Line41.LineWeight = 1.0!
        Me.Line41.Name = "Line41"
        Me.Line41.Top = 7.092!
        Me.Line41.Width = 7.993!
        Me.Line41.X1 = 0.01200008!
        Me.Line41.X2 = 8.005!
        Me.Line41.Y1 = 7.092!
        Me.Line41.Y2 = 7.092!
        '
        'Line42
        '
        Me.Line42.Height = 0.0!
        Me.Line42.Left = 0.0120001!
        Me.Line42.LineWeight = 1.0!
        Me.Line42.Name = "Line42"
        Me.Line42.Top = 7.453!
        Me.Line42.Width = 7.993!
        Me.Line42.X1 = 0.0120001!
        Me.Line42.X2 = 8.005!
        Me.Line42.Y1 = 7.453!
        Me.Line42.Y2 = 7.453!
        '
        'Line17
        '
        Me.Line17.Height = 0.0!
        Me.Line17.Left = 0.0!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 7.872!
        Me.Line17.Width = 7.89!
        Me.Line17.X1 = 0.0!
        Me.Line17.X2 = 7.89!
        Me.Line17.Y1 = 7.872!
        Me.Line17.Y2 = 7.872!
        '
        'TextBox37
        '
        Me.TextBox37.Height = 0.2!
        Me.TextBox37.Left = 0.6200001!
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox37.Text = "Recipient of Child Protective Services"
        Me.TextBox37.Top = 0.448!
        Me.TextBox37.Width = 6.05!
        '
        'TextBox38
        '
        Me.TextBox38.Height = 0.2!
        Me.TextBox38.Left = 0.6200001!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox38.Text = "Child(ren) Identified as At Risk of Being Abused, Neglected, or Exploited" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.TextBox38.Top = 0.7390001!
        Me.TextBox38.Width = 6.172!
        '
        'TextBox39
        '
        Me.TextBox39.Height = 0.2000001!
        Me.TextBox39.Left = 0.6200001!
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox39.Text = "Seeking Permanent Housing"
        Me.TextBox39.Top = 1.033!
        Me.TextBox39.Width = 7.219!
        '
        'TextBox40
        '
        Me.TextBox40.Height = 0.2000002!
        Me.TextBox40.Left = 0.6140002!
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox40.Text = "Engaged in Vocational Training/Education" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.TextBox40.Top = 1.323!
        Me.TextBox40.Width = 7.219!
        '
        'TextBox41
        '
        Me.TextBox41.Height = 0.2!
        Me.TextBox41.Left = 0.5990001!
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox41.Text = "Employed or Seeking Employment" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.TextBox41.Top = 1.631!
        Me.TextBox41.Width = 7.162!
        '
        'TextBox42
        '
        Me.TextBox42.Height = 0.2!
        Me.TextBox42.Left = 0.6140002!
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox42.Text = "Incapacitated Parent(s)"
        Me.TextBox42.Top = 1.954!
        Me.TextBox42.Width = 7.066!
        '
        'CheckBox21
        '
        Me.CheckBox21.DataField = "NeedHomlessness"
        Me.CheckBox21.Height = 0.2!
        Me.CheckBox21.Left = 0.286!
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Style = "font-size: 8.25pt"
        Me.CheckBox21.Text = ""
        Me.CheckBox21.Top = 2.54!
        Me.CheckBox21.Width = 0.2330001!
        '
        'CheckBox22
        '
        Me.CheckBox22.DataField = "NeedDocumentation"
        Me.CheckBox22.Height = 0.2!
        Me.CheckBox22.Left = 0.286!
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Style = "font-size: 8.25pt"
        Me.CheckBox22.Text = ""
        Me.CheckBox22.Top = 2.256!
        Me.CheckBox22.Width = 0.2330001!
        '
        'TextBox43
        '
        Me.TextBox43.Height = 0.2!
        Me.TextBox43.Left = 0.5830002!
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox43.Text = "Documentation of Child’s Exceptional Needs" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.TextBox43.Top = 2.256!
        Me.TextBox43.Width = 7.162!
        '
        'TextBox44
        '
        Me.TextBox44.Height = 0.2!
        Me.TextBox44.Left = 0.5950001!
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox44.Text = "Homelessness"
        Me.TextBox44.Top = 2.54!
        Me.TextBox44.Width = 7.066!
        '
        'GroupHeader6
        '
        Me.GroupHeader6.Height = 0.0!
        Me.GroupHeader6.Name = "GroupHeader6"
        Me.GroupHeader6.Visible = False
        '
        'GroupFooter6
        '
        Me.GroupFooter6.Height = 0.0!
        Me.GroupFooter6.Name = "GroupFooter6"
        Me.GroupFooter6.Visible = False
        '
        'TextBox21
        '
        Me.TextBox21.DataField = "FamilyID"
        Me.TextBox21.Height = 0.2!
        Me.TextBox21.Left = 7.557!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.OutputFormat = "0"
        Me.TextBox21.Style = "font-family: Arial; font-size: 8.25pt; font-weight: bold; text-align: right; ddo-" &
    "char-set: 0"
        Me.TextBox21.Text = "FamilyID"
        Me.TextBox21.Top = 0.0!
        Me.TextBox21.Width = 0.3990002!
        '
        'TextBox46
        '
        Me.TextBox46.Height = 0.2!
        Me.TextBox46.Left = 6.869!
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.OutputFormat = "0"
        Me.TextBox46.Style = "font-family: Arial; font-size: 8.25pt; font-weight: bold; text-align: right; ddo-" &
    "char-set: 0"
        Me.TextBox46.Text = "Family ID:"
        Me.TextBox46.Top = 0.0!
        Me.TextBox46.Width = 0.6880002!
        '
        'FamilyNOAReport_ZALDEMEX_Default
        '
        OleDBDataSource1.ConnectionString = "Provider=SQLNCLI10.1;Integrated Security=SSPI;Persist Security Info=False;User I" &
    "D="""";Initial Catalog= thunderball_development;Data Source=SQLSERVER\SQL2005;Ini" &
    "tial File Name="""";Server SPN="""""
        OleDBDataSource1.SQL = "EXEC srptFamilyNOA_Default 2636"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.MirrorMargins = True
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.033!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Header4)
        Me.Sections.Add(Me.Header)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader5)
        Me.Sections.Add(Me.GroupHeader6)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter6)
        Me.Sections.Add(Me.GroupFooter5)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.Footer)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.AppealDetailFooter)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyNOAID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhoneExt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label334, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HearingAgencyStreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAppealsContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPTFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFTFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPTFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFTFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOAText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class

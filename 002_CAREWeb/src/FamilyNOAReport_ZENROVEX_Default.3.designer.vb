Partial Public Class FamilyNOAReport_ZENROVEX_Default
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_Default))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox16 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox17 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox18 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox19 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.FamilyNOAID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line409 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.AppealDetailFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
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
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.HearingAgencyStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAppealsContact = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Header4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SubReport1 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtHoursText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label150 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Footer = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPTFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFTFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFamilyFee = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPTFee = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFTFee = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SignImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.GroupHeader6 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter6 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Text367 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label368 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtActionJustification = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyNOAID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HearingAgencyStreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAppealsContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHearingPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoursText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPTFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFTFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPTFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFTFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtActionJustification, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line16, Me.Line11, Me.Label30, Me.CheckBox9, Me.CheckBox10, Me.Line13, Me.CheckBox12, Me.Label31, Me.CheckBox14, Me.CheckBox15, Me.CheckBox16, Me.Label32, Me.CheckBox11, Me.CheckBox13, Me.CheckBox17, Me.CheckBox18, Me.CheckBox19, Me.Line14, Me.Label33, Me.Label34, Me.TextBox18, Me.Line18, Me.Line10, Me.Line12, Me.Line19})
        Me.Detail.Height = 2.26875!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 0!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 5.065!
        Me.Line16.Width = 8.012001!
        Me.Line16.X1 = 0!
        Me.Line16.X2 = 8.012001!
        Me.Line16.Y1 = 5.065!
        Me.Line16.Y2 = 5.065!
        '
        'Line11
        '
        Me.Line11.Height = 1.311302E-06!
        Me.Line11.Left = 0.002!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0!
        Me.Line11.Width = 7.993!
        Me.Line11.X1 = 0.002!
        Me.Line11.X2 = 7.995!
        Me.Line11.Y1 = 1.311302E-06!
        Me.Line11.Y2 = 0!
        '
        'Label30
        '
        Me.Label30.Height = 0.219!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.002!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.Label30.Text = "5. Basis for Family Eligibility for Services"
        Me.Label30.Top = 0.02800071!
        Me.Label30.Width = 3.842!
        '
        'CheckBox9
        '
        Me.CheckBox9.DataField = "EligibleCPS"
        Me.CheckBox9.Height = 0.2!
        Me.CheckBox9.Left = 0.054!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = "font-size: 8.25pt"
        Me.CheckBox9.Text = "  Recipient of Child Protective Services"
        Me.CheckBox9.Top = 0.3270006!
        Me.CheckBox9.Width = 3.656!
        '
        'CheckBox10
        '
        Me.CheckBox10.DataField = "EligibleCurrentAid"
        Me.CheckBox10.Height = 0.2!
        Me.CheckBox10.Left = 0.054!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = "font-size: 8.25pt"
        Me.CheckBox10.Text = "  Current Aid Recipient"
        Me.CheckBox10.Top = 0.5270013!
        Me.CheckBox10.Width = 3.656!
        '
        'Line13
        '
        Me.Line13.Height = 1.796!
        Me.Line13.Left = 3.918!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 1.311302E-06!
        Me.Line13.Width = 9.536743E-07!
        Me.Line13.X1 = 3.918!
        Me.Line13.X2 = 3.918001!
        Me.Line13.Y1 = 1.796001!
        Me.Line13.Y2 = 1.311302E-06!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "NeedCPS"
        Me.CheckBox12.Height = 0.2!
        Me.CheckBox12.Left = 4.033!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = "font-size: 8.25pt"
        Me.CheckBox12.Text = "  Recipient of Child Protective Services"
        Me.CheckBox12.Top = 0.5270013!
        Me.CheckBox12.Width = 3.912!
        '
        'Label31
        '
        Me.Label31.Height = 0.219!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 3.971!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.Label31.Text = "6. Basis for Family Need for Services"
        Me.Label31.Top = 0.02800071!
        Me.Label31.Width = 3.842!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "EligibleRisk"
        Me.CheckBox14.Height = 0.4000003!
        Me.CheckBox14.Left = 0.054!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = "font-size: 8.25pt"
        Me.CheckBox14.Text = "  Child(ren) Identified as At Risk of Being Abused," & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Neglected, or Exploited"
        Me.CheckBox14.Top = 0.7270006!
        Me.CheckBox14.Width = 3.656!
        '
        'CheckBox15
        '
        Me.CheckBox15.DataField = "EligibleHomeless"
        Me.CheckBox15.Height = 0.2!
        Me.CheckBox15.Left = 0.054!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = "font-size: 8.25pt"
        Me.CheckBox15.Text = "  Homeless"
        Me.CheckBox15.Top = 1.527002!
        Me.CheckBox15.Width = 3.656!
        '
        'CheckBox16
        '
        Me.CheckBox16.DataField = "EligibleIncome"
        Me.CheckBox16.Height = 0.4000003!
        Me.CheckBox16.Left = 0.054!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = "font-size: 8.25pt"
        Me.CheckBox16.Text = "  Income Eligible (Reference Family Fee Schedule or Income " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Ceiling for Admission to State Preschool" &
    " Programs)"
        Me.CheckBox16.Top = 1.127001!
        Me.CheckBox16.Width = 3.656!
        '
        'Label32
        '
        Me.Label32.Height = 0.2!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 4.033!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-size: 8.25pt; font-style: italic; font-weight: normal"
        Me.Label32.Text = "(This section does not apply to State Preschool Programs [GPRE])"
        Me.Label32.Top = 0.3270006!
        Me.Label32.Width = 3.912!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "NeedRisk"
        Me.CheckBox11.Height = 0.2!
        Me.CheckBox11.Left = 4.033!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = "font-size: 8.25pt"
        Me.CheckBox11.Text = "  Child(ren) Identified as At Risk of Being Abused, Neglected, or Exploited"
        Me.CheckBox11.Top = 0.7270006!
        Me.CheckBox11.Width = 3.912!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "NeedHousing"
        Me.CheckBox13.Height = 0.2!
        Me.CheckBox13.Left = 4.033!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = "font-size: 8.25pt"
        Me.CheckBox13.Text = "  Seeking Permanent Housing"
        Me.CheckBox13.Top = 0.9270021!
        Me.CheckBox13.Width = 3.912!
        '
        'CheckBox17
        '
        Me.CheckBox17.DataField = "NeedTraining"
        Me.CheckBox17.Height = 0.2!
        Me.CheckBox17.Left = 4.033!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = "font-size: 8.25pt"
        Me.CheckBox17.Text = "  Engaged in Vocational Training/Education"
        Me.CheckBox17.Top = 1.127001!
        Me.CheckBox17.Width = 3.912!
        '
        'CheckBox18
        '
        Me.CheckBox18.DataField = "NeedEmployment"
        Me.CheckBox18.Height = 0.2!
        Me.CheckBox18.Left = 4.033!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Style = "font-size: 8.25pt"
        Me.CheckBox18.Text = "  Employed or Seeking Employment"
        Me.CheckBox18.Top = 1.327001!
        Me.CheckBox18.Width = 3.912!
        '
        'CheckBox19
        '
        Me.CheckBox19.DataField = "NeedIncapacitated"
        Me.CheckBox19.Height = 0.2!
        Me.CheckBox19.Left = 4.033!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Style = "font-size: 8.25pt"
        Me.CheckBox19.Text = "  Incapacitated Parent(s)"
        Me.CheckBox19.Top = 1.527002!
        Me.CheckBox19.Width = 3.912!
        '
        'Line14
        '
        Me.Line14.Height = 0!
        Me.Line14.Left = 0.002!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 1.796001!
        Me.Line14.Width = 7.938!
        Me.Line14.X1 = 0.002!
        Me.Line14.X2 = 7.94!
        Me.Line14.Y1 = 1.796001!
        Me.Line14.Y2 = 1.796001!
        '
        'Label33
        '
        Me.Label33.Height = 0.219!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.002000119!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.Label33.Text = "7. Reason for Action:"
        Me.Label33.Top = 1.775502!
        Me.Label33.Width = 1.635!
        '
        'Label34
        '
        Me.Label34.Height = 0.219!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 1.592!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-size: 9.75pt; font-style: italic; font-weight: bold; vertical-align: middle"
        Me.Label34.Text = "State the specific reason services were denied, changed or terminated."
        Me.Label34.Top = 1.776!
        Me.Label34.Width = 6.3!
        '
        'TextBox18
        '
        Me.TextBox18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.DataField = "NOAText"
        Me.TextBox18.Height = 0.482!
        Me.TextBox18.Left = 0!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "font-family: Arial; font-size: 8.25pt; white-space: inherit; ddo-char-set: 0"
        Me.TextBox18.Text = "NOAText"
        Me.TextBox18.Top = 1.796!
        Me.TextBox18.Width = 7.995!
        '
        'Line18
        '
        Me.Line18.Height = 6.109476E-07!
        Me.Line18.Left = 0!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 0.247!
        Me.Line18.Width = 8.0!
        Me.Line18.X1 = 0!
        Me.Line18.X2 = 8.0!
        Me.Line18.Y1 = 0.2470006!
        Me.Line18.Y2 = 0.247!
        '
        'Line10
        '
        Me.Line10.Height = 0!
        Me.Line10.Left = 0!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 1.796!
        Me.Line10.Width = 8.0!
        Me.Line10.X1 = 0!
        Me.Line10.X2 = 8.0!
        Me.Line10.Y1 = 1.796!
        Me.Line10.Y2 = 1.796!
        '
        'Line12
        '
        Me.Line12.Height = 1.796!
        Me.Line12.Left = 0!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0!
        Me.Line12.Width = 7.152557E-07!
        Me.Line12.X1 = 0!
        Me.Line12.X2 = 7.152557E-07!
        Me.Line12.Y1 = 1.796!
        Me.Line12.Y2 = 0!
        '
        'Line19
        '
        Me.Line19.Height = 1.796!
        Me.Line19.Left = 8.0!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 1.192093E-07!
        Me.Line19.Width = 0!
        Me.Line19.X1 = 8.0!
        Me.Line19.X2 = 8.0!
        Me.Line19.Y1 = 1.796!
        Me.Line19.Y2 = 1.192093E-07!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label39, Me.TextBox21})
        Me.PageFooter.Height = 0.1875!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label39
        '
        Me.Label39.Height = 0.1999996!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 6.637!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; font-weight: bold; ddo-" &
    "char-set: 0"
        Me.Label39.Text = "Family ID:"
        Me.Label39.Top = 0!
        Me.Label39.Width = 0.6029996!
        '
        'TextBox21
        '
        Me.TextBox21.DataField = "FamilyID"
        Me.TextBox21.Height = 0.2!
        Me.TextBox21.Left = 7.255!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.OutputFormat = resources.GetString("TextBox21.OutputFormat")
        Me.TextBox21.Style = "font-family: Arial; font-size: 8.25pt; font-weight: bold; text-align: right; ddo-" &
    "char-set: 0"
        Me.TextBox21.Text = "FamilyID"
        Me.TextBox21.Top = 0!
        Me.TextBox21.Width = 0.6880002!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.FamilyNOAID})
        Me.ReportHeader.Height = 0.18!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.Visible = False
        '
        'FamilyNOAID
        '
        Me.FamilyNOAID.DataField = "FamilyNOAID"
        Me.FamilyNOAID.Height = 0.2!
        Me.FamilyNOAID.Left = 0!
        Me.FamilyNOAID.Name = "FamilyNOAID"
        Me.FamilyNOAID.Style = "font-family: Arial; font-size: 8.25pt; ddo-char-set: 0"
        Me.FamilyNOAID.Text = "FamilyNOAID"
        Me.FamilyNOAID.Top = 0.0003333241!
        Me.FamilyNOAID.Visible = False
        Me.FamilyNOAID.Width = 1.592!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Label3, Me.CheckBox1, Me.CheckBox2, Me.Label4, Me.TextBox1, Me.TextBox2, Me.Label7, Me.Label8, Me.Label9, Me.Line1, Me.Label5, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.Label6, Me.TextBox3, Me.Label10, Me.TextBox4, Me.Line20, Me.Line2, Me.Label13, Me.CheckBox6, Me.Label11, Me.Line3, Me.Label12, Me.CheckBox7, Me.CheckBox8, Me.TextBox5, Me.Line4, Me.Line5, Me.Line6, Me.Label14, Me.TextBox6, Me.Line7, Me.Label15, Me.TextBox7, Me.Label16, Me.Line8, Me.Label17, Me.TextBox8, Me.Label18, Me.TextBox9, Me.Label19, Me.TextBox10, Me.Label20, Me.TextBox11, Me.Label21, Me.TextBox12, Me.Label22, Me.TextBox13, Me.Label23, Me.Label24, Me.Line9, Me.Line21, Me.Line22, Me.Line15, Me.Line23, Me.Line24, Me.Line25, Me.Line26, Me.Line409})
        Me.GroupHeader1.Height = 3.6443!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.219!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 10pt; font-weight: bold; vertical-align: middle"
        Me.Label2.Text = "1. Notice of Action (Complete Either 1.A.  or 1.B.)"
        Me.Label2.Top = 0!
        Me.Label2.Width = 8.0!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.052!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 8pt; font-style: italic; font-weight: bold"
        Me.Label3.Text = "1.A. Application for Services"
        Me.Label3.Top = 0.219!
        Me.Label3.Width = 1.823!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "InitialApproval"
        Me.CheckBox1.Height = 0.2!
        Me.CheckBox1.Left = 0.052!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = "font-size: 8pt"
        Me.CheckBox1.Text = "Services Approved to Begin:"
        Me.CheckBox1.Top = 0.4190001!
        Me.CheckBox1.Width = 1.823!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "Denied"
        Me.CheckBox2.Height = 0.2!
        Me.CheckBox2.Left = 0.052!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = "font-size: 8pt"
        Me.CheckBox2.Text = "Services Denied:"
        Me.CheckBox2.Top = 0.619!
        Me.CheckBox2.Width = 1.823!
        '
        'Label4
        '
        Me.Label4.Height = 0.2!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.052!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 8.25pt; font-style: italic"
        Me.Label4.Text = "If appealed, appeal is due by:"
        Me.Label4.Top = 0.819!
        Me.Label4.Width = 1.875!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "CertStartDate"
        Me.TextBox1.Height = 0.2!
        Me.TextBox1.Left = 1.875!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "font-size: 9pt"
        Me.TextBox1.Text = "CertStartDate"
        Me.TextBox1.Top = 0.439!
        Me.TextBox1.Width = 1.342!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "AppealDate1"
        Me.TextBox2.Height = 0.2!
        Me.TextBox2.Left = 1.875!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "font-size: 9pt"
        Me.TextBox2.Text = "AppealDate1"
        Me.TextBox2.Top = 0.839!
        Me.TextBox2.Width = 1.342!
        '
        'Label7
        '
        Me.Label7.Height = 0.2!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.05700001!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 8pt; font-style: italic; text-align: center"
        Me.Label7.Text = "(Note: Appeal instructions are on reverse side.)"
        Me.Label7.Top = 1.325!
        Me.Label7.Width = 3.776!
        '
        'Label8
        '
        Me.Label8.Height = 0.2!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 2.166!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 8pt"
        Me.Label8.Text = "Date"
        Me.Label8.Top = 1.009!
        Me.Label8.Width = 0.4580002!
        '
        'Label9
        '
        Me.Label9.Height = 0.2!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 2.166!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 8pt"
        Me.Label9.Text = "Date"
        Me.Label9.Top = 0.589!
        Me.Label9.Width = 0.4580002!
        '
        'Line1
        '
        Me.Line1.Height = 1.386!
        Me.Line1.Left = 3.916!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.219!
        Me.Line1.Width = 0!
        Me.Line1.X1 = 3.916!
        Me.Line1.X2 = 3.916!
        Me.Line1.Y1 = 1.605!
        Me.Line1.Y2 = 0.219!
        '
        'Label5
        '
        Me.Label5.Height = 0.2!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.031!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 8pt; font-style: italic; font-weight: bold"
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
        Me.CheckBox3.Style = "font-size: 8pt"
        Me.CheckBox3.Text = "Termination of Services"
        Me.CheckBox3.Top = 0.6190001!
        Me.CheckBox3.Width = 2.323!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "Change"
        Me.CheckBox4.Height = 0.2!
        Me.CheckBox4.Left = 4.031!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = "font-size: 8pt"
        Me.CheckBox4.Text = "Change in Services"
        Me.CheckBox4.Top = 0.4190001!
        Me.CheckBox4.Width = 2.323!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "DelinquentFee"
        Me.CheckBox5.Height = 0.2!
        Me.CheckBox5.Left = 4.031!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = "font-size: 8pt"
        Me.CheckBox5.Text = "Termination of Service for Delinquent Fees"
        Me.CheckBox5.Top = 0.819!
        Me.CheckBox5.Width = 3.105!
        '
        'Label6
        '
        Me.Label6.Height = 0.2!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.031!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: Arial; font-size: 8pt; font-style: normal; ddo-char-set: 0"
        Me.Label6.Text = "Effective Date of Action:"
        Me.Label6.Top = 1.125!
        Me.Label6.Width = 1.594!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "EffectiveDate"
        Me.TextBox3.Height = 0.2!
        Me.TextBox3.Left = 5.625!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "font-family: Arial; font-size: 9pt; ddo-char-set: 0"
        Me.TextBox3.Text = "EffectiveDate"
        Me.TextBox3.Top = 1.125!
        Me.TextBox3.Width = 1.342!
        '
        'Label10
        '
        Me.Label10.Height = 0.2!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.031!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: Arial; font-size: 8pt; font-style: normal; ddo-char-set: 0"
        Me.Label10.Text = "If appealed, appeal is due by:"
        Me.Label10.Top = 1.325!
        Me.Label10.Width = 1.594!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "AppealDate2"
        Me.TextBox4.Height = 0.2!
        Me.TextBox4.Left = 5.625!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "font-family: Arial; font-size: 9pt; ddo-char-set: 0"
        Me.TextBox4.Text = "AppealDate2"
        Me.TextBox4.Top = 1.325!
        Me.TextBox4.Width = 1.342!
        '
        'Line20
        '
        Me.Line20.Height = 0!
        Me.Line20.Left = 0!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 1.605!
        Me.Line20.Width = 7.942999!
        Me.Line20.X1 = 0!
        Me.Line20.X2 = 7.942999!
        Me.Line20.Y1 = 1.605!
        Me.Line20.Y2 = 1.605!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.605!
        Me.Line2.Width = 7.942999!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 7.942999!
        Me.Line2.Y1 = 1.605!
        Me.Line2.Y2 = 1.605!
        '
        'Label13
        '
        Me.Label13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.219!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.Label13.Text = "2. Distribution of Notice"
        Me.Label13.Top = 1.606!
        Me.Label13.Width = 4.875!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "Given"
        Me.CheckBox6.Height = 0.2!
        Me.CheckBox6.Left = 0.052!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = "font-size: 8.25pt"
        Me.CheckBox6.Text = "Notice Given to Parent/Caretaker"
        Me.CheckBox6.Top = 1.931!
        Me.CheckBox6.Width = 1.969!
        '
        'Label11
        '
        Me.Label11.Height = 0.1563!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.0833!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; ddo-char-set: 0"
        Me.Label11.Text = "Recipient's initials: ______________"
        Me.Label11.Top = 2.216!
        Me.Label11.Width = 2.0!
        '
        'Line3
        '
        Me.Line3.Height = 0.7059999!
        Me.Line3.Left = 2.166!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 1.825!
        Me.Line3.Width = 0!
        Me.Line3.X1 = 2.166!
        Me.Line3.X2 = 2.166!
        Me.Line3.Y1 = 2.531!
        Me.Line3.Y2 = 1.825!
        '
        'Label12
        '
        Me.Label12.Height = 0.2!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 2.248!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; ddo-char-set: 0"
        Me.Label12.Text = "Notice Mailed:"
        Me.Label12.Top = 1.931!
        Me.Label12.Width = 1.594!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "Mailed"
        Me.CheckBox7.Height = 0.2!
        Me.CheckBox7.Left = 2.446!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = "font-size: 8.25pt"
        Me.CheckBox7.Text = "First Class"
        Me.CheckBox7.Top = 2.131!
        Me.CheckBox7.Width = 0.771!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "OtherDistribution"
        Me.CheckBox8.Height = 0.2!
        Me.CheckBox8.Left = 2.446!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = "font-size: 8.25pt"
        Me.CheckBox8.Text = "Other"
        Me.CheckBox8.Top = 2.331!
        Me.CheckBox8.Width = 0.771!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.DataField = "OtherDistributionDesc"
        Me.TextBox5.Height = 0.2!
        Me.TextBox5.Left = 3.217!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "font-family: Arial; font-size: 9pt; ddo-char-set: 0"
        Me.TextBox5.Text = "OtherDistributionDesc"
        Me.TextBox5.Top = 2.291!
        Me.TextBox5.Width = 1.592!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 1.248!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 2.531!
        Me.Line4.Width = 0.7729999!
        Me.Line4.X1 = 1.248!
        Me.Line4.X2 = 2.021!
        Me.Line4.Y1 = 2.531!
        Me.Line4.Y2 = 2.531!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 2.531!
        Me.Line5.Width = 7.943!
        Me.Line5.X1 = 0!
        Me.Line5.X2 = 7.943!
        Me.Line5.Y1 = 2.531!
        Me.Line5.Y2 = 2.531!
        '
        'Line6
        '
        Me.Line6.Height = 0.925!
        Me.Line6.Left = 4.875!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 1.606!
        Me.Line6.Width = 0!
        Me.Line6.X1 = 4.875!
        Me.Line6.X2 = 4.875!
        Me.Line6.Y1 = 2.531!
        Me.Line6.Y2 = 1.606!
        '
        'Label14
        '
        Me.Label14.Height = 0.2!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.939!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; ddo-char-set: 0"
        Me.Label14.Text = "Date Notice Given or Mailed:"
        Me.Label14.Top = 1.625!
        Me.Label14.Width = 1.594!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "GiveDate"
        Me.TextBox6.Height = 0.2!
        Me.TextBox6.Left = 5.191001!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "font-family: Arial; font-size: 9pt; ddo-char-set: 0"
        Me.TextBox6.Text = "GiveDate"
        Me.TextBox6.Top = 1.825!
        Me.TextBox6.Width = 2.752!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 4.875!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 2.131!
        Me.Line7.Width = 3.067999!
        Me.Line7.X1 = 4.875!
        Me.Line7.X2 = 7.942999!
        Me.Line7.Y1 = 2.131!
        Me.Line7.Y2 = 2.131!
        '
        'Label15
        '
        Me.Label15.Height = 0.148!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.939!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; ddo-char-set: 0"
        Me.Label15.Text = "Tracking No."
        Me.Label15.Top = 2.131!
        Me.Label15.Width = 1.594!
        '
        'TextBox7
        '
        Me.TextBox7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.DataField = "TrackingNumber"
        Me.TextBox7.Height = 0.2!
        Me.TextBox7.Left = 5.191!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "font-family: Arial; font-size: 9pt; ddo-char-set: 0"
        Me.TextBox7.Text = "TrackingNumber"
        Me.TextBox7.Top = 2.279!
        Me.TextBox7.Width = 2.752002!
        '
        'Label16
        '
        Me.Label16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Height = 0.219!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.Label16.Text = "3. Parent/Caretaker Information"
        Me.Label16.Top = 2.531!
        Me.Label16.Width = 8.0!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 0.052!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 3.093!
        Me.Line8.Width = 7.891!
        Me.Line8.X1 = 0.052!
        Me.Line8.X2 = 7.943!
        Me.Line8.Y1 = 3.093!
        Me.Line8.Y2 = 3.093!
        '
        'Label17
        '
        Me.Label17.Height = 0.2!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.052!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: Arial; font-size: 6.75pt; font-style: normal; ddo-char-set: 0"
        Me.Label17.Text = "Parent/Caretaker A"
        Me.Label17.Top = 2.75!
        Me.Label17.Width = 0.9069999!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "FamilyName"
        Me.TextBox8.Height = 0.2!
        Me.TextBox8.Left = 0.06500001!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "font-family: Arial; font-size: 8.25pt; white-space: nowrap; ddo-char-set: 0"
        Me.TextBox8.Text = "FamilyName"
        Me.TextBox8.Top = 2.883!
        Me.TextBox8.Width = 3.645!
        '
        'Label18
        '
        Me.Label18.Height = 0.148!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 3.796!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: Arial; font-size: 6.75pt; font-style: normal; ddo-char-set: 0"
        Me.Label18.Text = "Address"
        Me.Label18.Top = 2.75!
        Me.Label18.Width = 0.4799999!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "StreetAddress"
        Me.TextBox9.Height = 0.2!
        Me.TextBox9.Left = 3.842!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "font-family: Arial; font-size: 8.25pt; white-space: nowrap; ddo-char-set: 0; ddo-" &
    "wrap-mode: nowrap"
        Me.TextBox9.Text = "StreetAddress"
        Me.TextBox9.Top = 2.893!
        Me.TextBox9.Width = 4.101!
        '
        'Label19
        '
        Me.Label19.Height = 0.2!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.052!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: Arial; font-size: 6.75pt; font-style: normal; ddo-char-set: 0"
        Me.Label19.Text = "Parent/Caretaker B"
        Me.Label19.Top = 3.093!
        Me.Label19.Width = 0.9069999!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "SecondaryName"
        Me.TextBox10.Height = 0.2!
        Me.TextBox10.Left = 0.06500001!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "font-family: Arial; font-size: 8.25pt; white-space: nowrap; ddo-char-set: 0"
        Me.TextBox10.Text = "SecondaryName"
        Me.TextBox10.Top = 3.241!
        Me.TextBox10.Width = 3.645!
        '
        'Label20
        '
        Me.Label20.Height = 0.148!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.786!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: Arial; font-size: 6.75pt; font-style: normal; ddo-char-set: 0"
        Me.Label20.Text = "City"
        Me.Label20.Top = 3.093!
        Me.Label20.Width = 0.4799999!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "CityState"
        Me.TextBox11.Height = 0.2!
        Me.TextBox11.Left = 3.842!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "font-family: Arial; font-size: 8.25pt; white-space: nowrap; ddo-char-set: 0; ddo-" &
    "wrap-mode: nowrap"
        Me.TextBox11.Text = "CityState"
        Me.TextBox11.Top = 3.236!
        Me.TextBox11.Width = 2.053!
        '
        'Label21
        '
        Me.Label21.Height = 0.148!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 5.975001!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: Arial; font-size: 6.75pt; font-style: normal; ddo-char-set: 0"
        Me.Label21.Text = "Zip"
        Me.Label21.Top = 3.093!
        Me.Label21.Width = 0.4799999!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "ZipCode"
        Me.TextBox12.Height = 0.2!
        Me.TextBox12.Left = 6.021001!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "font-family: Arial; font-size: 8.25pt; white-space: nowrap; ddo-char-set: 0; ddo-" &
    "wrap-mode: nowrap"
        Me.TextBox12.Text = "ZipCode"
        Me.TextBox12.Top = 3.236!
        Me.TextBox12.Width = 0.6829997!
        '
        'Label22
        '
        Me.Label22.Height = 0.148!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 6.704!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: Arial; font-size: 6.75pt; font-style: normal; ddo-char-set: 0"
        Me.Label22.Text = "Telephone"
        Me.Label22.Top = 3.093!
        Me.Label22.Width = 0.4899996!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "PrimaryHomePhone"
        Me.TextBox13.Height = 0.2!
        Me.TextBox13.Left = 6.768!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        Me.TextBox13.Style = "font-family: Arial; font-size: 8.25pt; white-space: nowrap; ddo-char-set: 0; ddo-" &
    "wrap-mode: nowrap"
        Me.TextBox13.Text = "PrimaryHomePhone"
        Me.TextBox13.Top = 3.236!
        Me.TextBox13.Width = 1.175001!
        '
        'Label23
        '
        Me.Label23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Height = 0.2083!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.Label23.Text = "4. Approved Child Care Services"
        Me.Label23.Top = 3.436!
        Me.Label23.Width = 8.0!
        '
        'Label24
        '
        Me.Label24.Height = 0.1667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 2.166!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-size: 8pt; font-weight: normal; vertical-align: middle"
        Me.Label24.Text = "(Complete all information for each child approved for services.)"
        Me.Label24.Top = 3.468!
        Me.Label24.Width = 4.3333!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 0!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 3.436!
        Me.Line9.Width = 8.0!
        Me.Line9.X1 = 0!
        Me.Line9.X2 = 8.0!
        Me.Line9.Y1 = 3.436!
        Me.Line9.Y2 = 3.436!
        '
        'Line21
        '
        Me.Line21.Height = 3.644!
        Me.Line21.Left = 0!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 0!
        Me.Line21.Width = 0!
        Me.Line21.X1 = 0!
        Me.Line21.X2 = 0!
        Me.Line21.Y1 = 3.644!
        Me.Line21.Y2 = 0!
        '
        'Line22
        '
        Me.Line22.Height = 3.644!
        Me.Line22.Left = 8.0!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 0!
        Me.Line22.Width = 0!
        Me.Line22.X1 = 8.0!
        Me.Line22.X2 = 8.0!
        Me.Line22.Y1 = 3.644!
        Me.Line22.Y2 = 0!
        '
        'Line15
        '
        Me.Line15.Height = 0!
        Me.Line15.Left = 1.875!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 0.589!
        Me.Line15.Width = 1.342!
        Me.Line15.X1 = 1.875!
        Me.Line15.X2 = 3.217!
        Me.Line15.Y1 = 0.589!
        Me.Line15.Y2 = 0.589!
        '
        'Line23
        '
        Me.Line23.Height = 0!
        Me.Line23.Left = 1.875!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 1.009!
        Me.Line23.Width = 1.342!
        Me.Line23.X1 = 1.875!
        Me.Line23.X2 = 3.217!
        Me.Line23.Y1 = 1.009!
        Me.Line23.Y2 = 1.009!
        '
        'Line24
        '
        Me.Line24.Height = 0!
        Me.Line24.Left = 5.616!
        Me.Line24.LineWeight = 1.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 1.468!
        Me.Line24.Width = 1.342!
        Me.Line24.X1 = 5.616!
        Me.Line24.X2 = 6.958!
        Me.Line24.Y1 = 1.468!
        Me.Line24.Y2 = 1.468!
        '
        'Line25
        '
        Me.Line25.Height = 0!
        Me.Line25.Left = 5.616!
        Me.Line25.LineWeight = 1.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 1.27!
        Me.Line25.Width = 1.342!
        Me.Line25.X1 = 5.616!
        Me.Line25.X2 = 6.958!
        Me.Line25.Y1 = 1.27!
        Me.Line25.Y2 = 1.27!
        '
        'Line26
        '
        Me.Line26.Height = 0!
        Me.Line26.Left = 5.191!
        Me.Line26.LineWeight = 1.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 1.975!
        Me.Line26.Width = 2.752!
        Me.Line26.X1 = 5.191!
        Me.Line26.X2 = 7.943!
        Me.Line26.Y1 = 1.975!
        Me.Line26.Y2 = 1.975!
        '
        'Line409
        '
        Me.Line409.Height = 0!
        Me.Line409.Left = 3.217!
        Me.Line409.LineWeight = 0!
        Me.Line409.Name = "Line409"
        Me.Line409.Tag = ""
        Me.Line409.Top = 2.491!
        Me.Line409.Width = 1.510417!
        Me.Line409.X1 = 3.217!
        Me.Line409.X2 = 4.727417!
        Me.Line409.Y1 = 2.491!
        Me.Line409.Y2 = 2.491!
        '
        'AppealDetailFooter
        '
        Me.AppealDetailFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label48, Me.Label49, Me.CheckBox20, Me.Label53, Me.Label54, Me.Label55, Me.Label56, Me.Label57, Me.Label58, Me.Label59, Me.Label60, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.txtAgencyPhone, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.Label65, Me.Label66, Me.Label67, Me.Label68, Me.txtAgencyPhoneExt, Me.Label334, Me.Label52, Me.Label51, Me.Label50, Me.HearingAgencyStreetAddress, Me.txtHearingCityStateZipCode, Me.txtAppealsContact, Me.txtHearingPhone, Me.TextBox14, Me.TextBox15, Me.TextBox26, Me.TextBox16, Me.Shape1})
        Me.AppealDetailFooter.Height = 9.031!
        Me.AppealDetailFooter.Name = "AppealDetailFooter"
        '
        'Label42
        '
        Me.Label42.Height = 0.219!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.5930001!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle"
        Me.Label42.Text = "Complete the following appeal information to request a local hearing:"
        Me.Label42.Top = 0!
        Me.Label42.Width = 7.352!
        '
        'Label43
        '
        Me.Label43.Height = 0.219!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.05700013!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.Label43.Text = "Step 1:"
        Me.Label43.Top = 0!
        Me.Label43.Width = 0.5359999!
        '
        'Label44
        '
        Me.Label44.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Height = 0.3150001!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 0.052!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; ddo-char-set: 0"
        Me.Label44.Text = "Name of Parent/Caretaker"
        Me.Label44.Top = 0.219!
        Me.Label44.Width = 5.276!
        '
        'Label45
        '
        Me.Label45.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Height = 0.3150001!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 5.328!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; ddo-char-set: 0"
        Me.Label45.Text = "Telephone No."
        Me.Label45.Top = 0.219!
        Me.Label45.Width = 2.615!
        '
        'Label46
        '
        Me.Label46.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Height = 0.3150001!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.057!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; ddo-char-set: 0"
        Me.Label46.Text = "Address"
        Me.Label46.Top = 0.534!
        Me.Label46.Width = 3.914!
        '
        'Label47
        '
        Me.Label47.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Height = 0.3150001!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 3.971!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; ddo-char-set: 0"
        Me.Label47.Text = "City"
        Me.Label47.Top = 0.534!
        Me.Label47.Width = 2.484!
        '
        'Label48
        '
        Me.Label48.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Height = 0.3150001!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 6.455!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; ddo-char-set: 0"
        Me.Label48.Text = "Zip"
        Me.Label48.Top = 0.534!
        Me.Label48.Width = 1.488!
        '
        'Label49
        '
        Me.Label49.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Height = 2.615!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0.052!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; ddo-char-set: 0"
        Me.Label49.Text = "In this section, please explain why you disagree with the agency's action."
        Me.Label49.Top = 0.8490001!
        Me.Label49.Width = 7.891!
        '
        'CheckBox20
        '
        Me.CheckBox20.Height = 0.2!
        Me.CheckBox20.Left = 1.159!
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Style = ""
        Me.CheckBox20.Text = ""
        Me.CheckBox20.Top = 3.662!
        Me.CheckBox20.Width = 0.392!
        '
        'Label53
        '
        Me.Label53.Height = 0.219!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.649!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle"
        Me.Label53.Text = "Mail or deliver your local hearing request within 14 days of receipt of this noti" &
    "ce to:"
        Me.Label53.Top = 3.914!
        Me.Label53.Width = 7.282!
        '
        'Label54
        '
        Me.Label54.Height = 0.219!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0.045!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.Label54.Text = "Step 2:"
        Me.Label54.Top = 3.914!
        Me.Label54.Width = 0.604!
        '
        'Label55
        '
        Me.Label55.Height = 0.219!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.663!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "font-size: 8.25pt; font-weight: bold; text-decoration: underline; vertical-align:" &
    " middle"
        Me.Label55.Text = "This section must be completed by the agency before the notice is served"
        Me.Label55.Top = 4.133!
        Me.Label55.Width = 6.99!
        '
        'Label56
        '
        Me.Label56.Height = 0.219!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 0.744!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "font-size: 9.75pt; font-style: italic; font-weight: bold; vertical-align: middle"
        Me.Label56.Text = "A. Agency Name"
        Me.Label56.Top = 4.352!
        Me.Label56.Width = 2.175!
        '
        'Label57
        '
        Me.Label57.Height = 0.219!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 0.744!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "font-size: 9.75pt; font-style: italic; font-weight: bold; vertical-align: middle"
        Me.Label57.Text = "B. Agency Address"
        Me.Label57.Top = 4.571!
        Me.Label57.Width = 2.175!
        '
        'Label58
        '
        Me.Label58.Height = 0.219!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 0.744!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "font-size: 9.75pt; font-style: italic; font-weight: bold; vertical-align: middle"
        Me.Label58.Text = "C. City/State/Zip"
        Me.Label58.Top = 4.79!
        Me.Label58.Width = 2.175!
        '
        'Label59
        '
        Me.Label59.Height = 0.219!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.744!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "font-size: 9.75pt; font-style: italic; font-weight: bold; vertical-align: middle"
        Me.Label59.Text = "D. Name of Agency Contact"
        Me.Label59.Top = 5.009!
        Me.Label59.Width = 2.175!
        '
        'Label60
        '
        Me.Label60.Height = 0.219!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.744!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-size: 9.75pt; font-style: italic; font-weight: bold; vertical-align: middle"
        Me.Label60.Text = "E. Agency Telephone Number"
        Me.Label60.Top = 5.228!
        Me.Label60.Width = 2.175!
        '
        'TextBox22
        '
        Me.TextBox22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.DataField = "HearingAgencyName"
        Me.TextBox22.Height = 0.2190001!
        Me.TextBox22.Left = 2.919!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "font-family: Arial; font-size: 8.25pt; white-space: nowrap; ddo-char-set: 0; ddo-" &
    "wrap-mode: nowrap"
        Me.TextBox22.Text = "HearingAgencyName"
        Me.TextBox22.Top = 4.352!
        Me.TextBox22.Width = 4.72!
        '
        'TextBox23
        '
        Me.TextBox23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.DataField = "HearingAgencyStreetAddress"
        Me.TextBox23.Height = 0.1669996!
        Me.TextBox23.Left = 2.919!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "font-family: Arial; font-size: 8.25pt; white-space: nowrap; ddo-char-set: 0; ddo-" &
    "wrap-mode: nowrap"
        Me.TextBox23.Text = "HearingAgencyStreetAddress"
        Me.TextBox23.Top = 4.623!
        Me.TextBox23.Width = 4.72!
        '
        'TextBox24
        '
        Me.TextBox24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.DataField = "HearingAgencyCityStateZip"
        Me.TextBox24.Height = 0.1769998!
        Me.TextBox24.Left = 2.919!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "font-family: Arial; font-size: 8.25pt; white-space: nowrap; ddo-char-set: 0; ddo-" &
    "wrap-mode: nowrap"
        Me.TextBox24.Text = "HearingAgencyCityStateZip"
        Me.TextBox24.Top = 4.832!
        Me.TextBox24.Width = 4.72!
        '
        'TextBox25
        '
        Me.TextBox25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.DataField = "AppealsContact"
        Me.TextBox25.Height = 0.167!
        Me.TextBox25.Left = 2.919!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Style = "font-family: Arial; font-size: 8.25pt; white-space: nowrap; ddo-char-set: 0; ddo-" &
    "wrap-mode: nowrap"
        Me.TextBox25.Text = "AppealsContact"
        Me.TextBox25.Top = 5.039!
        Me.TextBox25.Width = 4.72!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyPhone.DataField = "AppealsContactInfo"
        Me.txtAgencyPhone.DistinctField = ""
        Me.txtAgencyPhone.Height = 0.167!
        Me.txtAgencyPhone.Left = 2.919!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-family: Arial; font-size: 8.25pt; white-space: inherit; ddo-c" &
    "har-set: 0; ddo-wrap-mode: inherit"
        Me.txtAgencyPhone.SummaryGroup = ""
        Me.txtAgencyPhone.Text = "AppealsContactPhone"
        Me.txtAgencyPhone.Top = 5.28!
        Me.txtAgencyPhone.Width = 3.711!
        '
        'Label61
        '
        Me.Label61.Height = 0.6880003!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.649!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 1"
        Me.Label61.Text = resources.GetString("Label61.Text")
        Me.Label61.Top = 5.56!
        Me.Label61.Width = 7.282!
        '
        'Label62
        '
        Me.Label62.Height = 0.219!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 0.045!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.Label62.Text = "Step 3:"
        Me.Label62.Top = 5.56!
        Me.Label62.Width = 0.604!
        '
        'Label63
        '
        Me.Label63.Height = 0.219!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.649!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle"
        Me.Label63.Text = "Within ten (10) calendar days following the hearing, the agency shall mail or deli" &
    "ver to you a written decision."
        Me.Label63.Top = 6.248!
        Me.Label63.Width = 7.289!
        '
        'Label64
        '
        Me.Label64.Height = 0.219!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 0.02400008!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.Label64.Text = "Step 4:"
        Me.Label64.Top = 6.248!
        Me.Label64.Width = 0.72!
        '
        'Label65
        '
        Me.Label65.Height = 0.6980001!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0.649!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-size: 8.25pt; font-weight: bold; vertical-align: middle"
        Me.Label65.Text = resources.GetString("Label65.Text")
        Me.Label65.Top = 6.400001!
        Me.Label65.Width = 7.282!
        '
        'Label66
        '
        Me.Label66.Height = 0.219!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.02400014!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.Label66.Text = "Step 5:"
        Me.Label66.Top = 6.467001!
        Me.Label66.Width = 0.72!
        '
        'Label67
        '
        Me.Label67.Height = 0.5419999!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.777!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle"
        Me.Label67.Text = resources.GetString("Label67.Text")
        Me.Label67.Top = 8.489!
        Me.Label67.Width = 7.194!
        '
        'Label68
        '
        Me.Label68.Height = 0.219!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 0.0570001!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.Label68.Text = "Step 6:"
        Me.Label68.Top = 8.489!
        Me.Label68.Width = 0.72!
        '
        'txtAgencyPhoneExt
        '
        Me.txtAgencyPhoneExt.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyPhoneExt.DataField = "AppealsContactExtension"
        Me.txtAgencyPhoneExt.DistinctField = ""
        Me.txtAgencyPhoneExt.Height = 0.1666667!
        Me.txtAgencyPhoneExt.Left = 6.778!
        Me.txtAgencyPhoneExt.Name = "txtAgencyPhoneExt"
        Me.txtAgencyPhoneExt.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: inherit; ddo-wrap-mode: inherit"
        Me.txtAgencyPhoneExt.SummaryGroup = ""
        Me.txtAgencyPhoneExt.Tag = ""
        Me.txtAgencyPhoneExt.Text = "AppealsContactExtension"
        Me.txtAgencyPhoneExt.Top = 5.28!
        Me.txtAgencyPhoneExt.Width = 0.875!
        '
        'Label334
        '
        Me.Label334.Height = 0.1666667!
        Me.Label334.HyperLink = Nothing
        Me.Label334.Left = 6.57!
        Me.Label334.Name = "Label334"
        Me.Label334.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label334.Tag = ""
        Me.Label334.Text = "ex."
        Me.Label334.Top = 5.28!
        Me.Label334.Width = 0.2083333!
        '
        'Label52
        '
        Me.Label52.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Height = 0.4500003!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 6.014!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; ddo-char-set: 0"
        Me.Label52.Text = "Date"
        Me.Label52.Top = 3.464!
        Me.Label52.Width = 1.921999!
        '
        'Label51
        '
        Me.Label51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Height = 0.4500003!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 2.324!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; ddo-char-set: 0"
        Me.Label51.Text = "Signature of Person Requesting a Local Hearing"
        Me.Label51.Top = 3.464!
        Me.Label51.Width = 3.69!
        '
        'Label50
        '
        Me.Label50.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Height = 0.4500003!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.045!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; ddo-char-set: 0"
        Me.Label50.Text = "Check Box If an Interpreter is Needed at the Local Hearing:"
        Me.Label50.Top = 3.464!
        Me.Label50.Width = 2.279!
        '
        'HearingAgencyStreetAddress
        '
        Me.HearingAgencyStreetAddress.CanGrow = False
        Me.HearingAgencyStreetAddress.DataField = "HearingAgencyStreetAddress_ZALDEMEX"
        Me.HearingAgencyStreetAddress.Height = 0.1839992!
        Me.HearingAgencyStreetAddress.Left = 2.395!
        Me.HearingAgencyStreetAddress.Name = "HearingAgencyStreetAddress"
        Me.HearingAgencyStreetAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.HearingAgencyStreetAddress.Tag = ""
        Me.HearingAgencyStreetAddress.Text = "HearingAgencyStreetAddress"
        Me.HearingAgencyStreetAddress.Top = 7.628!
        Me.HearingAgencyStreetAddress.Width = 3.5!
        '
        'txtHearingCityStateZipCode
        '
        Me.txtHearingCityStateZipCode.CanGrow = False
        Me.txtHearingCityStateZipCode.DataField = "HearingAgencyCityStateZip_ZALDEMEX"
        Me.txtHearingCityStateZipCode.Height = 0.1669996!
        Me.txtHearingCityStateZipCode.Left = 2.395!
        Me.txtHearingCityStateZipCode.Name = "txtHearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtHearingCityStateZipCode.Tag = ""
        Me.txtHearingCityStateZipCode.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
        Me.txtHearingCityStateZipCode.Top = 7.812!
        Me.txtHearingCityStateZipCode.Width = 3.5!
        '
        'txtAppealsContact
        '
        Me.txtAppealsContact.CanGrow = False
        Me.txtAppealsContact.DataField = "FormattedAppealsContact_ZALDEMEX"
        Me.txtAppealsContact.DistinctField = ""
        Me.txtAppealsContact.Height = 0.166!
        Me.txtAppealsContact.Left = 2.385!
        Me.txtAppealsContact.Name = "txtAppealsContact"
        Me.txtAppealsContact.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtAppealsContact.SummaryGroup = ""
        Me.txtAppealsContact.Tag = ""
        Me.txtAppealsContact.Text = "Attn: Appeals Coordinator"
        Me.txtAppealsContact.Top = 7.462!
        Me.txtAppealsContact.Width = 3.5!
        '
        'txtHearingPhone
        '
        Me.txtHearingPhone.CanGrow = False
        Me.txtHearingPhone.DataField = "AppealsContactPhone_ZALDEMEX"
        Me.txtHearingPhone.DistinctField = ""
        Me.txtHearingPhone.Height = 0.1809989!
        Me.txtHearingPhone.Left = 2.395!
        Me.txtHearingPhone.Name = "txtHearingPhone"
        Me.txtHearingPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtHearingPhone.SummaryGroup = ""
        Me.txtHearingPhone.Tag = ""
        Me.txtHearingPhone.Text = "AppealsContactPhone"
        Me.txtHearingPhone.Top = 7.979!
        Me.txtHearingPhone.Width = 3.5!
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "StateDepartment_ZALDEMEX"
        Me.TextBox14.Height = 0.1839992!
        Me.TextBox14.Left = 2.385!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "StateDepartment"
        Me.TextBox14.Top = 7.094!
        Me.TextBox14.Width = 3.5!
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = False
        Me.TextBox15.DataField = "StateDepartmentDivision_ZALDEMEX"
        Me.TextBox15.Height = 0.1839992!
        Me.TextBox15.Left = 2.385!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "StateDepartmentDivision"
        Me.TextBox15.Top = 7.278!
        Me.TextBox15.Width = 3.5!
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = False
        Me.TextBox26.DataField = "AppealsFax_ZALDEMEX"
        Me.TextBox26.DistinctField = ""
        Me.TextBox26.Height = 0.1809989!
        Me.TextBox26.Left = 2.395!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox26.SummaryGroup = ""
        Me.TextBox26.Tag = ""
        Me.TextBox26.Text = "AppealsFax"
        Me.TextBox26.Top = 8.16!
        Me.TextBox26.Width = 3.5!
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.DataField = "AppealsEmail_ZALDEMEX"
        Me.TextBox16.DistinctField = ""
        Me.TextBox16.Height = 0.1809989!
        Me.TextBox16.Left = 2.395!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox16.SummaryGroup = ""
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "AppealsEmail"
        Me.TextBox16.Top = 8.308001!
        Me.TextBox16.Width = 3.5!
        '
        'Shape1
        '
        Me.Shape1.Height = 1.489667!
        Me.Shape1.Left = 0.64925!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 4.133333!
        Me.Shape1.Width = 7.28175!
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
        Me.SubReport1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubReport1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubReport1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubReport1.CloseBorder = False
        Me.SubReport1.Height = 0.25!
        Me.SubReport1.Left = 0!
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.Report = Nothing
        Me.SubReport1.ReportName = "FamilyNOAReport_ZENROVEX_Default_ChildrenSchedule"
        Me.SubReport1.Top = 0!
        Me.SubReport1.Width = 8.0!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.CanGrow = False
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label40, Me.Label41, Me.Label29})
        Me.GroupFooter2.Height = 0.8854167!
        Me.GroupFooter2.KeepTogether = True
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'Label40
        '
        Me.Label40.Height = 0.3123333!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "font-size: 18pt; text-align: left; ddo-char-set: 1"
        Me.Label40.Text = "NOTICE OF ACTION"
        Me.Label40.Top = 0!
        Me.Label40.Width = 2.624!
        '
        'Label41
        '
        Me.Label41.Height = 0.4900001!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "font-size: 8.25pt; font-weight: normal"
        Me.Label41.Text = resources.GetString("Label41.Text")
        Me.Label41.Top = 0.385!
        Me.Label41.Width = 7.945!
        '
        'Label29
        '
        Me.Label29.Height = 0.1667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-size: 7pt; font-weight: normal; vertical-align: middle"
        Me.Label29.Text = "Form CD-7617 (Rev. 6/14) (REVERSE)"
        Me.Label29.Top = 0.25!
        Me.Label29.Width = 2.5833!
        '
        'GroupHeader3
        '
        Me.GroupHeader3.CanGrow = False
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label69, Me.Label70, Me.Label71, Me.Label72})
        Me.GroupHeader3.Height = 0.8019167!
        Me.GroupHeader3.KeepTogether = True
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'Label69
        '
        Me.Label69.Height = 0.25!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 0!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "font-size: 16pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label69.Text = "NOTICE OF ACTION"
        Me.Label69.Top = 0.375!
        Me.Label69.Width = 3.0313!
        '
        'Label70
        '
        Me.Label70.Height = 0.1667!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 0!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-size: 8pt; font-weight: normal; vertical-align: middle"
        Me.Label70.Text = "California Department of Education"
        Me.Label70.Top = 0!
        Me.Label70.Width = 3.8333!
        '
        'Label71
        '
        Me.Label71.Height = 0.1667!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 0!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "font-size: 7pt; font-weight: normal; vertical-align: middle"
        Me.Label71.Text = "Form CD-7617 (Rev. 6/14)"
        Me.Label71.Top = 0.625!
        Me.Label71.Width = 1.4167!
        '
        'Label72
        '
        Me.Label72.Height = 0.1667!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 0!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "font-size: 7pt; font-weight: normal; vertical-align: middle"
        Me.Label72.Text = "Child Development Division"
        Me.Label72.Top = 0.1667!
        Me.Label72.Width = 1.6875!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = False
        '
        'Header
        '
        Me.Header.CanShrink = True
        Me.Header.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtHoursText, Me.Label150})
        Me.Header.Height = 0.4167!
        Me.Header.KeepTogether = True
        Me.Header.Name = "Header"
        '
        'txtHoursText
        '
        Me.txtHoursText.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursText.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursText.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursText.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursText.DataField = "HoursText"
        Me.txtHoursText.Height = 0.4166667!
        Me.txtHoursText.Left = 0.524!
        Me.txtHoursText.Name = "txtHoursText"
        Me.txtHoursText.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.txtHoursText.Tag = ""
        Me.txtHoursText.Text = "HoursText"
        Me.txtHoursText.Top = 0!
        Me.txtHoursText.Width = 7.476!
        '
        'Label150
        '
        Me.Label150.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Height = 0.4166667!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 0!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label150.Tag = ""
        Me.Label150.Text = "Hours" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Memo:"
        Me.Label150.Top = 0!
        Me.Label150.Width = 0.521!
        '
        'Footer
        '
        Me.Footer.Height = 0!
        Me.Footer.Name = "Footer"
        Me.Footer.Visible = False
        '
        'GroupHeader2
        '
        Me.GroupHeader2.CanGrow = False
        Me.GroupHeader2.CanShrink = True
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox17, Me.TextBox27, Me.Label73, Me.txtPTFee, Me.txtFTFee, Me.lblFamilyFee, Me.Label75, Me.lblPTFee, Me.lblFTFee, Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection})
        Me.GroupHeader2.Height = 0.6166667!
        Me.GroupHeader2.KeepTogether = True
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "FamilyID"
        Me.TextBox17.Height = 0.1666667!
        Me.TextBox17.Left = 0!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "FamilyID"
        Me.TextBox17.Top = 0!
        Me.TextBox17.Visible = False
        Me.TextBox17.Width = 0.375!
        '
        'TextBox27
        '
        Me.TextBox27.DataField = "EffectiveDate"
        Me.TextBox27.Height = 0.1666667!
        Me.TextBox27.Left = 0.4583334!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TextBox27.Tag = ""
        Me.TextBox27.Text = "EffectiveDate"
        Me.TextBox27.Top = 0!
        Me.TextBox27.Visible = False
        Me.TextBox27.Width = 0.375!
        '
        'Label73
        '
        Me.Label73.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Height = 0.25!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label73.Tag = ""
        Me.Label73.Text = "  "
        Me.Label73.Top = 0!
        Me.Label73.Width = 8.0!
        '
        'txtPTFee
        '
        Me.txtPTFee.DataField = "PartTimeFee"
        Me.txtPTFee.DistinctField = ""
        Me.txtPTFee.Height = 0.1666667!
        Me.txtPTFee.Left = 2.865!
        Me.txtPTFee.Name = "txtPTFee"
        Me.txtPTFee.OutputFormat = resources.GetString("txtPTFee.OutputFormat")
        Me.txtPTFee.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtPTFee.SummaryGroup = ""
        Me.txtPTFee.Tag = ""
        Me.txtPTFee.Text = "PartTimeFee"
        Me.txtPTFee.Top = 0.031!
        Me.txtPTFee.Width = 0.6666667!
        '
        'txtFTFee
        '
        Me.txtFTFee.DataField = "FullTimeFee"
        Me.txtFTFee.DistinctField = ""
        Me.txtFTFee.Height = 0.1666667!
        Me.txtFTFee.Left = 4.125!
        Me.txtFTFee.Name = "txtFTFee"
        Me.txtFTFee.OutputFormat = resources.GetString("txtFTFee.OutputFormat")
        Me.txtFTFee.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtFTFee.SummaryGroup = ""
        Me.txtFTFee.Tag = ""
        Me.txtFTFee.Text = "FullTimeFee"
        Me.txtFTFee.Top = 0.04166663!
        Me.txtFTFee.Width = 0.6666667!
        '
        'lblFamilyFee
        '
        Me.lblFamilyFee.DataField = ""
        Me.lblFamilyFee.Height = 0.1666667!
        Me.lblFamilyFee.HyperLink = Nothing
        Me.lblFamilyFee.Left = 1.302!
        Me.lblFamilyFee.Name = "lblFamilyFee"
        Me.lblFamilyFee.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblFamilyFee.Tag = ""
        Me.lblFamilyFee.Text = "Family Fee:"
        Me.lblFamilyFee.Top = 0.042!
        Me.lblFamilyFee.Width = 0.625!
        '
        'Label75
        '
        Me.Label75.DataField = "FeeRateType"
        Me.Label75.Height = 0.1666667!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 0.458!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label75.Tag = ""
        Me.Label75.Text = "Hourly:"
        Me.Label75.Top = 0.042!
        Me.Label75.Width = 0.7716666!
        '
        'lblPTFee
        '
        Me.lblPTFee.DataField = ""
        Me.lblPTFee.Height = 0.15625!
        Me.lblPTFee.HyperLink = Nothing
        Me.lblPTFee.Left = 1.979167!
        Me.lblPTFee.Name = "lblPTFee"
        Me.lblPTFee.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblPTFee.Tag = ""
        Me.lblPTFee.Text = "Part-time:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblPTFee.Top = 0.04166663!
        Me.lblPTFee.Width = 0.8338332!
        '
        'lblFTFee
        '
        Me.lblFTFee.DataField = ""
        Me.lblFTFee.Height = 0.1666667!
        Me.lblFTFee.HyperLink = Nothing
        Me.lblFTFee.Left = 3.583333!
        Me.lblFTFee.Name = "lblFTFee"
        Me.lblFTFee.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblFTFee.Tag = ""
        Me.lblFTFee.Text = "Full-time:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblFTFee.Top = 0.04166663!
        Me.lblFTFee.Width = 0.5!
        '
        'rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection
        '
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.CloseBorder = False
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Height = 0.3419999!
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Left = 0.012!
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Name = "rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection"
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Report = Nothing
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.ReportName = "FamilyNOAReport_ZENROVEX_FamilyFeeProjection"
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Top = 0.25!
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Width = 8.0!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Height = 0!
        Me.GroupHeader5.Name = "GroupHeader5"
        Me.GroupHeader5.Visible = False
        '
        'GroupFooter5
        '
        Me.GroupFooter5.CanGrow = False
        Me.GroupFooter5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label35, Me.Label36, Me.Label37, Me.TextBox19, Me.TextBox20, Me.Line17, Me.Label38, Me.SignImage})
        Me.GroupFooter5.Height = 1.07!
        Me.GroupFooter5.KeepTogether = True
        Me.GroupFooter5.Name = "GroupFooter5"
        '
        'Label35
        '
        Me.Label35.Height = 0.219!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.003000002!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.Label35.Text = "8. Agency Name:"
        Me.Label35.Top = 0!
        Me.Label35.Width = 2.81!
        '
        'Label36
        '
        Me.Label36.Height = 0.219!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.003000002!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.Label36.Text = "9. Name/Title of Agency Representative"
        Me.Label36.Top = 0.2815003!
        Me.Label36.Width = 2.81!
        '
        'Label37
        '
        Me.Label37.Height = 0.219!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.003000002!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.Label37.Text = "10. Signature of Agency Representative"
        Me.Label37.Top = 0.5629992!
        Me.Label37.Width = 2.81!
        '
        'TextBox19
        '
        Me.TextBox19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.DataField = "AgencyName"
        Me.TextBox19.Height = 0.2!
        Me.TextBox19.Left = 2.813!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "font-family: Arial; font-size: 8.25pt; ddo-char-set: 0"
        Me.TextBox19.Text = "AgencyName"
        Me.TextBox19.Top = 0!
        Me.TextBox19.Width = 5.132!
        '
        'TextBox20
        '
        Me.TextBox20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.DataField = "Specialist"
        Me.TextBox20.Height = 0.2!
        Me.TextBox20.Left = 2.813!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "font-family: Arial; font-size: 8.25pt; ddo-char-set: 0"
        Me.TextBox20.Text = "Specialist"
        Me.TextBox20.Top = 0.2810006!
        Me.TextBox20.Width = 5.125!
        '
        'Line17
        '
        Me.Line17.Height = 0.000998497!
        Me.Line17.Left = 2.813!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 0.7810006!
        Me.Line17.Width = 5.125!
        Me.Line17.X1 = 2.813!
        Me.Line17.X2 = 7.938!
        Me.Line17.Y1 = 0.7810006!
        Me.Line17.Y2 = 0.7819991!
        '
        'Label38
        '
        Me.Label38.Height = 0.1979167!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-size: 8.25pt; font-style: italic; text-align: center"
        Me.Label38.Text = "The agency must complete the information on the reverse side before the Notice of " &
    "Action is issued."
        Me.Label38.Top = 0.8549995!
        Me.Label38.Width = 7.847!
        '
        'SignImage
        '
        Me.SignImage.DataField = "Signature"
        Me.SignImage.Height = 0.25!
        Me.SignImage.HyperLink = Nothing
        Me.SignImage.ImageData = Nothing
        Me.SignImage.Left = 2.813!
        Me.SignImage.LineWeight = 4.0!
        Me.SignImage.Name = "SignImage"
        Me.SignImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Stretch
        Me.SignImage.Top = 0.531!
        Me.SignImage.Width = 5.079!
        '
        'GroupHeader6
        '
        Me.GroupHeader6.Height = 0!
        Me.GroupHeader6.Name = "GroupHeader6"
        Me.GroupHeader6.Visible = False
        '
        'GroupFooter6
        '
        Me.GroupFooter6.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text367, Me.Label368, Me.txtActionJustification})
        Me.GroupFooter6.Height = 0.4791667!
        Me.GroupFooter6.KeepTogether = True
        Me.GroupFooter6.Name = "GroupFooter6"
        '
        'Text367
        '
        Me.Text367.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text367.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text367.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text367.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text367.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text367.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text367.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text367.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text367.DataField = "ActionJustification"
        Me.Text367.Height = 0.426!
        Me.Text367.Left = 0!
        Me.Text367.Name = "Text367"
        Me.Text367.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; vertical-align: top; white-space: inherit; ddo-wrap-mode: inherit"
        Me.Text367.Tag = "Source=NOAText"
        Me.Text367.Text = "=""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """ & [ActionJustification]"
        Me.Text367.Top = 0!
        Me.Text367.Width = 8.0!
        '
        'Label368
        '
        Me.Label368.Height = 0.2083333!
        Me.Label368.HyperLink = Nothing
        Me.Label368.Left = 0.042!
        Me.Label368.Name = "Label368"
        Me.Label368.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label368.Tag = ""
        Me.Label368.Text = "Action Justification"
        Me.Label368.Top = 0!
        Me.Label368.Width = 2.5!
        '
        'txtActionJustification
        '
        Me.txtActionJustification.DataField = "ActionJustification"
        Me.txtActionJustification.Height = 0.1666667!
        Me.txtActionJustification.Left = 6.958333!
        Me.txtActionJustification.Name = "txtActionJustification"
        Me.txtActionJustification.Style = "background-color: Red; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtActionJustification.Tag = ""
        Me.txtActionJustification.Text = "ActionJustification"
        Me.txtActionJustification.Top = 0.04166668!
        Me.txtActionJustification.Visible = False
        Me.txtActionJustification.Width = 1.0!
        '
        'FamilyNOAReport_ZENROVEX_Default
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=SQLNCLI10.1;Integrated Security=SSPI;Persist Security Info=False;User I" &
    "D="""";Initial Catalog= thunderball_development;Data Source=SQLSERVER\SQL" &
    "2005;Initial File Name="""";Server SPN="""""
        OleDBDataSource1.SQL = "EXEC srptFamilyNOA_Default 2636"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.MirrorMargins = True
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.012!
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyNOAID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HearingAgencyStreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAppealsContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPTFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFTFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPTFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFTFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text367, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtActionJustification, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultWindow
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultWindow))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.subChildrenSchedule = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyNOAID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box371 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label219 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label220 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label376 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtOtherDistributionDesc = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTrackingNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box179 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label180 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label183 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label189 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label190 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNOADate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line192 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line195 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line196 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label198 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label202 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label205 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label206 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSecondaryName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCityState = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrimaryHomePhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label370 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label371 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label158 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label169 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label176 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtEffectiveDateActions = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line178 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label165 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label167 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label171 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label173 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label175 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label415 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAppealDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line417 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label420 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAppealDate1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line422 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label423 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label409 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label428 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box410 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label182 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label186 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label194 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label413 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtEffectiveDateServiceAgreement = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label431 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line414 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.AppealDetailFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox20 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAgencyPhoneExt = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Header3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Footer3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox21 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox22 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox23 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox24 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox25 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox26 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox27 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox28 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox29 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox30 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox31 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Header4_5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Footer4_5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPTRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFTRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFamilyFee = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPT = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFT = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.GroupHeader4_25 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter4_25 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line151 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label150 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtHoursText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Header5_5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Footer5_5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SignImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.Header5_25 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Footer5_25 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Text367 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label368 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtActionJustification = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HearingAgencyStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAppealsContact = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyNOAID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label376, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherDistributionDesc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrackingNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOADate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecondaryName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCityState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryHomePhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDateActions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label415, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAppealDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label420, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAppealDate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label423, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label409, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label428, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label413, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDateServiceAgreement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label431, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPTRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFTRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoursText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtActionJustification, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HearingAgencyStreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAppealsContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHearingPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.subChildrenSchedule})
        Me.Detail.Height = 0.3033333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'subChildrenSchedule
        '
        Me.subChildrenSchedule.CloseBorder = False
        Me.subChildrenSchedule.Height = 0.2920001!
        Me.subChildrenSchedule.Left = 0.0!
        Me.subChildrenSchedule.Name = "subChildrenSchedule"
        Me.subChildrenSchedule.Report = Nothing
        Me.subChildrenSchedule.ReportName = "FamilyNOAReport_ZENROVEX_Default_ChildrenSchedule"
        Me.subChildrenSchedule.Top = 0.0!
        Me.subChildrenSchedule.Width = 8.0!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.FamilyNOAID})
        Me.ReportHeader.Height = 0.3123333!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.Visible = False
        '
        'Label1
        '
        Me.Label1.Height = 0.3123333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.147!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 18pt; text-align: right; ddo-char-set: 1"
        Me.Label1.Text = "NOTICE OF ACTION"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 4.7!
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
        Me.ReportFooter.Visible = False
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box371, Me.Label219, Me.Label220, Me.Label376, Me.txtOtherDistributionDesc, Me.txtTrackingNumber, Me.Box179, Me.Label180, Me.Label183, Me.Label189, Me.Label190, Me.txtNOADate, Me.Line192, Me.Line195, Me.Line196, Me.Label198, Me.Label202, Me.Label205, Me.Label206, Me.Label210, Me.txtFamilyName, Me.txtSecondaryName, Me.txtStreetAddress, Me.txtCityState, Me.txtZipCode, Me.txtPrimaryHomePhone, Me.txtCityStateZip, Me.Label370, Me.Label371, Me.Label158, Me.Label169, Me.Label176, Me.txtEffectiveDateActions, Me.Line178, Me.Label165, Me.Label167, Me.Label171, Me.Label173, Me.Label175, Me.Label415, Me.txtAppealDate, Me.Line417, Me.Label420, Me.txtAppealDate1, Me.Line422, Me.Label423, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label409, Me.Label428, Me.Box410, Me.Label182, Me.Label186, Me.Label194, Me.Label413, Me.txtEffectiveDateServiceAgreement, Me.Label431, Me.Line414, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8})
        Me.GroupHeader1.Height = 3.4583!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Box371
        '
        Me.Box371.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Height = 1.5!
        Me.Box371.Left = 4.5!
        Me.Box371.Name = "Box371"
        Me.Box371.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box371.Tag = ""
        Me.Box371.Top = 1.708!
        Me.Box371.Width = 3.5!
        '
        'Label219
        '
        Me.Label219.Height = 0.2083333!
        Me.Label219.HyperLink = Nothing
        Me.Label219.Left = 0.04166669!
        Me.Label219.Name = "Label219"
        Me.Label219.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label219.Tag = ""
        Me.Label219.Text = "4. Approved Child Care Services"
        Me.Label219.Top = 3.25!
        Me.Label219.Width = 2.25!
        '
        'Label220
        '
        Me.Label220.Height = 0.1666667!
        Me.Label220.HyperLink = Nothing
        Me.Label220.Left = 2.208333!
        Me.Label220.Name = "Label220"
        Me.Label220.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label220.Tag = ""
        Me.Label220.Text = "(Complete all information for each child approved for services.)"
        Me.Label220.Top = 3.260417!
        Me.Label220.Width = 4.333333!
        '
        'Label376
        '
        Me.Label376.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Height = 0.25!
        Me.Label376.HyperLink = Nothing
        Me.Label376.Left = 1.024455E-08!
        Me.Label376.Name = "Label376"
        Me.Label376.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label376.Tag = ""
        Me.Label376.Text = "  "
        Me.Label376.Top = 3.208333!
        Me.Label376.Width = 8.0!
        '
        'txtOtherDistributionDesc
        '
        Me.txtOtherDistributionDesc.DataField = "OtherDistributionDesc"
        Me.txtOtherDistributionDesc.Height = 0.1666667!
        Me.txtOtherDistributionDesc.Left = 5.458333!
        Me.txtOtherDistributionDesc.Name = "txtOtherDistributionDesc"
        Me.txtOtherDistributionDesc.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtOtherDistributionDesc.Tag = ""
        Me.txtOtherDistributionDesc.Text = "OtherDistributionDesc"
        Me.txtOtherDistributionDesc.Top = 2.541667!
        Me.txtOtherDistributionDesc.Width = 1.375!
        '
        'txtTrackingNumber
        '
        Me.txtTrackingNumber.DataField = "TrackingNumber"
        Me.txtTrackingNumber.Height = 0.1666667!
        Me.txtTrackingNumber.Left = 5.458333!
        Me.txtTrackingNumber.Name = "txtTrackingNumber"
        Me.txtTrackingNumber.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.txtTrackingNumber.Tag = ""
        Me.txtTrackingNumber.Text = "TrackingNumber"
        Me.txtTrackingNumber.Top = 2.958333!
        Me.txtTrackingNumber.Width = 2.291667!
        '
        'Box179
        '
        Me.Box179.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box179.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box179.Height = 1.5!
        Me.Box179.Left = 1.024455E-08!
        Me.Box179.Name = "Box179"
        Me.Box179.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box179.Tag = ""
        Me.Box179.Top = 1.708333!
        Me.Box179.Width = 4.5!
        '
        'Label180
        '
        Me.Label180.Height = 0.2083333!
        Me.Label180.HyperLink = Nothing
        Me.Label180.Left = 4.541667!
        Me.Label180.Name = "Label180"
        Me.Label180.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label180.Tag = ""
        Me.Label180.Text = "3. Distribution of Notice"
        Me.Label180.Top = 1.75!
        Me.Label180.Width = 2.083333!
        '
        'Label183
        '
        Me.Label183.Height = 0.15625!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 6.583333!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label183.Tag = ""
        Me.Label183.Text = "Recipient's initials _______"
        Me.Label183.Top = 2.0!
        Me.Label183.Width = 1.375!
        '
        'Label189
        '
        Me.Label189.Height = 0.15625!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 4.625!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label189.Tag = ""
        Me.Label189.Text = "Notice Mailed:"
        Me.Label189.Top = 2.208333!
        Me.Label189.Width = 0.7604167!
        '
        'Label190
        '
        Me.Label190.Height = 0.1666667!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 4.625!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label190.Tag = ""
        Me.Label190.Text = "Date Notice Given or Mailed"
        Me.Label190.Top = 2.791667!
        Me.Label190.Width = 1.583333!
        '
        'txtNOADate
        '
        Me.txtNOADate.DataField = "GiveDate"
        Me.txtNOADate.Height = 0.1666667!
        Me.txtNOADate.Left = 6.208333!
        Me.txtNOADate.Name = "txtNOADate"
        Me.txtNOADate.OutputFormat = resources.GetString("txtNOADate.OutputFormat")
        Me.txtNOADate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.txtNOADate.Tag = ""
        Me.txtNOADate.Text = "GiveDate"
        Me.txtNOADate.Top = 2.791667!
        Me.txtNOADate.Width = 1.375!
        '
        'Line192
        '
        Me.Line192.Height = 0.0!
        Me.Line192.Left = 6.208!
        Me.Line192.LineWeight = 0.0!
        Me.Line192.Name = "Line192"
        Me.Line192.Tag = ""
        Me.Line192.Top = 2.948!
        Me.Line192.Width = 1.541667!
        Me.Line192.X1 = 6.208!
        Me.Line192.X2 = 7.749667!
        Me.Line192.Y1 = 2.948!
        Me.Line192.Y2 = 2.948!
        '
        'Line195
        '
        Me.Line195.Height = 0.0!
        Me.Line195.Left = 5.458333!
        Me.Line195.LineWeight = 0.0!
        Me.Line195.Name = "Line195"
        Me.Line195.Tag = ""
        Me.Line195.Top = 2.708333!
        Me.Line195.Width = 1.354167!
        Me.Line195.X1 = 5.458333!
        Me.Line195.X2 = 6.8125!
        Me.Line195.Y1 = 2.708333!
        Me.Line195.Y2 = 2.708333!
        '
        'Line196
        '
        Me.Line196.Height = 0.0!
        Me.Line196.Left = 5.458333!
        Me.Line196.LineWeight = 0.0!
        Me.Line196.Name = "Line196"
        Me.Line196.Tag = ""
        Me.Line196.Top = 3.125!
        Me.Line196.Width = 2.291667!
        Me.Line196.X1 = 5.458333!
        Me.Line196.X2 = 7.75!
        Me.Line196.Y1 = 3.125!
        Me.Line196.Y2 = 3.125!
        '
        'Label198
        '
        Me.Label198.Height = 0.1666667!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 4.625!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label198.Tag = ""
        Me.Label198.Text = "Tracking No."
        Me.Label198.Top = 2.958333!
        Me.Label198.Width = 0.8333333!
        '
        'Label202
        '
        Me.Label202.Height = 0.2083333!
        Me.Label202.HyperLink = Nothing
        Me.Label202.Left = 0.04166669!
        Me.Label202.Name = "Label202"
        Me.Label202.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label202.Tag = ""
        Me.Label202.Text = "2. Parent/Caretaker Information"
        Me.Label202.Top = 1.75!
        Me.Label202.Width = 2.291667!
        '
        'Label205
        '
        Me.Label205.Height = 0.125!
        Me.Label205.HyperLink = Nothing
        Me.Label205.Left = 0.04166669!
        Me.Label205.Name = "Label205"
        Me.Label205.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label205.Tag = ""
        Me.Label205.Text = "Parent/Caretaker A"
        Me.Label205.Top = 2.0!
        Me.Label205.Width = 1.041667!
        '
        'Label206
        '
        Me.Label206.Height = 0.125!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 2.208333!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label206.Tag = ""
        Me.Label206.Text = "Parent/Caretaker B"
        Me.Label206.Top = 2.0!
        Me.Label206.Width = 1.041667!
        '
        'Label210
        '
        Me.Label210.Height = 0.125!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 0.04166669!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label210.Tag = ""
        Me.Label210.Text = "Telephone"
        Me.Label210.Top = 2.875!
        Me.Label210.Width = 0.7916667!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0.25!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 2.166667!
        Me.txtFamilyName.Width = 2.083333!
        '
        'txtSecondaryName
        '
        Me.txtSecondaryName.DataField = "SecondaryName"
        Me.txtSecondaryName.Height = 0.1666667!
        Me.txtSecondaryName.Left = 2.406!
        Me.txtSecondaryName.Name = "txtSecondaryName"
        Me.txtSecondaryName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtSecondaryName.Tag = ""
        Me.txtSecondaryName.Text = "SecondaryName"
        Me.txtSecondaryName.Top = 2.166667!
        Me.txtSecondaryName.Width = 2.052333!
        '
        'txtStreetAddress
        '
        Me.txtStreetAddress.DataField = "StreetAddress"
        Me.txtStreetAddress.Height = 0.1666667!
        Me.txtStreetAddress.Left = 0.25!
        Me.txtStreetAddress.Name = "txtStreetAddress"
        Me.txtStreetAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtStreetAddress.Tag = ""
        Me.txtStreetAddress.Text = "StreetAddress"
        Me.txtStreetAddress.Top = 2.333333!
        Me.txtStreetAddress.Width = 4.208!
        '
        'txtCityState
        '
        Me.txtCityState.DataField = "CityState"
        Me.txtCityState.Height = 0.1666667!
        Me.txtCityState.Left = 3.208333!
        Me.txtCityState.Name = "txtCityState"
        Me.txtCityState.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtCityState.Tag = ""
        Me.txtCityState.Text = "CityState"
        Me.txtCityState.Top = 2.708333!
        Me.txtCityState.Visible = False
        Me.txtCityState.Width = 0.375!
        '
        'txtZipCode
        '
        Me.txtZipCode.DataField = "ZipCode"
        Me.txtZipCode.Height = 0.1666667!
        Me.txtZipCode.Left = 3.666667!
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtZipCode.Tag = ""
        Me.txtZipCode.Text = "ZipCode"
        Me.txtZipCode.Top = 2.708333!
        Me.txtZipCode.Visible = False
        Me.txtZipCode.Width = 0.375!
        '
        'txtPrimaryHomePhone
        '
        Me.txtPrimaryHomePhone.DataField = "PrimaryHomePhone"
        Me.txtPrimaryHomePhone.Height = 0.1666667!
        Me.txtPrimaryHomePhone.Left = 0.25!
        Me.txtPrimaryHomePhone.Name = "txtPrimaryHomePhone"
        Me.txtPrimaryHomePhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtPrimaryHomePhone.Tag = ""
        Me.txtPrimaryHomePhone.Text = "=FormatField([PrimaryHomePhone],""PhoneNumber"")"
        Me.txtPrimaryHomePhone.Top = 3.0!
        Me.txtPrimaryHomePhone.Width = 2.25!
        '
        'txtCityStateZip
        '
        Me.txtCityStateZip.DataField = "CityStateZip"
        Me.txtCityStateZip.Height = 0.1666667!
        Me.txtCityStateZip.Left = 0.25!
        Me.txtCityStateZip.Name = "txtCityStateZip"
        Me.txtCityStateZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtCityStateZip.Tag = ""
        Me.txtCityStateZip.Text = "CityStateZip"
        Me.txtCityStateZip.Top = 2.5!
        Me.txtCityStateZip.Width = 4.208!
        '
        'Label370
        '
        Me.Label370.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Height = 1.166667!
        Me.Label370.HyperLink = Nothing
        Me.Label370.Left = 1.024455E-08!
        Me.Label370.Name = "Label370"
        Me.Label370.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label370.Tag = ""
        Me.Label370.Text = "  "
        Me.Label370.Top = 0.5416667!
        Me.Label370.Width = 3.75!
        '
        'Label371
        '
        Me.Label371.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Height = 1.166667!
        Me.Label371.HyperLink = Nothing
        Me.Label371.Left = 3.75!
        Me.Label371.Name = "Label371"
        Me.Label371.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label371.Tag = ""
        Me.Label371.Text = "  "
        Me.Label371.Top = 0.5416667!
        Me.Label371.Width = 4.25!
        '
        'Label158
        '
        Me.Label158.Height = 0.1666667!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 0.04166669!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: l" &
    "eft"
        Me.Label158.Tag = ""
        Me.Label158.Text = "1.A. Application for Services"
        Me.Label158.Top = 0.5625!
        Me.Label158.Width = 1.833333!
        '
        'Label169
        '
        Me.Label169.Height = 0.1666667!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 3.791667!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: l" &
    "eft"
        Me.Label169.Tag = ""
        Me.Label169.Text = "1.B. Recipient of Services"
        Me.Label169.Top = 0.5625!
        Me.Label169.Width = 1.666667!
        '
        'Label176
        '
        Me.Label176.Height = 0.1666667!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 3.833333!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label176.Tag = ""
        Me.Label176.Text = "Effective Date of Action:"
        Me.Label176.Top = 1.333333!
        Me.Label176.Width = 1.416667!
        '
        'txtEffectiveDateActions
        '
        Me.txtEffectiveDateActions.DataField = "EffectiveDate"
        Me.txtEffectiveDateActions.Height = 0.1666667!
        Me.txtEffectiveDateActions.Left = 5.208333!
        Me.txtEffectiveDateActions.Name = "txtEffectiveDateActions"
        Me.txtEffectiveDateActions.OutputFormat = resources.GetString("txtEffectiveDateActions.OutputFormat")
        Me.txtEffectiveDateActions.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.txtEffectiveDateActions.Tag = ""
        Me.txtEffectiveDateActions.Text = "EffectiveDate"
        Me.txtEffectiveDateActions.Top = 1.333333!
        Me.txtEffectiveDateActions.Width = 1.375!
        '
        'Line178
        '
        Me.Line178.Height = 0.0!
        Me.Line178.Left = 5.208!
        Me.Line178.LineWeight = 0.0!
        Me.Line178.Name = "Line178"
        Me.Line178.Tag = ""
        Me.Line178.Top = 1.49!
        Me.Line178.Width = 1.354167!
        Me.Line178.X1 = 5.208!
        Me.Line178.X2 = 6.562167!
        Me.Line178.Y1 = 1.49!
        Me.Line178.Y2 = 1.49!
        '
        'Label165
        '
        Me.Label165.Height = 0.1666667!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 0.2395833!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label165.Tag = ""
        Me.Label165.Text = "Services Approved to Begin:"
        Me.Label165.Top = 0.7708333!
        Me.Label165.Width = 1.59375!
        '
        'Label167
        '
        Me.Label167.Height = 0.1666667!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 0.2395833!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label167.Tag = ""
        Me.Label167.Text = "Services Denied"
        Me.Label167.Top = 1.0!
        Me.Label167.Width = 1.21875!
        '
        'Label171
        '
        Me.Label171.Height = 0.1666667!
        Me.Label171.HyperLink = Nothing
        Me.Label171.Left = 3.989583!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label171.Tag = ""
        Me.Label171.Text = "Change in Service"
        Me.Label171.Top = 0.7708333!
        Me.Label171.Width = 1.59375!
        '
        'Label173
        '
        Me.Label173.Height = 0.1666667!
        Me.Label173.HyperLink = Nothing
        Me.Label173.Left = 3.989583!
        Me.Label173.Name = "Label173"
        Me.Label173.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label173.Tag = ""
        Me.Label173.Text = "Termination of Service"
        Me.Label173.Top = 0.9583333!
        Me.Label173.Width = 1.59375!
        '
        'Label175
        '
        Me.Label175.Height = 0.1666667!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 3.989583!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label175.Tag = ""
        Me.Label175.Text = "Termination of Service for Delinquent Fees"
        Me.Label175.Top = 1.145833!
        Me.Label175.Width = 2.635417!
        '
        'Label415
        '
        Me.Label415.Height = 0.1666667!
        Me.Label415.HyperLink = Nothing
        Me.Label415.Left = 3.833333!
        Me.Label415.Name = "Label415"
        Me.Label415.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label415.Tag = ""
        Me.Label415.Text = "If appealed, date appeal is due by:"
        Me.Label415.Top = 1.520833!
        Me.Label415.Width = 1.833333!
        '
        'txtAppealDate
        '
        Me.txtAppealDate.DataField = "AppealDate2"
        Me.txtAppealDate.Height = 0.1666667!
        Me.txtAppealDate.Left = 5.666667!
        Me.txtAppealDate.Name = "txtAppealDate"
        Me.txtAppealDate.OutputFormat = resources.GetString("txtAppealDate.OutputFormat")
        Me.txtAppealDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.txtAppealDate.Tag = ""
        Me.txtAppealDate.Text = "AppealDate2"
        Me.txtAppealDate.Top = 1.520833!
        Me.txtAppealDate.Width = 1.375!
        '
        'Line417
        '
        Me.Line417.Height = 0.0!
        Me.Line417.Left = 5.667!
        Me.Line417.LineWeight = 0.0!
        Me.Line417.Name = "Line417"
        Me.Line417.Tag = ""
        Me.Line417.Top = 1.677!
        Me.Line417.Width = 1.354166!
        Me.Line417.X1 = 5.667!
        Me.Line417.X2 = 7.021166!
        Me.Line417.Y1 = 1.677!
        Me.Line417.Y2 = 1.677!
        '
        'Label420
        '
        Me.Label420.Height = 0.1666667!
        Me.Label420.HyperLink = Nothing
        Me.Label420.Left = 0.2395833!
        Me.Label420.Name = "Label420"
        Me.Label420.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label420.Tag = ""
        Me.Label420.Text = "If appealed, appeal is due by:"
        Me.Label420.Top = 1.1875!
        Me.Label420.Width = 1.552083!
        '
        'txtAppealDate1
        '
        Me.txtAppealDate1.DataField = "AppealDate1"
        Me.txtAppealDate1.Height = 0.1666667!
        Me.txtAppealDate1.Left = 1.916667!
        Me.txtAppealDate1.Name = "txtAppealDate1"
        Me.txtAppealDate1.OutputFormat = resources.GetString("txtAppealDate1.OutputFormat")
        Me.txtAppealDate1.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.txtAppealDate1.Tag = ""
        Me.txtAppealDate1.Text = "AppealDate1"
        Me.txtAppealDate1.Top = 1.166667!
        Me.txtAppealDate1.Width = 1.375!
        '
        'Line422
        '
        Me.Line422.Height = 0.0!
        Me.Line422.Left = 1.875!
        Me.Line422.LineWeight = 0.0!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 1.344!
        Me.Line422.Width = 1.354167!
        Me.Line422.X1 = 1.875!
        Me.Line422.X2 = 3.229167!
        Me.Line422.Y1 = 1.344!
        Me.Line422.Y2 = 1.344!
        '
        'Label423
        '
        Me.Label423.Height = 0.1666667!
        Me.Label423.HyperLink = Nothing
        Me.Label423.Left = 0.08333335!
        Me.Label423.Name = "Label423"
        Me.Label423.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align:" &
    " center"
        Me.Label423.Tag = ""
        Me.Label423.Text = "(Note: Appeal instructions are on reverse side.)"
        Me.Label423.Top = 1.520833!
        Me.Label423.Width = 3.625!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.166667!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label2.Tag = ""
        Me.Label2.Text = "CALIFORNIA DEPARTMENT OF EDUCATION"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 3.833333!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 4.166667!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Child Development Division "
        Me.Label3.Top = 0.1666667!
        Me.Label3.Width = 3.833333!
        '
        'Label4
        '
        Me.Label4.Height = 0.23!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.024455E-08!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "NOTICE OF ACTION"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 3.03125!
        '
        'Label5
        '
        Me.Label5.Height = 0.1458333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.25!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Form CD-7617 (Rev. 06/14)"
        Me.Label5.Top = 0.1041667!
        Me.Label5.Width = 1.239583!
        '
        'Label409
        '
        Me.Label409.Height = 0.2083333!
        Me.Label409.HyperLink = Nothing
        Me.Label409.Left = 1.024455E-08!
        Me.Label409.Name = "Label409"
        Me.Label409.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label409.Tag = ""
        Me.Label409.Text = "1. Notice of Action (Complete Either 1.A.      1.B.)"
        Me.Label409.Top = 0.3333333!
        Me.Label409.Width = 3.375!
        '
        'Label428
        '
        Me.Label428.Height = 0.1979167!
        Me.Label428.HyperLink = Nothing
        Me.Label428.Left = 2.6875!
        Me.Label428.Name = "Label428"
        Me.Label428.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label428.Tag = ""
        Me.Label428.Text = "or"
        Me.Label428.Top = 0.3333333!
        Me.Label428.Width = 0.1979167!
        '
        'Box410
        '
        Me.Box410.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box410.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box410.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box410.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box410.Height = 0.2083333!
        Me.Box410.Left = 1.024455E-08!
        Me.Box410.Name = "Box410"
        Me.Box410.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box410.Tag = ""
        Me.Box410.Top = 0.3333333!
        Me.Box410.Width = 8.0!
        '
        'Label182
        '
        Me.Label182.Height = 0.1666667!
        Me.Label182.HyperLink = Nothing
        Me.Label182.Left = 4.864583!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label182.Tag = ""
        Me.Label182.Text = "Notice Given to Parent/Caretaker"
        Me.Label182.Top = 2.0!
        Me.Label182.Width = 1.677083!
        '
        'Label186
        '
        Me.Label186.Height = 0.15625!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 4.864583!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label186.Tag = ""
        Me.Label186.Text = "First Class"
        Me.Label186.Top = 2.375!
        Me.Label186.Width = 0.5833333!
        '
        'Label194
        '
        Me.Label194.Height = 0.1666667!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 4.864583!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label194.Tag = ""
        Me.Label194.Text = "Other"
        Me.Label194.Top = 2.541667!
        Me.Label194.Width = 0.4270833!
        '
        'Label413
        '
        Me.Label413.Height = 0.15625!
        Me.Label413.HyperLink = Nothing
        Me.Label413.Left = 2.354!
        Me.Label413.Name = "Label413"
        Me.Label413.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label413.Tag = ""
        Me.Label413.Text = "Date"
        Me.Label413.Top = 1.334!
        Me.Label413.Width = 0.2916667!
        '
        'txtEffectiveDateServiceAgreement
        '
        Me.txtEffectiveDateServiceAgreement.DataField = "CertStartDate"
        Me.txtEffectiveDateServiceAgreement.Height = 0.1666667!
        Me.txtEffectiveDateServiceAgreement.Left = 1.927083!
        Me.txtEffectiveDateServiceAgreement.Name = "txtEffectiveDateServiceAgreement"
        Me.txtEffectiveDateServiceAgreement.OutputFormat = resources.GetString("txtEffectiveDateServiceAgreement.OutputFormat")
        Me.txtEffectiveDateServiceAgreement.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.txtEffectiveDateServiceAgreement.Tag = ""
        Me.txtEffectiveDateServiceAgreement.Text = "CertStartDate"
        Me.txtEffectiveDateServiceAgreement.Top = 0.7708333!
        Me.txtEffectiveDateServiceAgreement.Width = 1.375!
        '
        'Label431
        '
        Me.Label431.Height = 0.15625!
        Me.Label431.HyperLink = Nothing
        Me.Label431.Left = 2.354!
        Me.Label431.Name = "Label431"
        Me.Label431.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label431.Tag = ""
        Me.Label431.Text = "Date"
        Me.Label431.Top = 0.918!
        Me.Label431.Width = 0.2916667!
        '
        'Line414
        '
        Me.Line414.Height = 0.0!
        Me.Line414.Left = 1.906!
        Me.Line414.LineWeight = 0.0!
        Me.Line414.Name = "Line414"
        Me.Line414.Tag = ""
        Me.Line414.Top = 0.927!
        Me.Line414.Width = 1.354167!
        Me.Line414.X1 = 1.906!
        Me.Line414.X2 = 3.260167!
        Me.Line414.Y1 = 0.927!
        Me.Line414.Y2 = 0.927!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "InitialApproval"
        Me.CheckBox1.Height = 0.1458333!
        Me.CheckBox1.Left = 0.08330001!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 0.7917!
        Me.CheckBox1.Width = 0.19!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "Denied"
        Me.CheckBox2.Height = 0.1458333!
        Me.CheckBox2.Left = 0.08330001!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 1.0208!
        Me.CheckBox2.Width = 0.19!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "Change"
        Me.CheckBox3.Height = 0.1458333!
        Me.CheckBox3.Left = 3.833!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 0.7917!
        Me.CheckBox3.Width = 0.19!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "Terminated"
        Me.CheckBox4.Height = 0.1458333!
        Me.CheckBox4.Left = 3.8333!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Top = 0.9792!
        Me.CheckBox4.Width = 0.19!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "DelinquentFee"
        Me.CheckBox5.Height = 0.1458333!
        Me.CheckBox5.Left = 3.8333!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = ""
        Me.CheckBox5.Top = 1.1667!
        Me.CheckBox5.Width = 0.19!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "Given"
        Me.CheckBox6.Height = 0.1458333!
        Me.CheckBox6.Left = 4.708301!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = ""
        Me.CheckBox6.Top = 2.0208!
        Me.CheckBox6.Width = 0.19!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "Mailed"
        Me.CheckBox7.Height = 0.1458333!
        Me.CheckBox7.Left = 4.708301!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = ""
        Me.CheckBox7.Top = 2.3958!
        Me.CheckBox7.Width = 0.19!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "OtherDistribution"
        Me.CheckBox8.Height = 0.1458333!
        Me.CheckBox8.Left = 4.708301!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = ""
        Me.CheckBox8.Top = 2.5625!
        Me.CheckBox8.Width = 0.19!
        '
        'AppealDetailFooter
        '
        Me.AppealDetailFooter.CanGrow = False
        Me.AppealDetailFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label48, Me.Label49, Me.Label50, Me.CheckBox20, Me.Label51, Me.Label52, Me.Label53, Me.Label54, Me.Label55, Me.Label56, Me.Label57, Me.Label58, Me.Label59, Me.Label60, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.txtAgencyPhone, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.Label65, Me.Label66, Me.Label67, Me.Label68, Me.Line11, Me.txtAgencyPhoneExt, Me.Label23, Me.HearingAgencyStreetAddress, Me.txtHearingCityStateZipCode, Me.txtAppealsContact, Me.txtHearingPhone, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox26})
        Me.AppealDetailFooter.Height = 8.874584!
        Me.AppealDetailFooter.KeepTogether = True
        Me.AppealDetailFooter.Name = "AppealDetailFooter"
        '
        'Shape1
        '
        Me.Shape1.Height = 1.427083!
        Me.Shape1.Left = 0.65625!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 4.133333!
        Me.Shape1.Width = 7.104167!
        '
        'Label42
        '
        Me.Label42.Height = 0.219!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.589!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-size: 8pt; font-weight: normal; vertical-align: middle"
        Me.Label42.Text = "Complete the following appeal information to request a local hearing:"
        Me.Label42.Top = 0.0!
        Me.Label42.Width = 7.354!
        '
        'Label43
        '
        Me.Label43.Height = 0.219!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.05700013!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-size: 10pt; font-weight: bold; vertical-align: middle"
        Me.Label43.Text = "Step 1:"
        Me.Label43.Top = 0.0!
        Me.Label43.Width = 1.501!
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
        Me.Label44.Style = "font-family: Arial; font-size: 8pt; font-style: normal; ddo-char-set: 0"
        Me.Label44.Text = "Name of Parent/Caretaker:"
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
        Me.Label45.Style = "font-family: Arial; font-size: 8pt; font-style: normal; ddo-char-set: 0"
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
        Me.Label46.Style = "font-family: Arial; font-size: 8pt; font-style: normal; ddo-char-set: 0"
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
        Me.Label47.Style = "font-family: Arial; font-size: 8pt; font-style: normal; ddo-char-set: 0"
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
        Me.Label48.Style = "font-family: Arial; font-size: 8pt; font-style: normal; ddo-char-set: 0"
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
        Me.Label49.Style = "font-family: Arial; font-size: 8pt; font-style: normal; ddo-char-set: 0"
        Me.Label49.Text = "In this section, please explain why you disagree with the agency's action"
        Me.Label49.Top = 0.8490001!
        Me.Label49.Width = 7.891!
        '
        'Label50
        '
        Me.Label50.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Height = 0.4500003!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.052!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-family: Arial; font-size: 8pt; font-style: normal; ddo-char-set: 0"
        Me.Label50.Text = "Check Box If an Interpreter is Needed at the Local Hearing:"
        Me.Label50.Top = 3.464!
        Me.Label50.Width = 2.279!
        '
        'CheckBox20
        '
        Me.CheckBox20.Height = 0.2!
        Me.CheckBox20.Left = 1.166!
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Style = ""
        Me.CheckBox20.Text = ""
        Me.CheckBox20.Top = 3.662!
        Me.CheckBox20.Width = 0.392!
        '
        'Label51
        '
        Me.Label51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Height = 0.4500003!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 2.331!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-family: Arial; font-size: 8pt; font-style: normal; ddo-char-set: 0"
        Me.Label51.Text = "Signature of Person Requesting a Local Hearing"
        Me.Label51.Top = 3.464!
        Me.Label51.Width = 3.69!
        '
        'Label52
        '
        Me.Label52.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Height = 0.4500003!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 6.021!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-family: Arial; font-size: 8pt; font-style: normal; ddo-char-set: 0"
        Me.Label52.Text = "Date"
        Me.Label52.Top = 3.464!
        Me.Label52.Width = 1.921999!
        '
        'Label53
        '
        Me.Label53.Height = 0.2!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.772!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-size: 8pt; font-weight: normal; vertical-align: middle"
        Me.Label53.Text = "Mail or deliver your local hearing request within 14 days of receipt of this noti" &
    "ce to:"
        Me.Label53.Top = 3.915!
        Me.Label53.Width = 7.166!
        '
        'Label54
        '
        Me.Label54.Height = 0.2!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0.052!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "font-size: 10pt; font-weight: bold; vertical-align: middle"
        Me.Label54.Text = "Step 2:"
        Me.Label54.Top = 3.914!
        Me.Label54.Width = 0.72!
        '
        'Label55
        '
        Me.Label55.Height = 0.2!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.751!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "font-size: 8pt; font-weight: bold; text-decoration: underline; vertical-align: mi" &
    "ddle"
        Me.Label55.Text = "This section must be completed by the agency before the notice is served"
        Me.Label55.Top = 4.155!
        Me.Label55.Width = 6.895!
        '
        'Label56
        '
        Me.Label56.Height = 0.219!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 0.751!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "font-size: 10pt; font-style: italic; font-weight: bold; vertical-align: middle"
        Me.Label56.Text = "A. Agency Name"
        Me.Label56.Top = 4.352!
        Me.Label56.Width = 2.175!
        '
        'Label57
        '
        Me.Label57.Height = 0.219!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 0.751!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "font-size: 10pt; font-style: italic; font-weight: bold; vertical-align: middle"
        Me.Label57.Text = "B. Agency Address"
        Me.Label57.Top = 4.571!
        Me.Label57.Width = 2.175!
        '
        'Label58
        '
        Me.Label58.Height = 0.219!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 0.751!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "font-size: 10pt; font-style: italic; font-weight: bold; vertical-align: middle"
        Me.Label58.Text = "C. City/State/Zip"
        Me.Label58.Top = 4.79!
        Me.Label58.Width = 2.175!
        '
        'Label59
        '
        Me.Label59.Height = 0.219!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.751!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "font-size: 10pt; font-style: italic; font-weight: bold; vertical-align: middle"
        Me.Label59.Text = "D. Name of Agency Contact"
        Me.Label59.Top = 5.009!
        Me.Label59.Width = 2.175!
        '
        'Label60
        '
        Me.Label60.Height = 0.219!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.751!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-size: 10pt; font-style: italic; font-weight: bold; vertical-align: middle"
        Me.Label60.Text = "E. Agency Telephone Number"
        Me.Label60.Top = 5.228!
        Me.Label60.Width = 2.175!
        '
        'TextBox22
        '
        Me.TextBox22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.DataField = "HearingAgencyName"
        Me.TextBox22.Height = 0.2190001!
        Me.TextBox22.Left = 2.926!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "font-family: Arial; font-size: 8pt; ddo-char-set: 0"
        Me.TextBox22.Text = "HearingAgencyName"
        Me.TextBox22.Top = 4.352!
        Me.TextBox22.Width = 4.72!
        '
        'TextBox23
        '
        Me.TextBox23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.DataField = "HearingAgencyStreetAddress"
        Me.TextBox23.Height = 0.2190001!
        Me.TextBox23.Left = 2.926!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "font-family: Arial; font-size: 8pt; ddo-char-set: 0"
        Me.TextBox23.Text = "HearingAgencyStreetAddress"
        Me.TextBox23.Top = 4.571!
        Me.TextBox23.Width = 4.72!
        '
        'TextBox24
        '
        Me.TextBox24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.DataField = "HearingAgencyCityStateZip"
        Me.TextBox24.Height = 0.2190001!
        Me.TextBox24.Left = 2.926!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "font-family: Arial; font-size: 8pt; ddo-char-set: 0"
        Me.TextBox24.Text = "HearingAgencyCityStateZip"
        Me.TextBox24.Top = 4.79!
        Me.TextBox24.Width = 4.72!
        '
        'TextBox25
        '
        Me.TextBox25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.DataField = "AppealsContact"
        Me.TextBox25.Height = 0.2190001!
        Me.TextBox25.Left = 2.926!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Style = "font-family: Arial; font-size: 8pt; ddo-char-set: 0"
        Me.TextBox25.Text = "AppealsContact"
        Me.TextBox25.Top = 5.009!
        Me.TextBox25.Width = 4.72!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyPhone.DataField = "AppealsContactInfo"
        Me.txtAgencyPhone.DistinctField = ""
        Me.txtAgencyPhone.Height = 0.2190001!
        Me.txtAgencyPhone.Left = 2.926!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-family: Arial; font-size: 8pt; ddo-char-set: 0"
        Me.txtAgencyPhone.SummaryGroup = ""
        Me.txtAgencyPhone.Text = "AppealsContactPhone"
        Me.txtAgencyPhone.Top = 5.228!
        Me.txtAgencyPhone.Width = 3.86!
        '
        'Label61
        '
        Me.Label61.Height = 0.5320002!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.772!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-size: 8pt; font-weight: normal; vertical-align: middle"
        Me.Label61.Text = resources.GetString("Label61.Text")
        Me.Label61.Top = 5.56!
        Me.Label61.Width = 7.166!
        '
        'Label62
        '
        Me.Label62.Height = 0.219!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 0.052!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "font-size: 10pt; font-weight: bold; vertical-align: middle"
        Me.Label62.Text = "Step 3:"
        Me.Label62.Top = 5.56!
        Me.Label62.Width = 0.72!
        '
        'Label63
        '
        Me.Label63.Height = 0.219!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.751!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-size: 8pt; font-weight: normal; vertical-align: middle"
        Me.Label63.Text = "Within ten (10) calendar days following the hearing, the agency shall mail or deli" &
    "ver to you a written decision."
        Me.Label63.Top = 6.092!
        Me.Label63.Width = 7.194!
        '
        'Label64
        '
        Me.Label64.Height = 0.219!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 0.03100008!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-size: 10pt; font-weight: bold; vertical-align: middle"
        Me.Label64.Text = "Step 4:"
        Me.Label64.Top = 6.092!
        Me.Label64.Width = 0.72!
        '
        'Label65
        '
        Me.Label65.Height = 0.6980001!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0.751!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-size: 8pt; font-weight: bold; vertical-align: middle"
        Me.Label65.Text = resources.GetString("Label65.Text")
        Me.Label65.Top = 6.311!
        Me.Label65.Width = 7.187!
        '
        'Label66
        '
        Me.Label66.Height = 0.219!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.03100014!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "font-size: 10pt; font-weight: bold; vertical-align: middle"
        Me.Label66.Text = "Step 5:"
        Me.Label66.Top = 6.311!
        Me.Label66.Width = 0.72!
        '
        'Label67
        '
        Me.Label67.Height = 0.3710003!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.802!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-size: 8pt; font-weight: normal; vertical-align: middle"
        Me.Label67.Text = resources.GetString("Label67.Text")
        Me.Label67.Top = 8.400001!
        Me.Label67.Width = 7.194!
        '
        'Label68
        '
        Me.Label68.Height = 0.219!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 0.082!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-size: 10pt; font-weight: bold; vertical-align: middle"
        Me.Label68.Text = "Step 6:"
        Me.Label68.Top = 8.400001!
        Me.Label68.Width = 0.72!
        '
        'Line11
        '
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 0.656!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 4.355!
        Me.Line11.Width = 7.094!
        Me.Line11.X1 = 0.656!
        Me.Line11.X2 = 7.75!
        Me.Line11.Y1 = 4.355!
        Me.Line11.Y2 = 4.355!
        '
        'txtAgencyPhoneExt
        '
        Me.txtAgencyPhoneExt.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyPhoneExt.DataField = "AppealsContactExtension"
        Me.txtAgencyPhoneExt.DistinctField = ""
        Me.txtAgencyPhoneExt.Height = 0.2190001!
        Me.txtAgencyPhoneExt.Left = 7.021!
        Me.txtAgencyPhoneExt.Name = "txtAgencyPhoneExt"
        Me.txtAgencyPhoneExt.Style = "color: Black; font-family: Arial; font-size: 8pt; ddo-char-set: 0"
        Me.txtAgencyPhoneExt.SummaryGroup = ""
        Me.txtAgencyPhoneExt.Text = "AppealsContactExt."
        Me.txtAgencyPhoneExt.Top = 5.228!
        Me.txtAgencyPhoneExt.Width = 0.6249995!
        '
        'Label23
        '
        Me.Label23.Height = 0.219!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 6.786!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-size: 10pt; font-style: italic; font-weight: bold; vertical-align: middle"
        Me.Label23.Text = "ex."
        Me.Label23.Top = 5.228!
        Me.Label23.Width = 0.2345004!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Height = 0.0!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.CanGrow = False
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label40, Me.Label41, Me.Label21})
        Me.GroupFooter2.Height = 0.8854167!
        Me.GroupFooter2.KeepTogether = True
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Label40
        '
        Me.Label40.Height = 0.3123333!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.0!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "font-size: 16pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label40.Text = "NOTICE OF ACTION"
        Me.Label40.Top = 0.0!
        Me.Label40.Width = 2.624!
        '
        'Label41
        '
        Me.Label41.Height = 0.4900001!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.0!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "font-size: 8pt; font-weight: normal"
        Me.Label41.Text = resources.GetString("Label41.Text")
        Me.Label41.Top = 0.385!
        Me.Label41.Width = 7.945!
        '
        'Label21
        '
        Me.Label21.Height = 0.1667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.0!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Form CD-7617 (Rev. 06/14) (REVERSE)"
        Me.Label21.Top = 0.25!
        Me.Label21.Width = 2.5833!
        '
        'Header3
        '
        Me.Header3.Height = 0.0!
        Me.Header3.Name = "Header3"
        Me.Header3.Visible = False
        '
        'Footer3
        '
        Me.Footer3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.Line1, Me.Label6, Me.CheckBox21, Me.CheckBox22, Me.Line2, Me.CheckBox23, Me.Label7, Me.CheckBox24, Me.CheckBox25, Me.CheckBox26, Me.Label8, Me.CheckBox27, Me.CheckBox28, Me.CheckBox29, Me.CheckBox30, Me.CheckBox31, Me.Line3, Me.Label9, Me.Label10, Me.Line4, Me.Line7, Me.Line5, Me.Line9})
        Me.Footer3.Height = 2.369167!
        Me.Footer3.KeepTogether = True
        Me.Footer3.Name = "Footer3"
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.DataField = "NOAText"
        Me.TextBox1.Height = 0.5730001!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-family: Arial; font-size: 8pt; white-space: inherit; ddo-char-set: 0"
        Me.TextBox1.Text = "NOAText"
        Me.TextBox1.Top = 1.796!
        Me.TextBox1.Width = 8.0!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.370907E-06!
        Me.Line1.Width = 8.0!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 8.0!
        Me.Line1.Y1 = 1.370907E-06!
        Me.Line1.Y2 = 1.370907E-06!
        '
        'Label6
        '
        Me.Label6.Height = 0.219!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.021!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 10pt; font-weight: bold; vertical-align: middle"
        Me.Label6.Text = "5. Basis for Family Eligibility for Services"
        Me.Label6.Top = 0.02800079!
        Me.Label6.Width = 3.842!
        '
        'CheckBox21
        '
        Me.CheckBox21.DataField = "EligibleCPS"
        Me.CheckBox21.Height = 0.2!
        Me.CheckBox21.Left = 0.07300001!
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Style = "font-size: 8pt"
        Me.CheckBox21.Text = "Recipient of Child Protective Services"
        Me.CheckBox21.Top = 0.3270007!
        Me.CheckBox21.Width = 3.656!
        '
        'CheckBox22
        '
        Me.CheckBox22.DataField = "EligibleCurrentAid"
        Me.CheckBox22.Height = 0.2!
        Me.CheckBox22.Left = 0.07300001!
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Style = "font-size: 8pt"
        Me.CheckBox22.Text = "Current Aid Recipient"
        Me.CheckBox22.Top = 0.5270013!
        Me.CheckBox22.Width = 3.656!
        '
        'Line2
        '
        Me.Line2.Height = 1.796!
        Me.Line2.Left = 3.937!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.370907E-06!
        Me.Line2.Width = 9.536743E-07!
        Me.Line2.X1 = 3.937!
        Me.Line2.X2 = 3.937001!
        Me.Line2.Y1 = 1.796001!
        Me.Line2.Y2 = 1.370907E-06!
        '
        'CheckBox23
        '
        Me.CheckBox23.DataField = "NeedCPS"
        Me.CheckBox23.Height = 0.2!
        Me.CheckBox23.Left = 4.052!
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Style = "font-size: 8pt"
        Me.CheckBox23.Text = "Recipient of Child Protective Services"
        Me.CheckBox23.Top = 0.5270013!
        Me.CheckBox23.Width = 3.912!
        '
        'Label7
        '
        Me.Label7.Height = 0.219!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.99!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 10pt; font-weight: bold; vertical-align: middle"
        Me.Label7.Text = "6. Basis for Family Need for Services"
        Me.Label7.Top = 0.02800079!
        Me.Label7.Width = 3.842!
        '
        'CheckBox24
        '
        Me.CheckBox24.DataField = "EligibleRisk"
        Me.CheckBox24.Height = 0.4000003!
        Me.CheckBox24.Left = 0.06999995!
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Style = "font-size: 8pt"
        Me.CheckBox24.Text = "Child(ren) Identified as At Risk of Being Abused," & Global.Microsoft.VisualBasic.ChrW(9) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Neglected, or Exploited"
        Me.CheckBox24.Top = 0.727!
        Me.CheckBox24.Width = 3.656!
        '
        'CheckBox25
        '
        Me.CheckBox25.DataField = "EligibleHomeless"
        Me.CheckBox25.Height = 0.2!
        Me.CheckBox25.Left = 0.07300001!
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Style = "font-size: 8pt"
        Me.CheckBox25.Text = "Homeless"
        Me.CheckBox25.Top = 1.527002!
        Me.CheckBox25.Width = 3.656!
        '
        'CheckBox26
        '
        Me.CheckBox26.DataField = "EligibleIncome"
        Me.CheckBox26.Height = 0.4000003!
        Me.CheckBox26.Left = 0.07300001!
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Style = "font-size: 8pt"
        Me.CheckBox26.Text = "Income Eligible (Reference Family Fee Schedule or Income " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ceiling for Admission to State Preschool P" &
    "rograms)"
        Me.CheckBox26.Top = 1.127001!
        Me.CheckBox26.Width = 3.656!
        '
        'Label8
        '
        Me.Label8.Height = 0.2!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.052!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 8pt; font-style: italic; font-weight: normal"
        Me.Label8.Text = "(This section does not apply to State Preschool Programs [GPRE])"
        Me.Label8.Top = 0.3270007!
        Me.Label8.Width = 3.912!
        '
        'CheckBox27
        '
        Me.CheckBox27.DataField = "NeedRisk"
        Me.CheckBox27.Height = 0.2!
        Me.CheckBox27.Left = 4.052!
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Style = "font-size: 8pt"
        Me.CheckBox27.Text = "Child(ren) Identified as At Risk of Being Abused, Neglected, or Exploited"
        Me.CheckBox27.Top = 0.7270007!
        Me.CheckBox27.Width = 3.912!
        '
        'CheckBox28
        '
        Me.CheckBox28.DataField = "NeedHousing"
        Me.CheckBox28.Height = 0.2!
        Me.CheckBox28.Left = 4.052!
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Style = "font-size: 8pt"
        Me.CheckBox28.Text = "Seeking Permanent Housing"
        Me.CheckBox28.Top = 0.927002!
        Me.CheckBox28.Width = 3.912!
        '
        'CheckBox29
        '
        Me.CheckBox29.DataField = "NeedTraining"
        Me.CheckBox29.Height = 0.2!
        Me.CheckBox29.Left = 4.052!
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Style = "font-size: 8pt"
        Me.CheckBox29.Text = "Engaged in Vocational Training/Education"
        Me.CheckBox29.Top = 1.127001!
        Me.CheckBox29.Width = 3.912!
        '
        'CheckBox30
        '
        Me.CheckBox30.DataField = "NeedEmployment"
        Me.CheckBox30.Height = 0.2!
        Me.CheckBox30.Left = 4.052!
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Style = "font-size: 8pt"
        Me.CheckBox30.Text = "Employed or Seeking Employment"
        Me.CheckBox30.Top = 1.327002!
        Me.CheckBox30.Width = 3.912!
        '
        'CheckBox31
        '
        Me.CheckBox31.DataField = "NeedIncapacitated"
        Me.CheckBox31.Height = 0.2!
        Me.CheckBox31.Left = 4.052!
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Style = "font-size: 8pt"
        Me.CheckBox31.Text = "Incapacitated Parent(s)"
        Me.CheckBox31.Top = 1.527002!
        Me.CheckBox31.Width = 3.912!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 1.796001!
        Me.Line3.Width = 8.0!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 8.0!
        Me.Line3.Y1 = 1.796001!
        Me.Line3.Y2 = 1.796001!
        '
        'Label9
        '
        Me.Label9.Height = 0.219!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.02100012!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 10pt; font-weight: bold; vertical-align: middle"
        Me.Label9.Text = "7. Reason for Action:"
        Me.Label9.Top = 1.784501!
        Me.Label9.Width = 1.635!
        '
        'Label10
        '
        Me.Label10.Height = 0.219!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 1.657!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 8pt; font-style: italic; font-weight: bold; vertical-align: middle"
        Me.Label10.Text = "State the specific reason services were denied, changed or terminated."
        Me.Label10.Top = 1.785!
        Me.Label10.Width = 6.307002!
        '
        'Line4
        '
        Me.Line4.Height = 9.536743E-07!
        Me.Line4.Left = 0.0!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 2.372001!
        Me.Line4.Visible = False
        Me.Line4.Width = 8.0!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 8.0!
        Me.Line4.Y1 = 2.372001!
        Me.Line4.Y2 = 2.372002!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.019!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.2470006!
        Me.Line7.Width = 7.981!
        Me.Line7.X1 = 0.019!
        Me.Line7.X2 = 8.0!
        Me.Line7.Y1 = 0.2470006!
        Me.Line7.Y2 = 0.2470006!
        '
        'Line5
        '
        Me.Line5.Height = 1.796!
        Me.Line5.Left = 7.996!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.0!
        Me.Line5.Width = 0.004000187!
        Me.Line5.X1 = 7.996!
        Me.Line5.X2 = 8.0!
        Me.Line5.Y1 = 0.0!
        Me.Line5.Y2 = 1.796!
        '
        'Line9
        '
        Me.Line9.Height = 1.785!
        Me.Line9.Left = 0.0!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.0!
        Me.Line9.Width = 0.0!
        Me.Line9.X1 = 0.0!
        Me.Line9.X2 = 0.0!
        Me.Line9.Y1 = 0.0!
        Me.Line9.Y2 = 1.785!
        '
        'Header4_5
        '
        Me.Header4_5.Height = 0.0!
        Me.Header4_5.Name = "Header4_5"
        Me.Header4_5.Visible = False
        '
        'Footer4_5
        '
        Me.Footer4_5.CanGrow = False
        Me.Footer4_5.CanShrink = True
        Me.Footer4_5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label15, Me.Line8, Me.TextBox4, Me.TextBox5, Me.txtPTRate, Me.txtFTRate, Me.lblFamilyFee, Me.Label17, Me.lblPT, Me.lblFT, Me.Line10, Me.Line12, Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection})
        Me.Footer4_5.Height = 0.5919999!
        Me.Footer4_5.KeepTogether = True
        Me.Footer4_5.Name = "Footer4_5"
        '
        'Label15
        '
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.25!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.0!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label15.Tag = ""
        Me.Label15.Text = "  "
        Me.Label15.Top = 0.0003333725!
        Me.Label15.Width = 7.996!
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 0.0!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.0003333725!
        Me.Line8.Width = 8.0!
        Me.Line8.X1 = 0.0!
        Me.Line8.X2 = 8.0!
        Me.Line8.Y1 = 0.0003333725!
        Me.Line8.Y2 = 0.0003333725!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "FamilyID"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 0.0!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "FamilyID"
        Me.TextBox4.Top = 0.0003333725!
        Me.TextBox4.Visible = False
        Me.TextBox4.Width = 0.375!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "EffectiveDate"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 0.4653334!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "EffectiveDate"
        Me.TextBox5.Top = 0.0003333725!
        Me.TextBox5.Visible = False
        Me.TextBox5.Width = 0.375!
        '
        'txtPTRate
        '
        Me.txtPTRate.DataField = "PartTimeFee"
        Me.txtPTRate.DistinctField = ""
        Me.txtPTRate.Height = 0.1666667!
        Me.txtPTRate.Left = 2.708!
        Me.txtPTRate.Name = "txtPTRate"
        Me.txtPTRate.OutputFormat = resources.GetString("txtPTRate.OutputFormat")
        Me.txtPTRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtPTRate.SummaryGroup = ""
        Me.txtPTRate.Tag = ""
        Me.txtPTRate.Text = "PartTimeFee"
        Me.txtPTRate.Top = 0.042!
        Me.txtPTRate.Width = 0.6666667!
        '
        'txtFTRate
        '
        Me.txtFTRate.DataField = "FullTimeFee"
        Me.txtFTRate.DistinctField = ""
        Me.txtFTRate.Height = 0.1666667!
        Me.txtFTRate.Left = 4.385!
        Me.txtFTRate.Name = "txtFTRate"
        Me.txtFTRate.OutputFormat = resources.GetString("txtFTRate.OutputFormat")
        Me.txtFTRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtFTRate.SummaryGroup = ""
        Me.txtFTRate.Tag = ""
        Me.txtFTRate.Text = "FullTimeFee"
        Me.txtFTRate.Top = 0.042!
        Me.txtFTRate.Width = 0.6666667!
        '
        'lblFamilyFee
        '
        Me.lblFamilyFee.DataField = ""
        Me.lblFamilyFee.Height = 0.1666667!
        Me.lblFamilyFee.HyperLink = Nothing
        Me.lblFamilyFee.Left = 1.166!
        Me.lblFamilyFee.Name = "lblFamilyFee"
        Me.lblFamilyFee.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblFamilyFee.Tag = ""
        Me.lblFamilyFee.Text = "Family Fee:"
        Me.lblFamilyFee.Top = 0.042!
        Me.lblFamilyFee.Width = 0.625!
        '
        'Label17
        '
        Me.Label17.DataField = "FeeRateType"
        Me.Label17.Height = 0.1666667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.273!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Hourly"
        Me.Label17.Top = 0.042!
        Me.Label17.Width = 0.8110001!
        '
        'lblPT
        '
        Me.lblPT.DataField = ""
        Me.lblPT.Height = 0.15625!
        Me.lblPT.HyperLink = Nothing
        Me.lblPT.Left = 1.906!
        Me.lblPT.Name = "lblPT"
        Me.lblPT.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblPT.Tag = ""
        Me.lblPT.Text = "Part-time:"
        Me.lblPT.Top = 0.042!
        Me.lblPT.Width = 0.7179999!
        '
        'lblFT
        '
        Me.lblFT.DataField = ""
        Me.lblFT.Height = 0.1666667!
        Me.lblFT.HyperLink = Nothing
        Me.lblFT.Left = 3.583!
        Me.lblFT.Name = "lblFT"
        Me.lblFT.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblFT.Tag = ""
        Me.lblFT.Text = "Full-time:"
        Me.lblFT.Top = 0.042!
        Me.lblFT.Width = 0.5840003!
        '
        'Line10
        '
        Me.Line10.Height = 0.312!
        Me.Line10.Left = 0.0!
        Me.Line10.LineWeight = 2.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0.0!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 0.0!
        Me.Line10.X2 = 0.0!
        Me.Line10.Y1 = 0.0!
        Me.Line10.Y2 = 0.312!
        '
        'Line12
        '
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 0.0!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0.25!
        Me.Line12.Width = 8.0!
        Me.Line12.X1 = 0.0!
        Me.Line12.X2 = 8.0!
        Me.Line12.Y1 = 0.25!
        Me.Line12.Y2 = 0.25!
        '
        'rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection
        '
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.CloseBorder = False
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Height = 0.3419999!
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Left = 0.0!
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Name = "rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection"
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Report = Nothing
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.ReportName = "FamilyNOAReport_ZENROVEX_FamilyFeeProjection"
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Top = 0.25!
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Width = 8.0!
        '
        'GroupHeader4_25
        '
        Me.GroupHeader4_25.Height = 0.0!
        Me.GroupHeader4_25.Name = "GroupHeader4_25"
        Me.GroupHeader4_25.Visible = False
        '
        'GroupFooter4_25
        '
        Me.GroupFooter4_25.CanShrink = True
        Me.GroupFooter4_25.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line151, Me.Label150, Me.txtHoursText})
        Me.GroupFooter4_25.Height = 0.4166667!
        Me.GroupFooter4_25.KeepTogether = True
        Me.GroupFooter4_25.Name = "GroupFooter4_25"
        '
        'Line151
        '
        Me.Line151.Height = 0.4166667!
        Me.Line151.Left = 0.496!
        Me.Line151.LineWeight = 0.0!
        Me.Line151.Name = "Line151"
        Me.Line151.Tag = ""
        Me.Line151.Top = 0.0!
        Me.Line151.Width = 0.0!
        Me.Line151.X1 = 0.496!
        Me.Line151.X2 = 0.496!
        Me.Line151.Y1 = 0.0!
        Me.Line151.Y2 = 0.4166667!
        '
        'Label150
        '
        Me.Label150.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Height = 0.4166667!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 0.0008610189!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label150.Tag = ""
        Me.Label150.Text = "Hours" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Memo:"
        Me.Label150.Top = 0.0!
        Me.Label150.Width = 0.5!
        '
        'txtHoursText
        '
        Me.txtHoursText.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursText.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursText.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursText.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursText.DataField = "HoursText"
        Me.txtHoursText.Height = 0.4166667!
        Me.txtHoursText.Left = 0.496!
        Me.txtHoursText.Name = "txtHoursText"
        Me.txtHoursText.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHoursText.Tag = ""
        Me.txtHoursText.Text = "HoursText"
        Me.txtHoursText.Top = 0.0!
        Me.txtHoursText.Width = 7.5!
        '
        'Header5_5
        '
        Me.Header5_5.Height = 0.0!
        Me.Header5_5.Name = "Header5_5"
        Me.Header5_5.Visible = False
        '
        'Footer5_5
        '
        Me.Footer5_5.CanGrow = False
        Me.Footer5_5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label11, Me.Label12, Me.Label13, Me.TextBox2, Me.TextBox3, Me.Line6, Me.Label14, Me.Label20, Me.TextBox9, Me.SignImage})
        Me.Footer5_5.Height = 1.2084!
        Me.Footer5_5.KeepTogether = True
        Me.Footer5_5.Name = "Footer5_5"
        Me.Footer5_5.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label11
        '
        Me.Label11.Height = 0.2083!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.0417!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 10pt; font-weight: bold; vertical-align: middle"
        Me.Label11.Text = "8. Agency Name:"
        Me.Label11.Top = 0.0417!
        Me.Label11.Width = 2.8333!
        '
        'Label12
        '
        Me.Label12.Height = 0.2083!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.0417!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-size: 10pt; font-weight: bold; vertical-align: middle"
        Me.Label12.Text = "9. Name/Title of Agency Representative"
        Me.Label12.Top = 0.2917!
        Me.Label12.Width = 2.8333!
        '
        'Label13
        '
        Me.Label13.Height = 0.2083!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.0417!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 10pt; font-weight: bold; vertical-align: middle"
        Me.Label13.Text = "10. Signature of Agency Representative"
        Me.Label13.Top = 0.5417!
        Me.Label13.Width = 2.8333!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.DataField = "AgencyName"
        Me.TextBox2.Height = 0.1667!
        Me.TextBox2.Left = 2.9583!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-family: Arial; font-size: 8pt; ddo-char-set: 0"
        Me.TextBox2.Text = "AgencyName"
        Me.TextBox2.Top = 0.0417!
        Me.TextBox2.Width = 5.0!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.DataField = "Specialist"
        Me.TextBox3.Height = 0.1667!
        Me.TextBox3.Left = 2.9583!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-family: Arial; font-size: 8pt; ddo-char-set: 0"
        Me.TextBox3.Text = "Specialist"
        Me.TextBox3.Top = 0.2917!
        Me.TextBox3.Width = 5.0!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 2.958!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.7083!
        Me.Line6.Width = 5.0!
        Me.Line6.X1 = 2.958!
        Me.Line6.X2 = 7.958!
        Me.Line6.Y1 = 0.7083!
        Me.Line6.Y2 = 0.7083!
        '
        'Label14
        '
        Me.Label14.Height = 0.1667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.0!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-size: 8pt; font-style: italic; text-align: center"
        Me.Label14.Text = "The agency must complete the information on the reverse side before the Notice of " &
    "Action is issued."
        Me.Label14.Top = 0.7917!
        Me.Label14.Width = 8.0!
        '
        'Label20
        '
        Me.Label20.Height = 0.1667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 6.6667!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-size: 8pt; font-weight: bold; vertical-align: middle"
        Me.Label20.Text = "Family ID:"
        Me.Label20.Top = 1.0417!
        Me.Label20.Width = 0.5938!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "FamilyID"
        Me.TextBox9.Height = 0.1667!
        Me.TextBox9.Left = 7.2708!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "font-family: Arial; font-size: 8pt; font-weight: bold; ddo-char-set: 0"
        Me.TextBox9.Text = "FamilyID"
        Me.TextBox9.Top = 1.0417!
        Me.TextBox9.Width = 0.7083!
        '
        'SignImage
        '
        Me.SignImage.DataField = "Signature"
        Me.SignImage.Height = 0.25!
        Me.SignImage.HyperLink = Nothing
        Me.SignImage.ImageData = Nothing
        Me.SignImage.Left = 2.958!
        Me.SignImage.LineWeight = 4.0!
        Me.SignImage.Name = "SignImage"
        Me.SignImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Stretch
        Me.SignImage.Top = 0.458!
        Me.SignImage.Width = 4.802!
        '
        'Header5_25
        '
        Me.Header5_25.Height = 0.0!
        Me.Header5_25.Name = "Header5_25"
        Me.Header5_25.Visible = False
        '
        'Footer5_25
        '
        Me.Footer5_25.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text367, Me.Label368, Me.txtActionJustification})
        Me.Footer5_25.Height = 0.5729501!
        Me.Footer5_25.KeepTogether = True
        Me.Footer5_25.Name = "Footer5_25"
        '
        'Text367
        '
        Me.Text367.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text367.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text367.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text367.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text367.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text367.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text367.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text367.DataField = "ActionJustification"
        Me.Text367.Height = 0.583!
        Me.Text367.Left = 0.0!
        Me.Text367.Name = "Text367"
        Me.Text367.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; vertical-align: top"
        Me.Text367.Tag = "Source=NOAText"
        Me.Text367.Text = "=""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """ & [ActionJustification]"
        Me.Text367.Top = 0.0!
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
        Me.Label368.Top = 0.0!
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
        'HearingAgencyStreetAddress
        '
        Me.HearingAgencyStreetAddress.CanGrow = False
        Me.HearingAgencyStreetAddress.DataField = "HearingAgencyStreetAddress_ZALDEMEX"
        Me.HearingAgencyStreetAddress.Height = 0.1839992!
        Me.HearingAgencyStreetAddress.Left = 2.302!
        Me.HearingAgencyStreetAddress.Name = "HearingAgencyStreetAddress"
        Me.HearingAgencyStreetAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.HearingAgencyStreetAddress.Tag = ""
        Me.HearingAgencyStreetAddress.Text = "HearingAgencyStreetAddress"
        Me.HearingAgencyStreetAddress.Top = 7.539001!
        Me.HearingAgencyStreetAddress.Width = 3.5!
        '
        'txtHearingCityStateZipCode
        '
        Me.txtHearingCityStateZipCode.CanGrow = False
        Me.txtHearingCityStateZipCode.DataField = "HearingAgencyCityStateZip_ZALDEMEX"
        Me.txtHearingCityStateZipCode.Height = 0.1669996!
        Me.txtHearingCityStateZipCode.Left = 2.302!
        Me.txtHearingCityStateZipCode.Name = "txtHearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtHearingCityStateZipCode.Tag = ""
        Me.txtHearingCityStateZipCode.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
        Me.txtHearingCityStateZipCode.Top = 7.723001!
        Me.txtHearingCityStateZipCode.Width = 3.5!
        '
        'txtAppealsContact
        '
        Me.txtAppealsContact.CanGrow = False
        Me.txtAppealsContact.DataField = "FormattedAppealsContact_ZALDEMEX"
        Me.txtAppealsContact.DistinctField = ""
        Me.txtAppealsContact.Height = 0.166!
        Me.txtAppealsContact.Left = 2.292!
        Me.txtAppealsContact.Name = "txtAppealsContact"
        Me.txtAppealsContact.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtAppealsContact.SummaryGroup = ""
        Me.txtAppealsContact.Tag = ""
        Me.txtAppealsContact.Text = "Attn: Appeals Coordinator"
        Me.txtAppealsContact.Top = 7.373!
        Me.txtAppealsContact.Width = 3.5!
        '
        'txtHearingPhone
        '
        Me.txtHearingPhone.CanGrow = False
        Me.txtHearingPhone.DataField = "AppealsContactPhone_ZALDEMEX"
        Me.txtHearingPhone.DistinctField = ""
        Me.txtHearingPhone.Height = 0.1809989!
        Me.txtHearingPhone.Left = 2.302!
        Me.txtHearingPhone.Name = "txtHearingPhone"
        Me.txtHearingPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtHearingPhone.SummaryGroup = ""
        Me.txtHearingPhone.Tag = ""
        Me.txtHearingPhone.Text = "AppealsContactPhone"
        Me.txtHearingPhone.Top = 7.889999!
        Me.txtHearingPhone.Width = 3.5!
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "StateDepartment_ZALDEMEX"
        Me.TextBox14.Height = 0.1839992!
        Me.TextBox14.Left = 2.292!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "StateDepartment"
        Me.TextBox14.Top = 7.005!
        Me.TextBox14.Width = 3.5!
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = False
        Me.TextBox15.DataField = "StateDepartmentDivision_ZALDEMEX"
        Me.TextBox15.Height = 0.1839992!
        Me.TextBox15.Left = 2.292!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "StateDepartmentDivision"
        Me.TextBox15.Top = 7.189!
        Me.TextBox15.Width = 3.5!
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.DataField = "AppealsEmail_ZALDEMEX"
        Me.TextBox16.DistinctField = ""
        Me.TextBox16.Height = 0.1809989!
        Me.TextBox16.Left = 2.302!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox16.SummaryGroup = ""
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "AppealsEmail"
        Me.TextBox16.Top = 8.219!
        Me.TextBox16.Width = 3.5!
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = False
        Me.TextBox26.DataField = "AppealsFax_ZALDEMEX"
        Me.TextBox26.DistinctField = ""
        Me.TextBox26.Height = 0.1809989!
        Me.TextBox26.Left = 2.302!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox26.SummaryGroup = ""
        Me.TextBox26.Tag = ""
        Me.TextBox26.Text = "AppealsFax"
        Me.TextBox26.Top = 8.071!
        Me.TextBox26.Width = 3.5!
        '
        'FamilyNOAReport_ZENROVEX_DefaultWindow
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.MirrorMargins = True
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Header5_5)
        Me.Sections.Add(Me.Header5_25)
        Me.Sections.Add(Me.Header3)
        Me.Sections.Add(Me.Header4_5)
        Me.Sections.Add(Me.GroupHeader4_25)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter4_25)
        Me.Sections.Add(Me.Footer4_5)
        Me.Sections.Add(Me.Footer3)
        Me.Sections.Add(Me.Footer5_25)
        Me.Sections.Add(Me.Footer5_5)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.AppealDetailFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyNOAID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label376, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherDistributionDesc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrackingNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOADate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecondaryName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCityState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryHomePhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDateActions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label415, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAppealDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label420, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAppealDate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label423, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label409, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label428, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label413, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDateServiceAgreement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label431, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPTRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFTRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text367, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtActionJustification, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HearingAgencyStreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAppealsContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class

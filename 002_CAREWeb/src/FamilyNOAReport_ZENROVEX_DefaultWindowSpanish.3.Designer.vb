Partial Class FamilyNOAReport_ZENROVEX_DefaultWindowSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultWindowSpanish))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtAppealDate2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label369 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label431 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtEffectiveDateServiceAgreement = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box371 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box179 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label374 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label186 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label367 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label157 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label158 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label169 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label176 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text177 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line178 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label219 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label220 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label165 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label167 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label171 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label173 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label175 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text200 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text199 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label180 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label183 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label189 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label190 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text191 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line192 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line195 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label198 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label202 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label205 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label206 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text211 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text213 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text214 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCityState = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text217 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box393 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtAppealDate1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line395 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label396 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label398 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label399 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label400 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line401 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label182 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label194 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line402 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line163 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.subChildrenSchedule = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader4_25 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line151 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtHoursText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label150 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter4_25 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader4_5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtFamilyID_FeeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEffectiveDate_FeeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label376 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPHour = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPScDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPVacDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFamilyFee = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHourly = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPTDaily = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFTDaily = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.GroupFooter4_5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label378 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label230 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label243 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label254 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label339 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label341 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label343 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label345 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label347 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label352 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label356 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label358 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label360 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label362 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label364 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox16 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox17 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox18 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox19 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label377 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtReason = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label227 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label228 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtJustificationGroup = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text367 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label368 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtActionJustification = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter5_25 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader5_5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text270 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label264 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label265 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label266 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line267 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line268 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line269 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text272 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label274 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label432 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SignImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.GroupFooter5_5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader6 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label277 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label278 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label279 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter6 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader6_5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtAgencyPhoneExt = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label388 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label383 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label385 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label381 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label384 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label280 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label281 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label283 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line284 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label285 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label287 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label288 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label289 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line293 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label294 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label295 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label297 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box298 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label300 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label301 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label303 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label305 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label306 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label307 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label308 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label309 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgency = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text403 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyContact = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label321 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label322 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label323 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label324 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label325 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label326 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label327 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label328 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label334 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label365 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line310 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line311 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line312 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line313 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label380 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label382 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label386 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label387 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label390 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter6_5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.HearingAgencyStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAppealsContact = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txtAppealDate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label369, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label431, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDateServiceAgreement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label374, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCityState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAppealDate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label396, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label398, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label399, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label400, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoursText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID_FeeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDate_FeeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label376, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPHour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPScDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPVacDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHourly, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPTDaily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFTDaily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label378, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label254, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label339, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label356, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label362, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label364, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReason, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtActionJustification, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text272, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label432, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label278, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhoneExt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label381, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label280, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label283, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label285, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label287, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label308, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyStreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text403, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label321, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label324, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label328, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label334, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label380, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label386, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label390, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Height = 0.0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.BackColor = System.Drawing.Color.White
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAppealDate2, Me.Label369, Me.Label431, Me.txtEffectiveDateServiceAgreement, Me.Box371, Me.Box179, Me.Label374, Me.Label186, Me.Label367, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label157, Me.Label158, Me.Label169, Me.Label176, Me.Text177, Me.Line178, Me.Label219, Me.Label220, Me.Label165, Me.Label167, Me.Label171, Me.Label173, Me.Label175, Me.Text200, Me.Text199, Me.Label180, Me.Label183, Me.Label189, Me.Label190, Me.Text191, Me.Line192, Me.Line195, Me.Label198, Me.Label202, Me.Label205, Me.Label206, Me.Label210, Me.Text211, Me.Text213, Me.Text214, Me.txtCityState, Me.txtZipCode, Me.Text217, Me.txtCityStateZip, Me.Box393, Me.txtAppealDate1, Me.Line395, Me.Label396, Me.Label398, Me.Label399, Me.Label400, Me.Line401, Me.Label182, Me.Label194, Me.Line402, Me.Line163, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8})
        Me.GroupHeader2.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader2.Height = 3.7917!
        Me.GroupHeader2.KeepTogether = True
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'txtAppealDate2
        '
        Me.txtAppealDate2.DataField = "AppealDate2"
        Me.txtAppealDate2.Height = 0.1666667!
        Me.txtAppealDate2.Left = 6.5!
        Me.txtAppealDate2.Name = "txtAppealDate2"
        Me.txtAppealDate2.OutputFormat = resources.GetString("txtAppealDate2.OutputFormat")
        Me.txtAppealDate2.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.txtAppealDate2.Tag = ""
        Me.txtAppealDate2.Text = "AppealDate2"
        Me.txtAppealDate2.Top = 1.49!
        Me.txtAppealDate2.Width = 1.375!
        '
        'Label369
        '
        Me.Label369.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label369.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label369.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label369.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label369.Height = 1.166667!
        Me.Label369.HyperLink = Nothing
        Me.Label369.Left = 3.75!
        Me.Label369.Name = "Label369"
        Me.Label369.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label369.Tag = ""
        Me.Label369.Text = "  "
        Me.Label369.Top = 0.5625!
        Me.Label369.Width = 4.25!
        '
        'Label431
        '
        Me.Label431.Height = 0.15625!
        Me.Label431.HyperLink = Nothing
        Me.Label431.Left = 2.666667!
        Me.Label431.Name = "Label431"
        Me.Label431.Style = "background-color: WhiteSmoke; color: Black; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label431.Tag = ""
        Me.Label431.Text = "Fecha"
        Me.Label431.Top = 0.875!
        Me.Label431.Width = 0.3645833!
        '
        'txtEffectiveDateServiceAgreement
        '
        Me.txtEffectiveDateServiceAgreement.DataField = "CertStartDate"
        Me.txtEffectiveDateServiceAgreement.Height = 0.1666667!
        Me.txtEffectiveDateServiceAgreement.Left = 2.25!
        Me.txtEffectiveDateServiceAgreement.Name = "txtEffectiveDateServiceAgreement"
        Me.txtEffectiveDateServiceAgreement.OutputFormat = resources.GetString("txtEffectiveDateServiceAgreement.OutputFormat")
        Me.txtEffectiveDateServiceAgreement.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.txtEffectiveDateServiceAgreement.Tag = ""
        Me.txtEffectiveDateServiceAgreement.Text = "CertStartDate"
        Me.txtEffectiveDateServiceAgreement.Top = 0.7083333!
        Me.txtEffectiveDateServiceAgreement.Width = 1.375!
        '
        'Box371
        '
        Me.Box371.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Height = 1.8125!
        Me.Box371.Left = 4.5!
        Me.Box371.LineWeight = 0.0!
        Me.Box371.Name = "Box371"
        Me.Box371.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box371.Tag = ""
        Me.Box371.Top = 1.729!
        Me.Box371.Width = 3.5!
        '
        'Box179
        '
        Me.Box179.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box179.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box179.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box179.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box179.Height = 1.8125!
        Me.Box179.Left = 0.0!
        Me.Box179.LineWeight = 0.0!
        Me.Box179.Name = "Box179"
        Me.Box179.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box179.Tag = ""
        Me.Box179.Top = 1.729!
        Me.Box179.Width = 4.5!
        '
        'Label374
        '
        Me.Label374.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label374.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label374.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label374.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label374.Height = 0.25!
        Me.Label374.HyperLink = Nothing
        Me.Label374.Left = 0.0!
        Me.Label374.Name = "Label374"
        Me.Label374.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label374.Tag = ""
        Me.Label374.Text = "  "
        Me.Label374.Top = 3.541667!
        Me.Label374.Width = 8.0!
        '
        'Label186
        '
        Me.Label186.Height = 0.1666667!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 4.864583!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label186.Tag = ""
        Me.Label186.Text = "Primera clase"
        Me.Label186.Top = 2.666667!
        Me.Label186.Width = 1.84375!
        '
        'Label367
        '
        Me.Label367.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label367.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label367.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label367.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label367.Height = 1.166667!
        Me.Label367.HyperLink = Nothing
        Me.Label367.Left = 0.0!
        Me.Label367.Name = "Label367"
        Me.Label367.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label367.Tag = ""
        Me.Label367.Text = "  "
        Me.Label367.Top = 0.5625!
        Me.Label367.Width = 3.75!
        '
        'Label2
        '
        Me.Label2.Height = 0.15625!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.041667!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label2.Tag = ""
        Me.Label2.Text = "ZENROVEX Child Development Division, Notice of Action Translation (2014)"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 3.958333!
        '
        'Label3
        '
        Me.Label3.Height = 0.15625!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.375!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label3.Tag = ""
        Me.Label3.Text = "T11-396 Spanish, Page 1 of 2"
        Me.Label3.Top = 0.1666667!
        Me.Label3.Width = 1.625!
        '
        'Label4
        '
        Me.Label4.Height = 0.28125!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "NOTICE OF ACTION"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 3.083333!
        '
        'Label5
        '
        Me.Label5.Height = 0.1458333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.104167!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Form CD-7617 (Rev. 06/14)"
        Me.Label5.Top = 0.125!
        Me.Label5.Width = 1.260833!
        '
        'Label157
        '
        Me.Label157.Height = 0.2083333!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 0.04166668!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label157.Tag = ""
        Me.Label157.Text = "1. Aviso de resolución (Completar 1.A. o 1.B.)"
        Me.Label157.Top = 0.3541667!
        Me.Label157.Width = 3.583333!
        '
        'Label158
        '
        Me.Label158.Height = 0.1666667!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 0.04166668!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label158.Tag = ""
        Me.Label158.Text = "1.A. Solicitud de servicios"
        Me.Label158.Top = 0.5625!
        Me.Label158.Width = 1.708333!
        '
        'Label169
        '
        Me.Label169.Height = 0.15625!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 3.791667!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label169.Tag = ""
        Me.Label169.Text = "1.B. Destinatario de los servicios"
        Me.Label169.Top = 0.5625!
        Me.Label169.Width = 2.0!
        '
        'Label176
        '
        Me.Label176.Height = 0.15625!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 3.833333!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label176.Tag = ""
        Me.Label176.Text = "Fecha de vigencia de la resolución: "
        Me.Label176.Top = 1.333333!
        Me.Label176.Width = 1.833333!
        '
        'Text177
        '
        Me.Text177.DataField = "EffectiveDate"
        Me.Text177.Height = 0.1666667!
        Me.Text177.Left = 5.666667!
        Me.Text177.Name = "Text177"
        Me.Text177.OutputFormat = resources.GetString("Text177.OutputFormat")
        Me.Text177.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Text177.Tag = ""
        Me.Text177.Text = "EffectiveDate"
        Me.Text177.Top = 1.333333!
        Me.Text177.Width = 1.25!
        '
        'Line178
        '
        Me.Line178.Height = 0.0!
        Me.Line178.Left = 5.667!
        Me.Line178.LineWeight = 0.0!
        Me.Line178.Name = "Line178"
        Me.Line178.Tag = ""
        Me.Line178.Top = 1.49!
        Me.Line178.Width = 1.354166!
        Me.Line178.X1 = 5.667!
        Me.Line178.X2 = 7.021166!
        Me.Line178.Y1 = 1.49!
        Me.Line178.Y2 = 1.49!
        '
        'Label219
        '
        Me.Label219.Height = 0.1979167!
        Me.Label219.HyperLink = Nothing
        Me.Label219.Left = 0.04166668!
        Me.Label219.Name = "Label219"
        Me.Label219.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label219.Tag = ""
        Me.Label219.Text = "4. Servicios de cuidado infantil aprobados "
        Me.Label219.Top = 3.583333!
        Me.Label219.Width = 2.875!
        '
        'Label220
        '
        Me.Label220.Height = 0.15625!
        Me.Label220.HyperLink = Nothing
        Me.Label220.Left = 3.041667!
        Me.Label220.Name = "Label220"
        Me.Label220.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label220.Tag = ""
        Me.Label220.Text = "(complete toda la información de los menores de edad aprobados para recibir los se" &
    "rvicios.)"
        Me.Label220.Top = 3.583333!
        Me.Label220.Width = 4.739583!
        '
        'Label165
        '
        Me.Label165.Height = 0.15625!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 0.2395833!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label165.Tag = ""
        Me.Label165.Text = "Servicios aprobados que comenzarán: "
        Me.Label165.Top = 0.7291667!
        Me.Label165.Width = 1.979167!
        '
        'Label167
        '
        Me.Label167.Height = 0.1666667!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 0.2395833!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label167.Tag = ""
        Me.Label167.Text = "Servicios denegados"
        Me.Label167.Top = 0.9375!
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
        Me.Label171.Text = "Cambio de servicio"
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
        Me.Label173.Text = "Finalización del servicio"
        Me.Label173.Top = 0.9583333!
        Me.Label173.Width = 1.59375!
        '
        'Label175
        '
        Me.Label175.Height = 0.15625!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 3.989583!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label175.Tag = ""
        Me.Label175.Text = "Finalización del servicio por cargos adeudados"
        Me.Label175.Top = 1.145833!
        Me.Label175.Width = 2.364583!
        '
        'Text200
        '
        Me.Text200.DataField = "OtherDistributionDesc"
        Me.Text200.Height = 0.1666667!
        Me.Text200.Left = 5.291667!
        Me.Text200.Name = "Text200"
        Me.Text200.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left"
        Me.Text200.Tag = ""
        Me.Text200.Text = "OtherDistributionDesc"
        Me.Text200.Top = 2.833333!
        Me.Text200.Width = 1.375!
        '
        'Text199
        '
        Me.Text199.DataField = "TrackingNumber"
        Me.Text199.Height = 0.1666667!
        Me.Text199.Left = 5.458333!
        Me.Text199.Name = "Text199"
        Me.Text199.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left"
        Me.Text199.Tag = ""
        Me.Text199.Text = "TrackingNumber"
        Me.Text199.Top = 3.302083!
        Me.Text199.Width = 2.291667!
        '
        'Label180
        '
        Me.Label180.Height = 0.1979167!
        Me.Label180.HyperLink = Nothing
        Me.Label180.Left = 4.541667!
        Me.Label180.Name = "Label180"
        Me.Label180.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label180.Tag = ""
        Me.Label180.Text = "3. Distribución del aviso"
        Me.Label180.Top = 1.75!
        Me.Label180.Width = 3.166667!
        '
        'Label183
        '
        Me.Label183.Height = 0.15625!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 4.708333!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label183.Tag = ""
        Me.Label183.Text = "Iniciales del destinatario: __________________"
        Me.Label183.Top = 2.25!
        Me.Label183.Width = 2.416667!
        '
        'Label189
        '
        Me.Label189.Height = 0.1666667!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 4.625!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label189.Tag = ""
        Me.Label189.Text = "Aviso enviado por correo:"
        Me.Label189.Top = 2.458333!
        Me.Label189.Width = 1.416667!
        '
        'Label190
        '
        Me.Label190.Height = 0.15625!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 4.625!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label190.Tag = ""
        Me.Label190.Text = "Fecha de entrega o envío por correo del aviso:"
        Me.Label190.Top = 3.083333!
        Me.Label190.Width = 2.364583!
        '
        'Text191
        '
        Me.Text191.DataField = "GiveDate"
        Me.Text191.Height = 0.1666667!
        Me.Text191.Left = 7.041667!
        Me.Text191.Name = "Text191"
        Me.Text191.OutputFormat = resources.GetString("Text191.OutputFormat")
        Me.Text191.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left"
        Me.Text191.Tag = ""
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
